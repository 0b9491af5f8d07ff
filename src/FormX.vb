''' <summary>
''' Loads and saves the tip round. The typed dataset is the whole store: one XML file named after the
''' dataset (dsBuLiDB.xml) in the program's folder.
''' </summary>
Module FormX

    Private Function DataFile(ds As DataSet) As String
        Return IO.Path.Combine(Application.StartupPath, ds.DataSetName & ".xml")
    End Function

    ''' <summary>Reads the data file into ds when there is one; its rows count as Unchanged.</summary>
    Public Sub Fill(ds As DataSet)
        If IO.File.Exists(DataFile(ds)) Then
            ds.ReadXml(DataFile(ds))
            ds.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Writes ds to the data file. With EndEdit, what is still being edited in frm is committed first.
    ''' </summary>
    Public Sub Save(ds As DataSet, frm As Form, EndEdit As Boolean)
        If EndEdit Then
            frm.Validate()
            EndEditGrids(frm)
        End If
        ds.WriteXml(DataFile(ds))
        ds.AcceptChanges()
    End Sub

    Private Sub EndEditGrids(parent As Control)
        For Each ctl As Control In parent.Controls
            Dim dgv = TryCast(ctl, DataGridView)
            If dgv IsNot Nothing AndAlso dgv.IsCurrentCellInEditMode Then
                dgv.EndEdit()
                TryCast(dgv.DataSource, BindingSource)?.EndEdit()
            End If
            EndEditGrids(ctl)
        Next
    End Sub

End Module
