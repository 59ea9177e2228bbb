Imports System.IO
Imports System.Threading
Imports EDocPort

''' <summary>
''' Drives eDocPrintProForm as a user would.
''' </summary>
Public Class eDocPrintProFormTests
    Inherits FormTests

    ''' <summary>
    ''' Each call builds a new form, so the second Start in a test shows only what the first form
    ''' stored, not what its controls still hold.
    ''' </summary>
    Private Function Start() As eDocPrintProForm
        Return Show(Of eDocPrintProForm)()
    End Function

    ' Brings the button's tab pages to the front, as a user must, and clicks it.
    Private Shared Sub Click(button As Button)
        ' PerformClick raises no Click for a button that can't be selected, and a button on a tab
        ' page not in front can't be; so each tab page on the way up becomes the selected tab of
        ' its tab control, innermost first.
        Dim control As Control = button
        Do While control IsNot Nothing
            If TypeOf control Is TabPage Then CType(control.Parent, TabControl).SelectedTab = CType(control, TabPage)
            control = control.Parent
        Loop
        button.PerformClick()
    End Sub

    ' Clicks a button that opens a modal dialog, and answers the dialog.
    Private Shared Sub ClickAnswering(button As Button, answer As Action(Of Form))
        Dim failure As Exception = Nothing
        ' The answer is posted to the message queue, so it runs only once Click below has opened
        ' the modal dialog and its loop pumps messages; the newest open form is then taken as the
        ' dialog.
        button.BeginInvoke(Sub()
                               Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                               Try
                                   answer(dialog)
                               Catch ex As Exception
                                   ' A failure is kept and the dialog closed, so that Click
                                   ' returns and the failure is thrown from here rather than
                                   ' inside the modal loop.
                                   failure = ex
                                   dialog.Close()
                               End Try
                           End Sub)
        Click(button)
        If failure IsNot Nothing Then Throw failure
    End Sub

    ' Answers a file dialog whose file name is set: presses its Open or Save button.
    Private Shared Sub Accept(dialog As Form)
        ' Access-key ampersands are dropped, so "&Open" matches "Open"; if no button matches,
        ' First throws, and ClickAnswering closes the dialog and throws that again after the
        ' click.
        Dim buttons = dialog.Controls.OfType(Of Button)()
        buttons.First(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "Save").PerformClick()
    End Sub

    ''' <summary>
    ''' Any item collection, CheckedItems too, becomes a string array that Assert.Equal compares
    ''' item by item.
    ''' </summary>
    Private Shared Function Items(list As IEnumerable) As String()
        Return list.Cast(Of Object).Select(Function(item) item.ToString()).ToArray()
    End Function

    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        ' Polls every 50 ms for up to 30 seconds, pumping messages with DoEvents so work posted to
        ' this thread runs; on timeout it returns quietly and the asserts after it fail instead.
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Thread.Sleep(50)
        Loop
    End Sub

    <Fact>
    Public Sub StartListsThePrintersAndTheAddOnsExtensions()
        Dim form = Start()
        Assert.Equal(Printer, form.LPrinters.Text)
        ' The first ten entries are the fixed formats; ocr.pdf, docx and xlsx follow from the
        ' printer's add-on extensions, and pdf shows because Load selects the first entry.
        Assert.Equal({"pdf", "tif b & w", "tif color", "jpg", "bmp", "pcx", "png", "pcl", "ps", "eps", "ocr.pdf", "docx", "xlsx"}, Items(form.CDsTyp.Items))
        Assert.Equal("pdf", form.CDsTyp.Text)
    End Sub

    <Fact>
    Public Sub LayoutSetThenGetShowsWhatWasSet()
        Dim form = Start()
        Click(form.BGetLay)
        Assert.Equal("A4", form.CPgSiz.Text)
        Assert.Equal("(210x297) mm", form.LSize.Text)
        ' Orientation index 2 and size index 3 are stored by the BSetLay click; the new form must
        ' read them back, with Letter's size in inches rather than A4's mm.
        form.CPgOri.SelectedIndex = 2
        form.CPgSiz.SelectedIndex = 3
        form.TextBoxEsf.Text = "letter.esf"
        Click(form.BSetLay)

        form = Start()
        Click(form.BGetLay)
        Assert.Equal(2, form.CPgOri.SelectedIndex)
        Assert.Equal("Letter", form.CPgSiz.Text)
        Assert.Equal("(8.5x11) in", form.LSize.Text)
        Assert.Equal("letter.esf", form.TextBoxEsf.Text)
    End Sub

    <Fact>
    Public Sub LayoutNewAddsAPaperSizeAndDeleteRemovesTheSelectedOne()
        Dim form = Start()
        Click(form.BGetLay)
        ' The first OK, with only a name, must leave the dialog open; the second, with 85 by 54
        ' mm, adds Card.
        ClickAnswering(form.BNewPs, Sub(dialog)
                                        Dim size = CType(dialog, FNewSize)
                                        size.TName.Text = "Card"
                                        size.BOk.PerformClick()
                                        Assert.True(size.Visible)
                                        size.TWidth.Text = "85"
                                        size.THeight.Text = "54"
                                        size.CUnit.Text = "mm"
                                        size.BOk.PerformClick()
                                    End Sub)
        ' Closing the dialog without OK must add nothing, so Card appears once below.
        ClickAnswering(form.BNewPs, Sub(dialog) dialog.Close())
        ' Of six sizes, removing index 1 must leave A4, A5, Letter, Legal and Card, the list the
        ' new form reads.
        form.CPgSiz.SelectedIndex = 1
        Click(form.BDelPs)
        Click(form.BSetLay)

        form = Start()
        Click(form.BGetLay)
        Assert.Equal({"A4", "A5", "Letter", "Legal", "Card"}, Items(form.CPgSiz.Items))
        form.CPgSiz.SelectedIndex = 4
        Assert.Equal("(85x54) mm", form.LSize.Text)
    End Sub

    <Fact>
    Public Sub DeletingASizeSelectsTheNextOrTheLastSize()
        Dim form = Start()
        Click(form.BGetLay)
        ' Trace from five sizes with A5, Letter and Legal at indexes 2 to 4: deleting index 4
        ' selects the new last, Letter; deleting index 1 selects A5, which moved into it; with
        ' nothing selected, Delete removes nothing.
        form.CPgSiz.SelectedIndex = 4
        Click(form.BDelPs)
        Assert.Equal("Letter", form.CPgSiz.Text)
        form.CPgSiz.SelectedIndex = 1
        Click(form.BDelPs)
        Assert.Equal({"A4", "A5", "Letter"}, Items(form.CPgSiz.Items))
        Assert.Equal("A5", form.CPgSiz.Text)
        form.CPgSiz.SelectedIndex = -1
        Click(form.BDelPs)
        Assert.Equal(3, form.CPgSiz.Items.Count)
    End Sub

    <Fact>
    Public Sub DocumentSetThenGetShowsWhatWasSet()
        Dim form = Start()
        Click(form.BGetDoc)
        Assert.Equal("3", form.CPpLan.Text)
        ' Index 0 stores language level 1, which a separate Port reads right after the Set, so the
        ' value reaches storage while the form is still open.
        form.CPpLan.SelectedIndex = 0
        form.CPpOut.SelectedIndex = 2
        form.TPpSca.Text = "80"
        form.CPpMir.Checked = True
        Click(form.BSetDoc)
        Assert.Equal(1, New Port().GetDocumentPage(Printer).languageLevel)

        form = Start()
        Click(form.BGetDoc)
        Assert.Equal("1", form.CPpLan.Text)
        Assert.Equal(2, form.CPpOut.SelectedIndex)
        Assert.Equal("80", form.TPpSca.Text)
        Assert.True(form.CPpMir.Checked)
    End Sub

    <Fact>
    Public Sub DestinationSetThenGetShowsWhatWasSet()
        Dim form = Start()
        Click(form.BDsGet)
        ' docx is an add-on extension appended to CDsTyp, so the second form can show it only
        ' because its Load appends the extensions again.
        form.CDsTyp.Text = "docx"
        form.CDsAscii.Checked = True
        form.CDsMod.SelectedIndex = 1
        form.TDsFol.Text = "/tmp/out"
        form.TDsFil.Text = "report"
        form.TDsCnt.Text = "7"
        form.CDsExi.SelectedIndex = 4
        Click(form.BDsSet)

        form = Start()
        Click(form.BDsGet)
        Assert.Equal("docx", form.CDsTyp.Text)
        Assert.True(form.CDsAscii.Checked)
        Assert.Equal(1, form.CDsMod.SelectedIndex)
        Assert.Equal("/tmp/out", form.TDsFol.Text)
        Assert.Equal("report", form.TDsFil.Text)
        Assert.Equal("7", form.TDsCnt.Text)
        Assert.Equal(4, form.CDsExi.SelectedIndex)
    End Sub

    <Fact>
    Public Sub FileFormatsSetThenGetShowWhatWasSet()
        Dim form = Start()
        Click(form.BPdGet)
        ' Only BPdGet and BTiGet run before a Set; the other formats are set from the new form's
        ' controls with just the changes below.
        form.CPdCom.SelectedIndex = 0
        form.CPdWeb.Checked = True
        form.CPdGCp.SelectedIndex = 6
        form.TPdCRs.Text = "200"
        form.CPdCsp.SelectedIndex = 2
        Click(form.BPdSet)
        Click(form.BTiGet)
        form.CTiBCo.SelectedIndex = 5
        form.TTiCQu.Text = "90"
        form.CTiffSp.Checked = True
        Click(form.BTiSet)
        form.CJpTyp.SelectedIndex = 1
        form.TJpQua.Text = "50"
        Click(form.BJpSet)
        form.CBmTyp.SelectedIndex = 4
        form.TBmCrs.Text = "150"
        Click(form.BBmSet)
        form.CPcTyp.SelectedIndex = 5
        Click(form.BPcSet)
        form.CPnTyp.SelectedIndex = 3
        form.TPnBrs.Text = "600"
        Click(form.BPnSet)
        form.CPlFmt.SelectedIndex = 1
        Click(form.CPlSet)
        form.CPsLev.SelectedIndex = 1
        Click(form.CPsSet)
        form.CepLev.SelectedIndex = 2
        Click(form.CEpSet)

        form = Start()
        ' Each Get loads its format's controls; the texts expected below are what the chosen
        ' indexes show, e.g. CJpTyp index 1 as Gray scale and CPsLev index 1 as 1.5.
        For Each getButton In {form.BPdGet, form.BTiGet, form.BJpGet, form.BBmGet, form.BPcGet, form.BPnGet, form.CPlGet, form.CPsGet, form.CEpGet}
            Click(getButton)
        Next
        Assert.Equal({0, 6, 2}, {form.CPdCom.SelectedIndex, form.CPdGCp.SelectedIndex, form.CPdCsp.SelectedIndex})
        Assert.True(form.CPdWeb.Checked)
        Assert.Equal("200", form.TPdCRs.Text)
        Assert.Equal(5, form.CTiBCo.SelectedIndex)
        Assert.Equal("90", form.TTiCQu.Text)
        Assert.True(form.CTiffSp.Checked)
        Assert.Equal({"Gray scale", "50"}, {form.CJpTyp.Text, form.TJpQua.Text})
        Assert.Equal({"HI color", "150"}, {form.CBmTyp.Text, form.TBmCrs.Text})
        Assert.Equal("CMYK", form.CPcTyp.Text)
        Assert.Equal({"256 colors", "600"}, {form.CPnTyp.Text, form.TPnBrs.Text})
        Assert.Equal("Color", form.CPlFmt.Text)
        Assert.Equal("1.5", form.CPsLev.Text)
        Assert.Equal("2", form.CepLev.Text)
    End Sub

    <Fact>
    Public Sub SettingAResolutionOrScaleThatIsNoNumberStoresTheDefault()
        Dim form = Start()
        Click(form.BBmGet)
        ' A resolution or scale that is no number, or empty, must be stored as the default: 300
        ' for TBmBrs, 100 for TPdCRs and TPpSca, each checked through a separate Port.
        form.TBmBrs.Text = "abc"
        Click(form.BBmSet)
        Assert.Equal("300", form.TBmBrs.Text)
        Assert.Equal(300, New Port().GetBmpPage(Printer).bwResolution)
        Click(form.BPdGet)
        form.TPdCRs.Text = ""
        Click(form.BPdSet)
        Assert.Equal(100, New Port().GetPdfPage(Printer).colorResolution)
        Click(form.BGetDoc)
        form.TPpSca.Text = ""
        Click(form.BSetDoc)
        Assert.Equal(100, New Port().GetDocumentPage(Printer).scaleLevel)
    End Sub

    <Fact>
    Public Sub ActionSetThenGetShowsWhatWasSet()
        Dim form = Start()
        Click(form.BAcGet)
        ' The stored action type starts at index 1; the test stores index 0 with CAcEna and CAcEve
        ' on.
        Assert.Equal(1, form.CAcTyp.SelectedIndex)
        form.CAcEna.Checked = True
        form.CAcTyp.SelectedIndex = 0
        form.TAcPro.Text = "/usr/bin/true"
        form.TAcCmd.Text = "%f"
        form.CAcEve.Checked = True
        Click(form.BAcSet)

        form = Start()
        Click(form.BAcGet)
        Assert.True(form.CAcEna.Checked)
        Assert.Equal(0, form.CAcTyp.SelectedIndex)
        Assert.Equal("/usr/bin/true", form.TAcPro.Text)
        Assert.Equal("%f", form.TAcCmd.Text)
        Assert.True(form.CAcEve.Checked)
    End Sub

    <Fact>
    Public Sub ChainsManagerEditsTheChainsThatPlugInsListsAndStoresAsCurrent()
        Dim form = Start()
        Dim picked As String = Nothing
        ' Mail gets Watermark, Email and Archive, then loses Watermark, leaving Email and Archive;
        ' selecting chain 0 shows that chain's own plug-ins, caught in picked as Archive, before
        ' chain 1 is selected again and BChSet stores the chains.
        ClickAnswering(form.BChainsMgr, Sub(dialog)
                                            Dim chains = CType(dialog, FChainsManager)
                                            chains.BChGet.PerformClick()
                                            chains.TChName.Text = "Mail"
                                            chains.TChDesc.Text = "Send by mail"
                                            chains.BChAdd.PerformClick()
                                            chains.ListPlgs.SetItemChecked(chains.ListPlgs.Items.IndexOf("Watermark"), True)
                                            chains.ListPlgs.SetItemChecked(chains.ListPlgs.Items.IndexOf("Email"), True)
                                            chains.ListPlgs.SetItemChecked(chains.ListPlgs.Items.IndexOf("Archive"), True)
                                            chains.ListPlgs.SetItemChecked(chains.ListPlgs.Items.IndexOf("Watermark"), False)
                                            chains.ChDelDoc.CheckState = CheckState.Checked
                                            chains.ListChains.SelectedIndex = 0
                                            picked = String.Join(",", Items(chains.ListPlgs.CheckedItems))
                                            chains.ListChains.SelectedIndex = 1
                                            chains.BChSet.PerformClick()
                                            chains.Close()
                                        End Sub)
        Assert.Equal("Archive", picked)
        Click(form.BPlGet)
        ' The chain list must hold Default and Mail, with Default current until Mail is picked and
        ' stored by BPlSet.
        Assert.Equal({"Default", "Mail"}, Items(form.ComboChains.Items))
        Assert.Equal("Default", form.ComboChains.Text)
        form.ComboChains.SelectedIndex = 1
        Click(form.BPlSet)

        form = Start()
        Click(form.BPlGet)
        Assert.Equal("Mail", form.ComboChains.Text)
        Dim shown As String() = Nothing
        ' Checks that Mail kept its description, delete flag and plug-ins and that chain 0 still
        ' has only Archive; then renames Mail to Post, deletes chain 0 and stores, leaving Post
        ' alone.
        ClickAnswering(form.BChainsMgr, Sub(dialog)
                                            Dim chains = CType(dialog, FChainsManager)
                                            chains.BChGet.PerformClick()
                                            chains.ListChains.SelectedIndex = 0
                                            picked = String.Join(",", Items(chains.ListPlgs.CheckedItems))
                                            chains.ListChains.SelectedIndex = 1
                                            shown = {chains.TChDesc.Text, chains.ChDelDoc.Checked.ToString(), String.Join(",", Items(chains.ListPlgs.CheckedItems)), picked}
                                            chains.TChName.Text = "Post"
                                            chains.BChRen.PerformClick()
                                            chains.ListChains.SelectedIndex = 0
                                            chains.CBChDel.PerformClick()
                                            chains.BChSet.PerformClick()
                                            chains.Close()
                                        End Sub)
        Assert.Equal({"Send by mail", "True", "Email,Archive", "Archive"}, shown)
        Click(form.BPlGet)
        Assert.Equal({"Post"}, Items(form.ComboChains.Items))
    End Sub

    <Fact>
    Public Sub AddOnsShowTheirExtensionsAndPropertiesAndChangeStoresAValue()
        Dim form = Start()
        Click(form.ButtonAddOns)
        Assert.Equal({"Text recognition", "Office export"}, Items(form.ListBoxAddOns.Items))
        ' Setting SelectedIndex raises SelectedIndexChanged at once, so each list is filled before
        ' it is read: add-on 1 gives its extensions and input and output extensions, extension 1
        ' its properties, property 0 its value.
        form.ListBoxAddOns.SelectedIndex = 1
        Assert.Equal({"docx", "xlsx"}, Items(form.ListBoxExtensions.Items))
        Assert.Equal({"ps", "docx"}, {form.TextBoxInput.Text, form.TextBoxOutput.Text})
        form.ListBoxExtensions.SelectedIndex = 1
        Assert.Equal({"sheets"}, Items(form.ListBoxAOProps.Items))
        form.ListBoxAOProps.SelectedIndex = 0
        Assert.Equal("1", form.TextBoxAOValue.Text)
        form.TextBoxAOValue.Text = "3"
        ' Stores 3 for property 0 of extension 1 of add-on 1, which the second form reads back
        ' through the same three selections.
        Click(form.ButtonAOChange)

        form = Start()
        Click(form.ButtonAddOns)
        form.ListBoxAddOns.SelectedIndex = 1
        form.ListBoxExtensions.SelectedIndex = 1
        form.ListBoxAOProps.SelectedIndex = 0
        Assert.Equal("3", form.TextBoxAOValue.Text)
    End Sub

    <Fact>
    Public Sub PickingAnotherPrinterFillsTheAddOnsListForIt()
        ' A second queue, Printer with 2 appended, is made with lpadmin on an edocport device in
        ' the temp folder; Finally removes it even when an assert fails.
        Dim other As String = Printer & "2"
        Process.Start("lpadmin", "-p " & other & " -E -v edocport:" & Path.GetTempPath()).WaitForExit()
        Try
            Dim port As New Port()
            ' Removing the first add-on from its settings leaves that printer only Office export,
            ' unlike the first printer's two.
            Dim settings = Xml.Linq.XDocument.Parse(port.SettingsToXmlString(other))
            settings.Root.Element("addons").Elements("addon").First().Remove()
            port.ApplyXmlString(settings.ToString())
            Dim form = Start()
            ' ButtonAddOns must come first: a printer change refills the add-on list only when the
            ' form's add-on manager is set.
            Click(form.ButtonAddOns)
            form.LPrinters.SelectedItem = other
            Assert.Equal({"Office export"}, Items(form.ListBoxAddOns.Items))
        Finally
            Process.Start("lpadmin", "-x " & other).WaitForExit()
        End Try
    End Sub

    <Fact>
    Public Sub XmlSavedThenReadAndAppliedBringsTheSettingsBack()
        Dim file As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".xml")
        Dim form = Start()
        ' The file is saved with orientation index 0 before index 1 is stored, so reading and
        ' applying it must bring index 0 back.
        Click(form.BGet)
        form.CDlgSave.FileName = file
        ClickAnswering(form.BSave, AddressOf Accept)
        Click(form.BGetLay)
        form.CPgOri.SelectedIndex = 1
        Click(form.BSetLay)

        ' With no printer selected, BRead must select the printer named in the file.
        form.LPrinters.SelectedIndex = -1
        form.CDlgOpen.FileName = file
        ClickAnswering(form.BRead, AddressOf Accept)
        Assert.Equal(Printer, form.LPrinters.Text)
        Click(form.BApply)
        Click(form.BGetLay)
        Assert.Equal(0, form.CPgOri.SelectedIndex)
    End Sub

    <Fact>
    Public Sub ReadingXmlOfAnUnknownPrinterLeavesTheSelection()
        Dim file As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".xml")
        ' The file names a printer that isn't installed, so BRead must leave the selection at -1.
        IO.File.WriteAllText(file, "<eDocPort printer=""Nowhere"" />")
        Dim form = Start()
        form.LPrinters.SelectedIndex = -1
        form.CDlgOpen.FileName = file
        ClickAnswering(form.BRead, AddressOf Accept)
        Assert.Equal(-1, form.LPrinters.SelectedIndex)
    End Sub

    <Fact>
    Public Sub APrintedJobShowsItsStartAndEndEvents()
        Dim form = Start()
        ' Event reporting is stored before lp prints a text file titled Report; WaitFor pumps
        ' messages until endDoc shows.
        Click(form.BAcGet)
        form.CAcEve.Checked = True
        Click(form.BAcSet)
        Dim page As String = Path.GetTempFileName()
        IO.File.WriteAllText(page, "test page")
        Process.Start("lp", "-d " & Printer & " -t Report " & page).WaitForExit()
        WaitFor(Function() form.TEvents.Text.Contains("endDoc"))

        Dim lines As String() = form.TEvents.Text.Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal("Event: startDoc  printer: " & Printer, lines(0))
        Assert.Matches("^Doc name: Report  Job ID: \d+$", lines(1))
        Assert.Equal("Event: endDoc  printer: " & Printer, lines(3))
        Assert.Equal("test page", IO.File.ReadAllText(lines(4)).Trim())
    End Sub
End Class
