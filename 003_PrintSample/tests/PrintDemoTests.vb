''' <summary>
''' Drives PrintDemo as a user would.
''' </summary>
Public Class PrintDemoTests
    Inherits FormTests

    ' Shows the form and picks the printer.
    Private Function StartOnPrinter() As PrintDemo
        ' Picking the printer by name is expected to load its settings into the other controls.
        Dim form = Show(Of PrintDemo)()
        Find(Of ComboBox)(form, "comboBoxPrinters").SelectedItem = Printer
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        ' Searches nested containers too; Single throws unless exactly one control has the name.
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    <Fact>
    Public Sub StartListsThePrintersAndPickingOneLoadsItsSettings()
        Dim form = StartOnPrinter()
        Dim papers = Find(Of ComboBox)(form, "comboBoxPapers")
        Assert.Equal(Printer, Find(Of ComboBox)(form, "comboBoxPrinters").Text)
        ' A fresh settings folder must give five papers with A4 and portrait selected, launching
        ' off and printing enabled.
        Assert.Equal(5, papers.Items.Count)
        Assert.Equal("A4 (210x297 mm)", papers.Text)
        Assert.True(Find(Of RadioButton)(form, "radioButtonPortrait").Checked)
        Assert.False(Find(Of CheckBox)(form, "checkBoxLaunch").Checked)
        Assert.True(Find(Of Button)(form, "buttonPrint").Enabled)
    End Sub

    <Fact>
    Public Sub PrintShowsTheDriversEventsThenRestoresTheSettings()
        Dim form = StartOnPrinter()
        ' Paper index 3 and landscape serve this print only: a new form afterwards must show
        ' portrait and A4 again.
        Find(Of ComboBox)(form, "comboBoxPapers").SelectedIndex = 3
        Find(Of RadioButton)(form, "radioButtonLandscape").Checked = True
        Find(Of Button)(form, "buttonPrint").PerformClick()
        Assert.StartsWith("Start printing ", Find(Of TextBox)(form, "textBoxStart").Text)
        Assert.StartsWith("End printing ", Find(Of TextBox)(form, "textBoxEnd").Text)

        form = StartOnPrinter()
        Assert.True(Find(Of RadioButton)(form, "radioButtonPortrait").Checked)
        Assert.Equal("A4 (210x297 mm)", Find(Of ComboBox)(form, "comboBoxPapers").Text)
    End Sub

    <Fact>
    Public Sub PrintWithNoPaperSelectedStillPrints()
        ' Stores B5 as the paper through a separate Port; the form must then select no paper, and
        ' printing must still reach its end event.
        Dim layout = New EDocPort.Port().GetLayoutPage(Printer)
        layout.paperSizeName = "B5"
        layout.WriteSettings()
        Dim form = StartOnPrinter()
        Assert.Equal(-1, Find(Of ComboBox)(form, "comboBoxPapers").SelectedIndex)
        Find(Of Button)(form, "buttonPrint").PerformClick()
        Assert.StartsWith("End printing ", Find(Of TextBox)(form, "textBoxEnd").Text)
    End Sub
End Class
