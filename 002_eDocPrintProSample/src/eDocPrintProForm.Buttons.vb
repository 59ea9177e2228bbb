' Button handlers that move one printer's settings between the form's controls and eDoc's
' settings-page objects, using the printer named in LPrinters. Each Get handler fetches a page,
' calls ReadSettings, and copies its properties into combo boxes, check boxes and text boxes; each
' Set handler copies control values back and calls WriteSettings. The action, destination,
' document and layout pages are held in shared fields, so the action, destination and paper-size
' buttons do nothing until the matching Get has run. Bitmap, JPEG and PCX pages are fetched fresh
' on every click. Enum settings map straight to combo indices, so each combo's item order must
' follow its enum's order.
Option Strict Off
Option Explicit On
Imports EDocPort
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class eDocPrintProForm
    Inherits System.Windows.Forms.Form
    '==============================================================================
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    '==============================================================================
    Private WithEvents eDoc As Port
    '==============================================================================
    Function GetInt(ByRef box As TextBox, ByRef def As Short) As Short
        ' Any failure of CShort, such as empty text, non-numeric text or a value outside
        ' -32768..32767, jumps to L0. The default is then returned and also written back into the
        ' box, so the user sees the value that was used; for example "abc" in TBmBrs becomes 300.
        On Error GoTo L0
        GetInt = CShort(box.Text)
        Exit Function
