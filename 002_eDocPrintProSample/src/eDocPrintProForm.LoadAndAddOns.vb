' Connects the form to an eDocPort port object. On load it lists the port's printers, and if the
' selected printer returns no TIFF page object it disables the file-type selector and eight tabs.
' Add-on browsing goes in a chain: the add-ons button fetches the manager for the current printer,
' then picking an add-on lists its extensions, picking an extension lists its properties, and
' picking a property shows its value, which the change button writes back. Changing printer
' rebuilds the file types that follow the first ten entries.
Option Strict On
Option Explicit On

Imports System
Imports EDocPort
Partial Friend Class eDocPrintProForm
    Inherits System.Windows.Forms.Form

    Private Sub eDocPrintProForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short

        ' Every handler here uses this shared port, so it must be created before any of them runs.
        eDoc = CType(CreateObject("eDocPort.port", ""), EDocPort.Port)
        ' Printer indices start at 1 here, while the list starts at 0. Selecting the first printer
        ' raises LPrinters_SelectedIndexChanged, which adds that printer's file types.
        For i = 1 To eDoc.GetPrintersCount
            LPrinters.Items.Add(eDoc.GetPrinterNameFromIndex(i))
            If i = 1 Then LPrinters.SelectedIndex = 0
        Next i
        CDsTyp.SelectedIndex = 0

        ' Without a TIFF page object, the form opens on the first tab and disables tab pages 1 to
        ' 8, so the control needs at least nine pages.
        If (eDoc.GetTiffPage(LPrinters.Text) Is Nothing) Then
            CDsTyp.Enabled = False
            TbFf.SelectedIndex = 0
            For i = 1 To 8
                TbFf.TabPages.Item(i).Enabled = False
            Next i
        End If

        TbPgAddOns.SelectedIndex = 0
    End Sub

    Private Sub eDocPrintProForm_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the port reference when the form closes.
        eDoc = Nothing

    End Sub

    Private Sub ButtonAddOns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddOns.Click
        ListBoxAddOns.Items.Clear()

        AOMgr = eDoc.GetAddonsManager(LPrinters.Text)
        ' Add-on indices start at 0. GetAddon takes a Short, so each index is converted.
        For i As Integer = 0 To AOMgr.GetAddonCount - 1
            ListBoxAddOns.Items.Add(AOMgr.GetAddon(CShort(i)).GetName)
        Next
    End Sub

    Private Sub ListBoxAddOns_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxAddOns.SelectedIndexChanged
        ' AOMgr is set only by ButtonAddOns_Click, so until then the add-on handlers do nothing.
        If AOMgr Is Nothing Then Return
        ListBoxAOProps.Items.Clear()
        TextBoxAOValue.Clear()
        ListBoxExtensions.Items.Clear()

        If ListBoxAddOns.SelectedIndex >= 0 Then
            Dim AO As EDocPort.AddonItem
            AO = AOMgr.GetAddon(CShort(ListBoxAddOns.SelectedIndex))
            For i As Integer = 0 To AO.GetExtensionCount - 1
                ListBoxExtensions.Items.Add(AO.GetExtensionName(CShort(i)))
            Next i

            TextBoxInput.Text = AO.GetInputExtension
            TextBoxOutput.Text = AO.GetOutputExtension
        End If
    End Sub

    Private Sub ListBoxAOProps_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxAOProps.SelectedIndexChanged
        If AOMgr Is Nothing Then Return
        TextBoxAOValue.Text = ""
        If ListBoxAddOns.SelectedIndex >= 0 And ListBoxAOProps.SelectedIndex >= 0 Then
            Dim AO As EDocPort.AddonItem = AOMgr.GetAddon(CShort(ListBoxAddOns.SelectedIndex))
            ' The property index is read against the extension set just before, the same order
            ' ListBoxExtensions_SelectedIndexChanged uses when it lists the names.
            AO.SetExtensionIndex(CShort(ListBoxExtensions.SelectedIndex))
            TextBoxAOValue.Text = AO.GetPropertyValue(CShort(ListBoxAOProps.SelectedIndex), LPrinters.Text)
        End If
    End Sub

    Private Sub ButtonAOChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAOChange.Click
        If AOMgr Is Nothing Then Return
        If ListBoxAddOns.SelectedIndex >= 0 And ListBoxAOProps.SelectedIndex >= 0 Then
            Dim AO As EDocPort.AddonItem = AOMgr.GetAddon(CShort(ListBoxAddOns.SelectedIndex))
            AO.SetExtensionIndex(CShort(ListBoxExtensions.SelectedIndex))
            ' The value is written for the printer currently shown, not the one the list was
            ' filled for.
            AO.SetPropertyValue(CShort(ListBoxAOProps.SelectedIndex), TextBoxAOValue.Text, LPrinters.Text)
        End If
    End Sub

    Private Sub ListBoxExtensions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxExtensions.SelectedIndexChanged
        If AOMgr Is Nothing Then Return
        ListBoxAOProps.Items.Clear()
        TextBoxAOValue.Clear()

        If ListBoxAddOns.SelectedIndex >= 0 Then
            Dim AO As EDocPort.AddonItem
            AO = AOMgr.GetAddon(CShort(ListBoxAddOns.SelectedIndex))
            AO.SetExtensionIndex(CShort(ListBoxExtensions.SelectedIndex))

            For i As Integer = 0 To AO.GetPropertyCount - 1
                ListBoxAOProps.Items.Add(AO.GetPropertyName(CShort(i)))
            Next i
        End If
    End Sub

    Private Sub LPrinters_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LPrinters.SelectedIndexChanged

        ' The first ten file types are fixed entries, and those after them came from the previous
        ' printer's add-ons. With 13 items, index 10 is removed three times, which leaves 10.
        Do While CDsTyp.Items.Count > 10
            CDsTyp.Items.RemoveAt(10)
        Loop

        ' This local AOMgr serves the file types only; the add-on lists are filled again below.
        Dim AOMgr As AddonsManager
        Dim AO As AddonItem
        AOMgr = eDoc.GetAddonsManager(LPrinters.Text)
        For i As Integer = 0 To AOMgr.GetAddonCount - 1
            AO = AOMgr.GetAddon(CShort(i))
            For j As Integer = 0 To AO.GetExtensionCount - 1
                CDsTyp.Items.Add(AO.GetExtensionName(CShort(j)))
            Next j
        Next i

        ' Add-on lists already shown are filled again for the picked printer.
        If Me.AOMgr IsNot Nothing Then ButtonAddOns_Click(sender, e)
    End Sub
End Class
