' Moves per-printer settings between the form's controls and settings pages that eDoc returns for
' the printer named in LPrinters.Text, and reports the port's document events in TEvents. Each Get
' handler fetches a page, calls ReadSettings and copies values into combo boxes, check boxes and
' text boxes. Each Set handler copies control values back and calls WriteSettings. The PDF and
' plugin pages are kept in the fields PdfPg and PlgPg, so their Set buttons act only after a Get
' has filled them. The PNG, TIFF, EPS, PS and PCL pages are fetched again in every handler. BRead
' and BSave pass an XML string through the shared xmlString field.
Option Strict Off
Option Explicit On

Imports EDocPort
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class eDocPrintProForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Stores the page in PdfPg so that BPdSet later writes to this same object. Each SelectedIndex
	''' is set straight from a numeric property, so every combo's item order must match that
	''' property's values. A value outside the item range makes the ComboBox throw
	''' ArgumentOutOfRangeException.
	''' </summary>
	Private Sub BPdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BPdGet.Click
		If LPrinters.Text <> "" Then
			PdfPg = eDoc.GetPdfPage(LPrinters.Text)
			PdfPg.ReadSettings()
			CPdCom.SelectedIndex = PdfPg.compatibility
			CPdRot.SelectedIndex = PdfPg.autoRotate
			CPdOvp.SelectedIndex = PdfPg.overprint
            ' Each Boolean property maps to Checked or Unchecked. An Indeterminate state is never
            ' produced here.
            If PdfPg.linearize = True Then
                CPdWeb.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdWeb.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If PdfPg.asciiEncoding = True Then
                CPdAsc.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdAsc.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If PdfPg.pdfA = True Then
                CPdfA.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdfA.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If PdfPg.enableBwCompression = True Then
                CPdBCo.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdBCo.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If PdfPg.enableDownsampleBw = True Then
                CPdBRe.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdBRe.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            CPdBCp.SelectedIndex = PdfPg.bwCompression
			CPdBRs.SelectedIndex = PdfPg.bwDownsampleMethod
			' With Option Strict Off the numeric resolution is converted to text implicitly; the
			' same happens for the gray and colour resolution boxes.
			TPdBRs.Text = PdfPg.bwResolution
            If PdfPg.enableGrayScaleCompression = True Then
                CPdGCo.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdGCo.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If PdfPg.enableDownsampleGrayScale = True Then
                CPdGRe.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdGRe.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            CPdGCp.SelectedIndex = PdfPg.grayScaleCompression
			CPdGRs.SelectedIndex = PdfPg.grayScaleDownsampleMethod
			TPdGRs.Text = PdfPg.grayScaleResolution
            If PdfPg.enableColorCompression = True Then
                CPdCCo.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdCCo.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If PdfPg.enableDownsampleColor = True Then
                CPdCRe.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdCRe.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            CPdCCp.SelectedIndex = PdfPg.colorCompression
			CPdCRs.SelectedIndex = PdfPg.colorDownsampleMethod
			TPdCRs.Text = PdfPg.colorResolution
            If PdfPg.compressPages = True Then
                CPdCPg.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdCPg.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If PdfPg.embedAllFonts = True Then
                CPdEmb.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdEmb.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If PdfPg.subsetFonts = True Then
                CPdSub.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdSub.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            CPdCsp.SelectedIndex = PdfPg.colorSpace
            If PdfPg.convertCmyk2Rgb = True Then
                CPdC2r.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdC2r.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If PdfPg.preserveOverprintSettings = True Then
                CPdOve.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdOve.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If PdfPg.preserveTransferFunctions = True Then
                CPdTra.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdTra.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
            If PdfPg.preserveHalftoneInformation = True Then
                CPdHal.CheckState = System.Windows.Forms.CheckState.Checked
            Else
                CPdHal.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
		End If
	End Sub

	Private Sub BPdSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BPdSet.Click
		' And evaluates both operands, which causes no harm here because neither can throw. The
		' guard needs a prior BPdGet, and the write goes to whichever page that call fetched, even
		' if LPrinters now shows another printer.
		If LPrinters.Text <> "" And Not PdfPg Is Nothing Then
			PdfPg.compatibility = CPdCom.SelectedIndex
			PdfPg.autoRotate = CPdRot.SelectedIndex
			PdfPg.overprint = CPdOvp.SelectedIndex
			If CPdWeb.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.linearize = True
			Else
				PdfPg.linearize = False
			End If
			If CPdAsc.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.asciiEncoding = True
			Else
				PdfPg.asciiEncoding = False
			End If
			If CPdfA.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.pdfA = True
			Else
				PdfPg.pdfA = False
			End If
			If CPdBCo.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.enableBwCompression = True
			Else
				PdfPg.enableBwCompression = False
			End If
			If CPdBRe.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.enableDownsampleBw = True
			Else
				PdfPg.enableDownsampleBw = False
			End If
			PdfPg.bwCompression = CPdBCp.SelectedIndex
			PdfPg.bwDownsampleMethod = CPdBRs.SelectedIndex
			' Each resolution box goes through GetInt with its own second argument: 300 for
			' black-and-white, 100 for gray scale and colour.
			PdfPg.bwResolution = GetInt(TPdBRs, 300)
			If CPdGCo.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.enableGrayScaleCompression = True
			Else
				PdfPg.enableGrayScaleCompression = False
			End If
			If CPdGRe.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.enableDownsampleGrayScale = True
			Else
				PdfPg.enableDownsampleGrayScale = False
			End If
			PdfPg.grayScaleCompression = CPdGCp.SelectedIndex
			PdfPg.grayScaleDownsampleMethod = CPdGRs.SelectedIndex
			PdfPg.grayScaleResolution = GetInt(TPdGRs, 100)
			If CPdCCo.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.enableColorCompression = True
			Else
				PdfPg.enableColorCompression = False
			End If
			If CPdCRe.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.enableDownsampleColor = True
			Else
				PdfPg.enableDownsampleColor = False
			End If
			PdfPg.colorCompression = CPdCCp.SelectedIndex
			PdfPg.colorDownsampleMethod = CPdCRs.SelectedIndex
			PdfPg.colorResolution = GetInt(TPdCRs, 100)
			If CPdCPg.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.compressPages = True
			Else
				PdfPg.compressPages = False
			End If
			If CPdEmb.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.embedAllFonts = True
			Else
				PdfPg.embedAllFonts = False
			End If
			If CPdSub.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.subsetFonts = True
			Else
				PdfPg.subsetFonts = False
			End If
			PdfPg.colorSpace = CPdCsp.SelectedIndex
			If CPdC2r.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.convertCmyk2Rgb = True
			Else
				PdfPg.convertCmyk2Rgb = False
			End If
			If CPdOve.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.preserveOverprintSettings = True
			Else
				PdfPg.preserveOverprintSettings = False
			End If
			If CPdTra.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.preserveTransferFunctions = True
			Else
				PdfPg.preserveTransferFunctions = False
			End If
			If CPdHal.CheckState = System.Windows.Forms.CheckState.Checked Then
				PdfPg.preserveHalftoneInformation = True
			Else
				PdfPg.preserveHalftoneInformation = False
			End If
			' Nothing is persisted until this call, after every property has been assigned from
			' the controls.
			PdfPg.WriteSettings()
		End If
	End Sub

	''' <summary>
	''' Rebuilds ComboChains from the page's chain list and selects the entry whose name equals
	''' currentChain. Items.Clear resets the selection to -1, so if no name matches, nothing stays
	''' selected. If the count is 0, the loop does not run and the list stays empty.
	''' </summary>
	Private Sub BPlGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BPlGet.Click
		Dim i As Short
		
		If LPrinters.Text <> "" Then
			PlgPg = eDoc.GetPluginsPage(LPrinters.Text)
			PlgPg.ReadSettings()
			ComboChains.Items.Clear()
			For i = 0 To PlgPg.GetChainsCount() - 1
				ComboChains.Items.Add(PlgPg.GetChainName(i))
				If PlgPg.GetChainName(i) = PlgPg.currentChain Then
					ComboChains.SelectedIndex = i
				End If
			Next 
		End If
	End Sub

	Private Sub BPlSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BPlSet.Click
		If LPrinters.Text <> "" And Not PlgPg Is Nothing Then
			' Takes the combo's Text rather than its index, so the chain is written by name, the
			' same form in which BPlGet matched it.
			PlgPg.currentChain = ComboChains.Text
			PlgPg.WriteSettings()
		End If
	End Sub

	Private Sub BPnGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BPnGet.Click
		Dim png As PngPage
		
		If LPrinters.Text <> "" Then
			png = eDoc.GetPngPage(LPrinters.Text)
			png.ReadSettings()
			CPnTyp.SelectedIndex = png.imageFormat
			TPnBrs.Text = png.bwResolution
			TPnCrs.Text = png.colorResolution
		End If
	End Sub

	''' <summary>
	''' Fetches a fresh page without calling ReadSettings, so the three properties come only from
	''' the controls. The resolutions use GetInt with 300 for black-and-white and 100 for colour.
	''' </summary>
	Private Sub BPnSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BPnSet.Click
		Dim png As PngPage
		
		If LPrinters.Text <> "" Then
			png = eDoc.GetPngPage(LPrinters.Text)
			png.imageFormat = CPnTyp.SelectedIndex
			png.bwResolution = GetInt(TPnBrs, 300)
			png.colorResolution = GetInt(TPnCrs, 100)
			png.WriteSettings()
		End If
	End Sub

	''' <summary>
	''' Loads an XML file into xmlString and selects its printer in LPrinters. The save dialog is
	''' primed with the same file name so BSave defaults to it. No page settings are applied to the
	''' controls here.
	''' </summary>
	Private Sub BRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BRead.Click
		Dim name As String
		Dim Printer As String
		Dim i As Short
		CDlgOpen.Filter = "xml files|*.xml"
		CDlgSave.Filter = "xml files|*.xml"
		CDlgOpen.ShowDialog()
		CDlgSave.FileName = CDlgOpen.FileName
		If CDlgOpen.FileName <> "" Then
			xmlString = eDoc.ReadXmlFromFile(CDlgOpen.FileName)
			
			name = eDoc.GetPrinterNameFromXmlString(xmlString)
			' Walks indices 0 to GetPrintersCount-1 of LPrinters, so the list must hold at least
			' that many items. If nothing matches, the selection is unchanged; if several match,
			' the last one wins.
			For i = 1 To eDoc.GetPrintersCount
				Printer = VB6.GetItemString(LPrinters, i - 1)
                If Printer = name Then
                    LPrinters.SelectedIndex = i - 1
                End If
			Next 
		End If
	End Sub

	''' <summary>
	''' Writes xmlString as BRead last loaded it, not the current control values. The chosen path is
	''' copied to the open dialog so the next BRead starts there.
	''' </summary>
	Private Sub BSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BSave.Click
		CDlgOpen.Filter = "xml files|*.xml"
		CDlgSave.Filter = "xml files|*.xml"
		CDlgSave.ShowDialog()
		CDlgOpen.FileName = CDlgSave.FileName
		If CDlgOpen.FileName <> "" Then
			eDoc.WriteXmlToFile(xmlString, CDlgOpen.FileName)
        End If
	End Sub

	''' <summary>
	''' Writes through DocPg, which no handler here assigns, so the button does nothing while that
	''' field is Nothing.
	''' </summary>
	Private Sub BSetDoc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BSetDoc.Click
		If LPrinters.Text <> "" And Not DocPg Is Nothing Then
			DocPg.icmMethod = CPpMet.SelectedIndex
			DocPg.icmIntent = CPpInt.SelectedIndex
			DocPg.icmTTFont = CPpFon.SelectedIndex
            DocPg.outputOption = CPpOut.SelectedIndex
			DocPg.fontDownload = CPpDow.SelectedIndex
			' The combo is zero-based but levels start at 1: index 0 gives level 1 and index 2
			' gives level 3. The EPS and PS handlers, by contrast, use the index unchanged.
			DocPg.languageLevel = CPpLan.SelectedIndex + 1
			DocPg.scaleLevel = GetInt(TPpSca, 100)
			If CPpMir.CheckState = System.Windows.Forms.CheckState.Checked Then
				DocPg.mirroredOutput = True
			Else
				DocPg.mirroredOutput = False
			End If
			If CPpErr.CheckState = System.Windows.Forms.CheckState.Checked Then
				DocPg.errorHandler = True
			Else
				DocPg.errorHandler = False
			End If
			DocPg.WriteSettings()
		End If
	End Sub

	''' <summary>
	''' Like BSetDoc, this needs LayPg already set. The paper size is written by its displayed name,
	''' not its index.
	''' </summary>
	Private Sub BSetLay_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BSetLay.Click
		If LPrinters.Text <> "" And Not LayPg Is Nothing Then
			LayPg.pageOrder = CPgOrd.SelectedIndex
			LayPg.paperOrientation = CPgOri.SelectedIndex
			LayPg.pagesPerSheet = CPgShe.SelectedIndex
			LayPg.paperSizeName = CPgSiz.Text
			LayPg.pageResolution = CPgRes.SelectedIndex
			LayPg.pageColor = CPgCol.SelectedIndex
			' Both Checked and Indeterminate set the flag to 1.
			If ApplicationSettings.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
				' The flag is stored as the integer 1 or 0 rather than as a Boolean.
				LayPg.useApplicationPaperSettings = 1
			Else
				LayPg.useApplicationPaperSettings = 0
			End If
			LayPg.esfFolder = TextBoxFolder.Text
			LayPg.esf = TextBoxEsf.Text
			LayPg.WriteSettings()
		End If
	End Sub

	''' <summary>
	''' The qualities are converted with CStr and the resolutions implicitly. Assigning the numeric
	''' singlePage to Checked relies on Option Strict Off, so any nonzero value checks the box.
	''' </summary>
	Private Sub BTiGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BTiGet.Click
		Dim tiff As TiffPage
		
		If LPrinters.Text <> "" Then
			tiff = eDoc.GetTiffPage(LPrinters.Text)
			tiff.ReadSettings()
			CTiTyp.SelectedIndex = tiff.imageFormat
			CTiBCo.SelectedIndex = tiff.bwCompression
			TTiBRe.Text = tiff.bwResolution
			CTiCCo.SelectedIndex = tiff.colorCompression
			TTiGQu.Text = CStr(tiff.grayScaleQuality)
			TTiCQu.Text = CStr(tiff.colorQuality)
			CTiSub.SelectedIndex = tiff.subsampling
			TTiCRe.Text = tiff.colorResolution
			CTiffSp.Checked = tiff.singlePage
		End If
	End Sub

	Private Sub BTiSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BTiSet.Click
		Dim tiff As TiffPage
		
		If LPrinters.Text <> "" Then
			tiff = eDoc.GetTiffPage(LPrinters.Text)
			tiff.imageFormat = CTiTyp.SelectedIndex
			tiff.bwCompression = CTiBCo.SelectedIndex
			tiff.bwResolution = GetInt(TTiBRe, 300)
			tiff.colorCompression = CTiCCo.SelectedIndex
			' Both quality boxes use GetInt with 128 as the second argument; the resolutions use
			' 300 and 100 as in the other pages.
			tiff.grayScaleQuality = GetInt(TTiGQu, 128)
			tiff.colorQuality = GetInt(TTiCQu, 128)
			tiff.subsampling = CTiSub.SelectedIndex
			tiff.colorResolution = GetInt(TTiCRe, 100)
			' Stored as 1 or 0, which BTiGet reads back as True for any nonzero value.
			If CTiffSp.Checked Then
				tiff.singlePage = 1
			Else
				tiff.singlePage = 0
			End If
			tiff.WriteSettings()
		End If
	End Sub

	Private Sub CEpGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CEpGet.Click
		Dim eps As EpsPage
		
		If LPrinters.Text <> "" Then
			eps = eDoc.GetEpsPage(LPrinters.Text)
			eps.ReadSettings()
			' The EPS language level maps one-to-one onto the combo index, with no offset.
			CepLev.SelectedIndex = eps.languageLevel
		End If
	End Sub

	Private Sub CEpSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CEpSet.Click
		Dim eps As EpsPage
		
		If LPrinters.Text <> "" Then
			eps = eDoc.GetEpsPage(LPrinters.Text)
            eps.languageLevel = CepLev.SelectedIndex
            eps.WriteSettings()
		End If
	End Sub

	''' <summary>
	''' Shows the width, height and units that LayPg reports for the newly selected size. LayPg must
	''' already be set, or the handler throws a NullReferenceException. For example, a width of 100,
	''' a height of 200 and units "mm" give the label "(100x200) mm".
	''' </summary>
	Private Sub CPgSiz_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPgSiz.SelectedIndexChanged
		Dim Height As Double
        Dim Name As String = "A4"
        Dim MeasureUnits As String = "mm"
        Dim CustomWidth As Double
		
        LayPg.GetPaperSizeParams(CPgSiz.SelectedIndex, Name, CustomWidth, Height, MeasureUnits)
		LSize.Text = "(" & CustomWidth & "x" & Height & ") " & MeasureUnits
	End Sub

	Private Sub CPlSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPlSet.Click
		Dim pcl As PclPage
		If LPrinters.Text <> "" Then
			' Fetched fresh without ReadSettings, so only imageFormat comes from the control.
			pcl = eDoc.GetPclPage(LPrinters.Text)
			pcl.imageFormat = CPlFmt.SelectedIndex
			pcl.WriteSettings()
		End If
	End Sub

	Private Sub CPlGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPlGet.Click
		Dim pcl As PclPage
		If LPrinters.Text <> "" Then
			pcl = eDoc.GetPclPage(LPrinters.Text)
			pcl.ReadSettings()
			CPlFmt.SelectedIndex = pcl.imageFormat
		End If
	End Sub

	Private Sub CPsGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPsGet.Click
		Dim ps As PsPage
		
		If LPrinters.Text <> "" Then
			ps = eDoc.GetPsPage(LPrinters.Text)
			ps.ReadSettings()
			' The PostScript level is taken as the raw combo index, with no offset.
			CPsLev.SelectedIndex = ps.languageLevel
		End If
	End Sub

	Private Sub CPsSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CPsSet.Click
		Dim ps As PsPage
		
		If LPrinters.Text <> "" Then
			ps = eDoc.GetPsPage(LPrinters.Text)
			ps.languageLevel = CPsLev.SelectedIndex
			ps.WriteSettings()
		End If
	End Sub

	''' <summary>
	''' How the text ends up depends on the file count. With exactly one file, the endDoc line and
	''' the single path are added under the existing text. With any other count, including 0, the
	''' text is replaced by "printer - endDoc" followed by one line per file. For example, 2 files
	''' give that header plus GetFilePath(1) and GetFilePath(2).
	''' </summary>
	Private Sub eDoc_OnEndDocPort() Handles eDoc.OnEndDocPort
		Dim i As Short
		Dim number As Integer
		Dim msg As String
		
		number = eDoc.GetFileCount()
		msg = TEvents.Text
		' The end event is appended below the startDoc text in the box.
		msg = msg & vbCrLf & vbCrLf & "Event: endDoc  printer: " & eDoc.GetPrinterName()
		If number = 1 Then 
			msg = msg & vbCrLf & eDoc.GetFilePath()
		Else
			msg = eDoc.GetPrinterName() & " - endDoc"
			For i = 1 To number
				msg = msg & vbCrLf & eDoc.GetFilePath(i)
			Next
		End If
		TEvents.Text = msg
	End Sub

	''' <summary>
	''' Replaces the whole TEvents text, so each job starts a fresh log that the endDoc handler then
	''' extends or replaces.
	''' </summary>
	Private Sub eDoc_OnStartDocPort() Handles eDoc.OnStartDocPort
		TEvents.Text = "Event: startDoc  printer: " & eDoc.GetPrinterName() & vbCrLf & _
					   "Doc name: " & eDoc.GetDocName() & _
					   "  Job ID: " & eDoc.GetJobId()		
	End Sub
	
End Class
