' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which can't be
' had here: only the members that eDocPrintProSample calls, on list and combo boxes.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Module Support
        Public Function GetItemString(ByVal LB As Object, ByVal ItemIndex As Integer) As String
            Dim items As IList = LB.Items
            Return LB.GetItemText(items(ItemIndex))
        End Function

        Public Sub SetItemString(ByVal LB As Object, ByVal ItemIndex As Integer, ByVal Item As String)
            Dim items As IList = LB.Items
            items(ItemIndex) = Item
        End Sub
    End Module
End Namespace
