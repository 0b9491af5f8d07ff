Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.BuLi.frmMain
        End Sub

    End Class

End Namespace
