Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SyvoLix.frmSyvoLix
        End Sub

    End Class

End Namespace
