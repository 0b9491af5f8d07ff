Partial Class dsBuLiDB


    Partial Class BegegnungDataTable

        Public Overloads Function RowExists(TeamHeim As Integer, TeamGast As Integer) As Boolean

            ' Rows still in Added state are skipped; swapped home and guest teams never match.
            ' Deleted rows are skipped too, their fields can no longer be read.
            Return Me.Any(Function(rw) rw.RowState <> DataRowState.Added AndAlso
                                     rw.RowState <> DataRowState.Deleted AndAlso
                                     rw.TeamHeimID = TeamHeim AndAlso
                                     rw.TeamGastID = TeamGast)

        End Function


    End Class

End Class
