Namespace My

    'Names Form1 as the window that the compiler's Sub Main opens.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.W8Clockv2Settings.Form1
        End Sub
    End Class
End Namespace
