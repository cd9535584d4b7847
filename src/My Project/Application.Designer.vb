Namespace My

    'The application's start: Form1 is the main form, and the application shuts down when it closes.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Rico_Demo.Form1
        End Sub

    End Class
End Namespace