L0:
        GetInt = def
        box.Text = CStr(def)
    End Function
    '==============================================================================
    Private Sub BAcGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BAcGet.Click
        ' An empty printer name skips the whole read, leaving the controls and ActPg unchanged.
        If Not (LPrinters.Text = "") Then
            ActPg = eDoc.GetActionPage(LPrinters.Text)
            ActPg.ReadSettings()
            If (ActPg.actionEnabled) Then CAcEna.CheckState = System.Windows.Forms.CheckState.Checked Else CAcEna.CheckState = System.Windows.Forms.CheckState.Unchecked
            ' The enum value is used directly as the combo index, so CAcTyp's items must be listed
            ' in actionTypes order.
            CAcTyp.SelectedIndex = CInt(ActPg.actionType)
            TAcPro.Text = ActPg.processPath
            TAcCmd.Text = ActPg.commandLine
            If (ActPg.fireEvents) Then CAcEve.CheckState = System.Windows.Forms.CheckState.Checked Else CAcEve.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub
    '==============================================================================
    Private Sub BAcSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BAcSet.Click
        ' This needs ActPg from BAcGet_Click. The values are written into that same object, so the
        ' settings go to the printer that was read, even if LPrinters has changed since.
        If Not (LPrinters.Text = "") And Not (ActPg Is Nothing) Then
            If (CAcEna.CheckState = System.Windows.Forms.CheckState.Checked) Then ActPg.actionEnabled = True Else ActPg.actionEnabled = False
            ActPg.actionType = CType(CAcTyp.SelectedIndex, actionTypes)
            ActPg.processPath = TAcPro.Text
            ActPg.commandLine = TAcCmd.Text
            If (CAcEve.CheckState = System.Windows.Forms.CheckState.Checked) Then ActPg.fireEvents = True Else ActPg.fireEvents = False
            ActPg.WriteSettings()
        End If
    End Sub
    '==============================================================================
    Private Sub BApply_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BApply.Click
        ' This applies whatever BGet_Click last stored in xmlString.
        eDoc.ApplyXmlString(xmlString)
    End Sub
    '==============================================================================
    Private Sub BBmGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BBmGet.Click
        Dim tmpBmPg As BmpPage
        If Not (LPrinters.Text = "") Then
            ' The bitmap page is local and not kept between clicks, unlike ActPg or LayPg.
            tmpBmPg = eDoc.GetBmpPage(LPrinters.Text)
            tmpBmPg.ReadSettings()
            CBmTyp.SelectedIndex = CInt(tmpBmPg.imageFormat)
            TBmBrs.Text = CStr(tmpBmPg.bwResolution)
            TBmCrs.Text = CStr(tmpBmPg.colorResolution)
        End If
    End Sub
    '==============================================================================
    Private Sub BBmSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BBmSet.Click
        Dim tmpBmPg As BmpPage
        If Not (LPrinters.Text = "") Then
            ' A new page object is filled from the controls without ReadSettings. Unparsable
            ' resolutions fall back to 300 for black and white and 100 for colour.
            tmpBmPg = eDoc.GetBmpPage(LPrinters.Text)
            tmpBmPg.imageFormat = CType(CBmTyp.SelectedIndex, bmpFormat)
            tmpBmPg.bwResolution = GetInt(TBmBrs, 300)
            tmpBmPg.colorResolution = GetInt(TBmCrs, 100)
            tmpBmPg.WriteSettings()
        End If
    End Sub
    '==============================================================================

    Private Sub BChainsMgr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BChainsMgr.Click
        If Not (LPrinters.Text = "") Then
            ' The chains manager is handed to the dialog before it is shown modally, so the dialog
            ' works on this printer's chains.
            FChainsManager.ChMan = eDoc.GetChainsManager(LPrinters.Text)
            FChainsManager.ShowDialog()
        End If
    End Sub
    '==============================================================================
    Private Sub BDelPs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BDelPs.Click
        Dim IndSiz As Short
        ' Deleting needs a layout page loaded by BGetLay_Click and a selected size.
        If LayPg Is Nothing Or CPgSiz.SelectedIndex < 0 Then Exit Sub
        IndSiz = CShort(CPgSiz.SelectedIndex)
        ' The same index is removed from both the page and the combo, which keeps the two lists
        ' aligned position for position.
        LayPg.DeletePaperSize(IndSiz)
        CPgSiz.Items.RemoveAt(IndSiz)
        ' After removing the last entry, the selection moves up one. For example, with 3 items and
        ' index 2 deleted, the count becomes 2 and index 1 is selected. Deleting the only item
        ' sets the index to -1, which clears the selection.
        If (IndSiz >= CPgSiz.Items.Count) Then CPgSiz.SelectedIndex = IndSiz - 1 Else CPgSiz.SelectedIndex = IndSiz
    End Sub
    '==============================================================================
    Private Sub BDsGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BDsGet.Click
        If Not (LPrinters.Text = "") Then
            DstPg = eDoc.GetDestinationPage(LPrinters.Text)
            DstPg.ReadSettings()
            Dim i As Short
            ' The file type is matched to the combo text without regard to case. If nothing
            ' matches, the previous selection stays; if several match, the last one wins.
            For i = 0 To CDsTyp.Items.Count - 1 Step 1
                If (UCase(VB6.GetItemString(CDsTyp, i)) = UCase(DstPg.fileType)) Then CDsTyp.SelectedIndex = i
            Next
            ' The numeric asciiOutput is cast to a CheckState: 0 gives Unchecked, 1 Checked and 2
            ' Indeterminate.
            CDsAscii.CheckState = CType(DstPg.asciiOutput, System.Windows.Forms.CheckState)
            CDsMod.SelectedIndex = CInt(DstPg.savingMode)
            TDsFol.Text = DstPg.destinationFolder
            TDsFil.Text = DstPg.fileName
            TDsCnt.Text = CStr(DstPg.counterStart)
            CDsExi.SelectedIndex = CInt(DstPg.fileExists)
        End If
    End Sub
    '==============================================================================

    Private Sub BDsSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BDsSet.Click
        If Not (LPrinters.Text = "") And Not (DstPg Is Nothing) Then
            ' The guard only checks that BDsGet_Click has run once. DstPg is then replaced by a
            ' freshly fetched page for the current printer, without ReadSettings.
            DstPg = eDoc.GetDestinationPage(LPrinters.Text)
            ' The combo's text is stored as the file type, the reverse of the text match done in
            ' BDsGet_Click.
            DstPg.fileType = VB6.GetItemString(CDsTyp, CDsTyp.SelectedIndex)
            DstPg.asciiOutput = CShort(CDsAscii.CheckState)
            DstPg.savingMode = CType(CDsMod.SelectedIndex, savingMode)
            DstPg.destinationFolder = TDsFol.Text
            DstPg.fileName = TDsFil.Text
            ' An unparsable counter start falls back to 0.
            DstPg.counterStart = GetInt(TDsCnt, 0)
            DstPg.fileExists = CType(CDsExi.SelectedIndex, savingIfFileExists)
            DstPg.WriteSettings()
        End If
    End Sub
    '==============================================================================
    Private Sub BGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BGet.Click
        ' There is no empty-name check here. The result is only stored, for BApply_Click to use
        ' later.
        xmlString = eDoc.SettingsToXmlString(LPrinters.Text)
    End Sub
    '==============================================================================

    Private Sub BGetDoc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BGetDoc.Click
        If Not (LPrinters.Text = "") Then
            DocPg = eDoc.GetDocumentPage(LPrinters.Text)
            DocPg.ReadSettings()
            CPpMet.SelectedIndex = CInt(DocPg.icmMethod)
            CPpInt.SelectedIndex = CInt(DocPg.icmIntent)
            CPpFon.SelectedIndex = CInt(DocPg.icmTTFont)
            CPpOut.SelectedIndex = CInt(DocPg.outputOption)
            CPpDow.SelectedIndex = CInt(DocPg.fontDownload)
            ' languageLevel is 1-based while the combo is 0-based, so level 2 selects index 1.
            CPpLan.SelectedIndex = DocPg.languageLevel - 1
            TPpSca.Text = CStr(DocPg.scaleLevel)
            If (DocPg.mirroredOutput) Then CPpMir.CheckState = System.Windows.Forms.CheckState.Checked Else CPpMir.CheckState = System.Windows.Forms.CheckState.Unchecked
            If (DocPg.errorHandler) Then CPpErr.CheckState = System.Windows.Forms.CheckState.Checked Else CPpErr.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub
    '==============================================================================
    Private Sub BGetLay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BGetLay.Click
        Dim sizeName As String
        Dim paperHeight As Double
        Dim IndSiz As Short
        If Not (LPrinters.Text = "") Then
            LayPg = eDoc.GetLayoutPage(LPrinters.Text)
            LayPg.ReadSettings()
            CPgOrd.SelectedIndex = CInt(LayPg.pageOrder)
            CPgOri.SelectedIndex = CInt(LayPg.paperOrientation)
            CPgShe.SelectedIndex = CInt(LayPg.pagesPerSheet)
            ' The combo is cleared before refilling, so combo positions match the page's 0-based
            ' paper-size indices.
            CPgSiz.Items.Clear()
            Dim sizeUnit As String = "mm"
            Dim paperWidth As Double
            For IndSiz = 1 To LayPg.GetPaperSizeCount
                ' The count loop is 1-based but the paper size index is 0-based, so IndSiz - 1 is
                ' used for both the lookup and the combo index.
                LayPg.GetPaperSizeParams(IndSiz - 1, sizeName, paperWidth, paperHeight, sizeUnit)
                CPgSiz.Items.Add(sizeName)
                ' The current size is selected by name. If no name matches, the selection stays at
                ' -1 after the Clear.
                If (sizeName = LayPg.paperSizeName) Then CPgSiz.SelectedIndex = IndSiz - 1
            Next
            ' The handler is called directly so its work runs for the final selection, including
            ' when no size matched.
            CPgSiz_SelectedIndexChanged(CPgSiz, New System.EventArgs())
            CPgRes.SelectedIndex = CInt(LayPg.pageResolution)
            CPgCol.SelectedIndex = CInt(LayPg.pageColor)
            TextBoxFolder.Text = LayPg.esfFolder
            TextBoxEsf.Text = LayPg.esf
        End If
    End Sub
    '==============================================================================
    Private Sub BJpGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BJpGet.Click
        Dim tmpJpPage As JpgPage
        If Not (LPrinters.Text = "") Then
            ' This follows the same fetch, read and copy pattern as the bitmap page.
            tmpJpPage = eDoc.GetJpgPage(LPrinters.Text)
            tmpJpPage.ReadSettings()
            CJpTyp.SelectedIndex = CInt(tmpJpPage.imageFormat)
            TJpQua.Text = CStr(tmpJpPage.quality)
            TJpRes.Text = CStr(tmpJpPage.resolution)
        End If
    End Sub
    '==============================================================================
    Private Sub BJpSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BJpSet.Click
        Dim tmpJpPage As JpgPage
        If Not (LPrinters.Text = "") Then
            tmpJpPage = eDoc.GetJpgPage(LPrinters.Text)
            tmpJpPage.imageFormat = CType(CJpTyp.SelectedIndex, jpgFormat)
            ' Unparsable input falls back to a quality of 75 and a resolution of 100.
            tmpJpPage.quality = GetInt(TJpQua, 75)
            tmpJpPage.resolution = GetInt(TJpRes, 100)
            tmpJpPage.WriteSettings()
        End If
    End Sub
    '==============================================================================
    Private Sub BNewPs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BNewPs.Click
        If LayPg Is Nothing Then Exit Sub
        ' retVal is reset first, so a true left from an earlier dialog cannot add a size when this
        ' one is closed.
        FNewSize.retVal = False
        FNewSize.ShowDialog()
        ' Nothing is added if the dialog was cancelled or closed.
        If Not (FNewSize.retVal) Then Exit Sub
        ' The new size is appended to the end of both the page's list and the combo, which keeps
        ' indices aligned for BDelPs_Click. It is not selected.
        LayPg.AppendPaperSize(FNewSize.paperName, FNewSize.paperWidth, FNewSize.paperHeight, FNewSize.paperUnit)
        CPgSiz.Items.Add(FNewSize.paperName)
    End Sub
    '==============================================================================
    Private Sub BPcGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BPcGet.Click
        Dim tmpPcPage As PcxPage
        If Not (LPrinters.Text = "") Then
            ' The PCX page mirrors the bitmap page, with separate black-and-white and colour
            ' resolutions.
            tmpPcPage = eDoc.GetPcxPage(LPrinters.Text)
            tmpPcPage.ReadSettings()
            CPcTyp.SelectedIndex = CInt(tmpPcPage.imageFormat)
            TPcBrs.Text = CStr(tmpPcPage.bwResolution)
            TPcCrs.Text = CStr(tmpPcPage.colorResolution)
        End If
    End Sub
    '==============================================================================
    Private Sub BPcSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BPcSet.Click
        Dim tmpPcPage As PcxPage
        If Not (LPrinters.Text = "") Then
            tmpPcPage = eDoc.GetPcxPage(LPrinters.Text)
            tmpPcPage.imageFormat = CType(CPcTyp.SelectedIndex, pcxFormat)
            ' Unparsable input falls back to 300 for black and white and 100 for colour, as for
            ' bitmaps.
            tmpPcPage.bwResolution = GetInt(TPcBrs, 300)
            tmpPcPage.colorResolution = GetInt(TPcCrs, 100)
            tmpPcPage.WriteSettings()
        End If
    End Sub
    '==============================================================================
End Class
