Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Pelviria_Restorer.frmRestoreMain
        End Sub

    End Class

End Namespace
