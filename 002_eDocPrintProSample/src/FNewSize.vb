Friend Class FNewSize
    Inherits System.Windows.Forms.Form

    Public retVal As Boolean
    Public paperName As String
    Public paperUnit As String
    Public paperWidth As Double
    Public paperHeight As Double

    Private Sub BCan_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BCan.Click
        retVal = False
        Me.Hide()
    End Sub

    Private Sub BOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BOk.Click
        retVal = True
        paperName = TName.Text
        ' Text converts to Double using the current culture; empty or non-numeric input throws
        ' InvalidCastException.
        paperWidth = TWidth.Text
        paperHeight = THeight.Text
        paperUnit = CUnit.Text
        ' Hiding keeps the fields readable by the caller.
        Me.Hide()
    End Sub

End Class
