Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.JalroRa.My.MyProject.Forms.frmMain
        End Sub
    End Class
End Namespace
