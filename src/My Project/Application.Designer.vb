Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ProvaSocket.frmClient
        End Sub

    End Class

End Namespace
