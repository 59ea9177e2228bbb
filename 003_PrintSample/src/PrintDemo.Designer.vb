<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintDemo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.label3 = New System.Windows.Forms.Label
        Me.buttonPrint = New System.Windows.Forms.Button
        Me.checkBoxLaunch = New System.Windows.Forms.CheckBox
        Me.textBoxEnd = New System.Windows.Forms.TextBox
        Me.textBoxStart = New System.Windows.Forms.TextBox
        Me.radioButtonRotated = New System.Windows.Forms.RadioButton
        Me.radioButtonLandscape = New System.Windows.Forms.RadioButton
        Me.radioButtonPortrait = New System.Windows.Forms.RadioButton
        Me.label2 = New System.Windows.Forms.Label
        Me.comboBoxPapers = New System.Windows.Forms.ComboBox
        Me.comboBoxPrinters = New System.Windows.Forms.ComboBox
        Me.label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(11, 208)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(80, 13)
        Me.label3.TabIndex = 24
        Me.label3.Text = "Printing events:"
        '
        'buttonPrint
        '
        Me.buttonPrint.Enabled = False
        Me.buttonPrint.Location = New System.Drawing.Point(165, 319)
        Me.buttonPrint.Name = "buttonPrint"
        Me.buttonPrint.Size = New System.Drawing.Size(75, 23)
        Me.buttonPrint.TabIndex = 23
        Me.buttonPrint.Text = "Print"
        Me.buttonPrint.UseVisualStyleBackColor = True
        '
        'checkBoxLaunch
        '
        Me.checkBoxLaunch.AutoSize = True
        Me.checkBoxLaunch.Location = New System.Drawing.Point(14, 276)
        Me.checkBoxLaunch.Name = "checkBoxLaunch"
        Me.checkBoxLaunch.Size = New System.Drawing.Size(192, 17)
        Me.checkBoxLaunch.TabIndex = 22
        Me.checkBoxLaunch.Text = "Launch default viewer after printing"
        Me.checkBoxLaunch.UseVisualStyleBackColor = True
        '
        'textBoxEnd
        '
        Me.textBoxEnd.Location = New System.Drawing.Point(127, 231)
        Me.textBoxEnd.Name = "textBoxEnd"
        Me.textBoxEnd.ReadOnly = True
        Me.textBoxEnd.Size = New System.Drawing.Size(266, 20)
        Me.textBoxEnd.TabIndex = 21
        '
        'textBoxStart
        '
        Me.textBoxStart.Location = New System.Drawing.Point(127, 205)
        Me.textBoxStart.Name = "textBoxStart"
        Me.textBoxStart.ReadOnly = True
        Me.textBoxStart.Size = New System.Drawing.Size(266, 20)
        Me.textBoxStart.TabIndex = 20
        '
        'radioButtonRotated
        '
        Me.radioButtonRotated.AutoSize = True
        Me.radioButtonRotated.Location = New System.Drawing.Point(127, 160)
        Me.radioButtonRotated.Name = "radioButtonRotated"
        Me.radioButtonRotated.Size = New System.Drawing.Size(115, 17)
        Me.radioButtonRotated.TabIndex = 19
        Me.radioButtonRotated.TabStop = True
        Me.radioButtonRotated.Text = "Rotated landscape"
        Me.radioButtonRotated.UseVisualStyleBackColor = True
        '
        'radioButtonLandscape
        '
        Me.radioButtonLandscape.AutoSize = True
        Me.radioButtonLandscape.Location = New System.Drawing.Point(127, 137)
        Me.radioButtonLandscape.Name = "radioButtonLandscape"
        Me.radioButtonLandscape.Size = New System.Drawing.Size(78, 17)
        Me.radioButtonLandscape.TabIndex = 18
        Me.radioButtonLandscape.TabStop = True
        Me.radioButtonLandscape.Text = "Landscape"
        Me.radioButtonLandscape.UseVisualStyleBackColor = True
        '
        'radioButtonPortrait
        '
        Me.radioButtonPortrait.AutoSize = True
        Me.radioButtonPortrait.Location = New System.Drawing.Point(127, 114)
        Me.radioButtonPortrait.Name = "radioButtonPortrait"
        Me.radioButtonPortrait.Size = New System.Drawing.Size(58, 17)
        Me.radioButtonPortrait.TabIndex = 17
        Me.radioButtonPortrait.TabStop = True
        Me.radioButtonPortrait.Text = "Portrait"
        Me.radioButtonPortrait.UseVisualStyleBackColor = True
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(11, 75)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(70, 13)
        Me.label2.TabIndex = 16
        Me.label2.Text = "Paper format:"
        '
        'comboBoxPapers
        '
        Me.comboBoxPapers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxPapers.FormattingEnabled = True
        Me.comboBoxPapers.Location = New System.Drawing.Point(127, 72)
        Me.comboBoxPapers.Name = "comboBoxPapers"
        Me.comboBoxPapers.Size = New System.Drawing.Size(266, 21)
        Me.comboBoxPapers.TabIndex = 15
        '
        'comboBoxPrinters
        '
        Me.comboBoxPrinters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboBoxPrinters.FormattingEnabled = True
        Me.comboBoxPrinters.Location = New System.Drawing.Point(127, 17)
        Me.comboBoxPrinters.Name = "comboBoxPrinters"
        Me.comboBoxPrinters.Size = New System.Drawing.Size(266, 21)
        Me.comboBoxPrinters.TabIndex = 14
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(11, 20)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(110, 13)
        Me.label1.TabIndex = 13
        Me.label1.Text = "eDocPrintPro printers:"
        '
        'PrintDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 359)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.buttonPrint)
        Me.Controls.Add(Me.checkBoxLaunch)
        Me.Controls.Add(Me.textBoxEnd)
        Me.Controls.Add(Me.textBoxStart)
        Me.Controls.Add(Me.radioButtonRotated)
        Me.Controls.Add(Me.radioButtonLandscape)
        Me.Controls.Add(Me.radioButtonPortrait)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.comboBoxPapers)
        Me.Controls.Add(Me.comboBoxPrinters)
        Me.Controls.Add(Me.label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "PrintDemo"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Demo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents buttonPrint As System.Windows.Forms.Button
    Private WithEvents checkBoxLaunch As System.Windows.Forms.CheckBox
    Private WithEvents textBoxEnd As System.Windows.Forms.TextBox
    Private WithEvents textBoxStart As System.Windows.Forms.TextBox
    Private WithEvents radioButtonRotated As System.Windows.Forms.RadioButton
    Private WithEvents radioButtonLandscape As System.Windows.Forms.RadioButton
    Private WithEvents radioButtonPortrait As System.Windows.Forms.RadioButton
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents comboBoxPapers As System.Windows.Forms.ComboBox
    Private WithEvents comboBoxPrinters As System.Windows.Forms.ComboBox
    Private WithEvents label1 As System.Windows.Forms.Label
End Class
