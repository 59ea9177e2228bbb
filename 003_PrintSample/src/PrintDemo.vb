' A form that lists the printers known to an EDocPort.Port, shows the selected printer's paper
' size, orientation and launch action, and prints a one-page test through that printer. Choosing a
' printer calls LoadSettings, which sets currentPrinter and fills the controls. The Print button
' writes the chosen settings to the printer and prints with a PrintDocument. It then waits until
' the port's end event clears the printing flag, and writes back the settings it read before the
' change.
#Region " Imports "

Imports System.Drawing.Printing

#End Region

Public Class PrintDemo

    ''' <summary>
    ''' currentPrinter is set inside LoadSettings before printing is enabled, so buttonPrint_Click
    ''' has a printer to work with.
    ''' </summary>
    Private Sub comboBoxPrinters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboBoxPrinters.SelectedIndexChanged
        Me.LoadSettings()
        Me.buttonPrint.Enabled = True
    End Sub

    ''' <summary>
    ''' Created in PrintDemo_Load; its start and end events fill the two status boxes and end the
    ''' wait in buttonPrint_Click.
    ''' </summary>
    Private WithEvents port As EDocPort.Port
    Private currentPrinter As String
    ''' <summary>
    ''' Set True just before Print and set False by port_OnEndDocPort.
    ''' </summary>
    Private printing As Boolean
  
    Private Sub PrintDemo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If creating the port or listing printers throws, the message is shown and the form
        ' closes.
        Try
            port = New EDocPort.Port

            Dim i As Short
            ' Printer indices here run from 1 to the count, while paper size indices in
            ' LoadSettings start at 0.
            For i = 1 To port.GetPrintersCount

                comboBoxPrinters.Items.Add(port.GetPrinterNameFromIndex(i))
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Me.Close()

        End Try

    End Sub

    Private Sub port_OnEndDocPort() Handles port.OnEndDocPort
        textBoxEnd.Text = "End printing " + System.DateTime.Now.ToString
        ' Clearing the flag lets the wait loop in buttonPrint_Click finish and restore the saved
        ' settings.
        printing = False
    End Sub

    Private Sub port_OnStartDocPort() Handles port.OnStartDocPort
        textBoxStart.Text = "Start printing " + System.DateTime.Now.ToString
    End Sub

    Private Sub LoadSettings()

        comboBoxPapers.Items.Clear()
        currentPrinter = comboBoxPrinters.SelectedItem.ToString
        Dim actionPage As EDocPort.ActionPage
        Dim layoutPage As EDocPort.LayoutPage
        layoutPage = port.GetLayoutPage(currentPrinter)
        layoutPage.ReadSettings()

        Dim height As Double, index As Integer, name As String, units As String
        Dim width As Double
        Dim i As Short

        For i = 0 To layoutPage.GetPaperSizeCount - 1
            name = ""
            units = ""
            layoutPage.GetPaperSizeParams(i, name, width, height, units)
            ' The "name (WxH units)" layout is what buttonPrint_Click parses to recover the paper
            ' name.
            index = comboBoxPapers.Items.Add(name + " (" + width.ToString + "x" + height.ToString + " " + units + ")")
            If name = layoutPage.paperSizeName Then
                comboBoxPapers.SelectedIndex = index
            End If
        Next

        ' The three checks are independent; an orientation outside these values leaves the radio
        ' buttons unchanged.
        If layoutPage.paperOrientation = EDocPort.layoutOrientation.lPortrait Then
            radioButtonPortrait.Checked = True
        End If

        If layoutPage.paperOrientation = EDocPort.layoutOrientation.lLandscape Then
            radioButtonLandscape.Checked = True
        End If

        If layoutPage.paperOrientation = EDocPort.layoutOrientation.lLandscapeRotate Then
            radioButtonRotated.Checked = True
        End If

        actionPage = port.GetActionPage(currentPrinter)
        actionPage.ReadSettings()

        ' The box is ticked only when the action is default-launch and is enabled.
        If actionPage.actionType = EDocPort.actionTypes.atLaunchDefault And actionPage.actionEnabled Then
            checkBoxLaunch.Checked = True
        Else
            checkBoxLaunch.Checked = False
        End If

    End Sub

    Private Sub buttonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonPrint.Click
        textBoxStart.Text = ""
        textBoxEnd.Text = ""

        Dim actionPage As EDocPort.ActionPage
        Dim layoutPage As EDocPort.LayoutPage
        ' These two objects keep the settings as they stood before printing; separate objects
        ' carry the new values.
        layoutPage = port.GetLayoutPage(currentPrinter)
        layoutPage.ReadSettings()

        actionPage = port.GetActionPage(currentPrinter)
        actionPage.ReadSettings()

        Dim layoutPageNew As EDocPort.LayoutPage
        Dim actionPageNew As EDocPort.ActionPage
        Dim position As Integer
        layoutPageNew = port.GetLayoutPage(currentPrinter)
        layoutPageNew.ReadSettings()
        ' Entries read "name (WxH units)". For "A4 (210x297 mm)", position is 3 and the name taken
        ' is "A4", without the space. With no paper entry selected, position is -1 and the printer
        ' keeps its paper.
        position = comboBoxPapers.Text.LastIndexOf("(")

        If position > 0 Then layoutPageNew.paperSizeName = comboBoxPapers.Text.Substring(0, position - 1)

        If radioButtonPortrait.Checked Then
            layoutPageNew.paperOrientation = EDocPort.layoutOrientation.lPortrait
        End If

        If radioButtonLandscape.Checked Then
            layoutPageNew.paperOrientation = EDocPort.layoutOrientation.lLandscape
        End If

        If radioButtonRotated.Checked Then
            layoutPageNew.paperOrientation = EDocPort.layoutOrientation.lLandscapeRotate
        End If

        layoutPageNew.WriteSettings()

        actionPageNew = port.GetActionPage(currentPrinter)
        actionPageNew.ReadSettings()
        actionPageNew.fireEvents = True
        actionPageNew.actionEnabled = checkBoxLaunch.Checked
        actionPageNew.actionType = EDocPort.actionTypes.atLaunchDefault
        actionPageNew.WriteSettings()

        printDocument = New System.Drawing.Printing.PrintDocument
        
        printDocument.PrinterSettings.PrinterName = currentPrinter

       
        Me.printing = True
        printDocument.Print()

        ' Sleep plus DoEvents lets port events run on the form's thread; the loop ends only when
        ' port_OnEndDocPort sets printing to False.
        While printing
            System.Threading.Thread.Sleep(100)
            Application.DoEvents()
        End While

        ' Writing the earlier settings back returns the printer's layout and action to their state
        ' before this job.
        layoutPage.WriteSettings()
        actionPage.WriteSettings()
        printDocument.Dispose()
    End Sub

    Private WithEvents printDocument As System.Drawing.Printing.PrintDocument

    Private Sub printDocument_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles printDocument.PrintPage

        e.Graphics.DrawString("eDocPrintPro test printing", Font, Brushes.Black, New PointF(20, 20))
        ' The job is a single page, so the document ends here.
        e.HasMorePages = False

    End Sub

End Class
