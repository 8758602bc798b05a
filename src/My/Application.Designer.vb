Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MD5Checker.frmNew
        End Sub

    End Class

End Namespace
