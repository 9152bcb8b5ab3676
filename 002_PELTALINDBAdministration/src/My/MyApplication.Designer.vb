Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.PELTALIN.DBAdministration.My.Forms.DatabaseManager
        End Sub

    End Class

End Namespace
