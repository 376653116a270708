Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            ' The Calendar form becomes the window that the application framework shows at
            ' startup.
            Me.MainForm = Global.Calendar.Calendar
        End Sub
    End Class
End Namespace
