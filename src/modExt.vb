Imports Microsoft.Office.Interop
Module modExt

    ''' <summary>The typed row behind the current item of a BindingSource.</summary>
    <Extension>
    Public Function At(Of T As DataRow)(bs As BindingSource) As T
        Return bs.At(Of T)(bs.Position)
    End Function

    ''' <summary>The typed row behind the item at index of a BindingSource.</summary>
    <Extension>
    Public Function At(Of T As DataRow)(bs As BindingSource, index As Integer) As T
        Return DirectCast(DirectCast(bs(index), DataRowView).Row, T)
    End Function

    Public Sub ExcelExport(theDGV As DataGridView)
        Dim oXL As Excel.Application
        Dim oWB As Excel.Workbook
        Dim oSheet As Excel.Worksheet

        ' start Excel and get Application object
        oXL = New Excel.Application
        oXL.Visible = True
        ' get a new workbook
        oWB = oXL.Workbooks.Add
        oSheet = CType(oWB.ActiveSheet, Excel.Worksheet)
        With theDGV
            ' add table headers going cell by cell
            Dim i As Integer
            For i = 0 To .Columns.Count - 1
                ' Each column goes to the sheet column of its display position; Excel cells are
                ' 1-based, hence + 1.
                oSheet.Cells(1, .Columns(i).DisplayIndex + 1).Value = .Columns(i).HeaderText
                oSheet.Cells(1, i + 1).Font.Bold = True
            Next
            ' add all rows
            Dim j As Integer
            Dim iLimit As Integer = .Rows.Count
            ' The blank new-row placeholder is not data, so it is not exported.
            If .AllowUserToAddRows Then iLimit = iLimit - 1
            For i = 0 To iLimit - 1
                For j = 0 To .Columns.Count - 1
                    ' Data starts at sheet row 2, below the headers; Convert.ToString writes empty
                    ' text for Nothing or DBNull.
                    oSheet.Cells(i + 2, .Columns(j).DisplayIndex + 1).Value() = Convert.ToString(.Rows(i).Cells(j).Value)
                Next
            Next
        End With
    End Sub
End Module
