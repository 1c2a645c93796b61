Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CommandManager.Frm_CmdManager
        End Sub
    End Class
End Namespace
