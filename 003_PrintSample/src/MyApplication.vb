Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            ' The PrintDemo default instance becomes the form the application starts with.
            Me.MainForm = Global.PrintSample.PrintDemo
        End Sub
    End Class
End Namespace
