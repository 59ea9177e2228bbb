Friend Class FNewSize
    Inherits System.Windows.Forms.Form

    Public retVal As Boolean
    Public paperName As String
    Public paperUnit As String
    Public paperWidth As Double
    Public paperHeight As Double

    Private Sub BCan_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BCan.Click
        retVal = False
        Me.Close()
    End Sub

    Private Sub BOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BOk.Click
        ' Empty or non-numeric sizes keep the dialog open, so the user can correct them.
        If Not IsNumeric(TWidth.Text) Or Not IsNumeric(THeight.Text) Then Exit Sub
        retVal = True
        paperName = TName.Text
        ' Text converts to Double using the current culture.
        paperWidth = TWidth.Text
        paperHeight = THeight.Text
        paperUnit = CUnit.Text
        ' Closing a modal dialog only hides it, which keeps the fields readable by the caller and
        ' enables the caller's form again.
        Me.Close()
    End Sub

End Class
