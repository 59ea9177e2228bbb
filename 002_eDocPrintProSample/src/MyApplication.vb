Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            ' The form's default instance becomes the main form, so code naming eDocPrintProForm
            ' shares this window.
            Me.MainForm = Global.eDocPrintProSample.eDocPrintProForm
        End Sub
    End Class
End Namespace
