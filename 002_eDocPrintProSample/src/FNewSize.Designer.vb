<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class FNewSize
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents BCan As System.Windows.Forms.Button
	Public WithEvents BOk As System.Windows.Forms.Button
	Public WithEvents CUnit As System.Windows.Forms.ComboBox
	Public WithEvents THeight As System.Windows.Forms.TextBox
	Public WithEvents TWidth As System.Windows.Forms.TextBox
	Public WithEvents TName As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FNewSize))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BCan = New System.Windows.Forms.Button
        Me.BOk = New System.Windows.Forms.Button
        Me.CUnit = New System.Windows.Forms.ComboBox
        Me.THeight = New System.Windows.Forms.TextBox
        Me.TWidth = New System.Windows.Forms.TextBox
        Me.TName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'FNewSize
        '
        Me.Text = "New Paper Size"
        Me.ClientSize = New System.Drawing.Size(286, 165)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "FNewSize"
        '
        'BCan
        '
        Me.BCan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BCan.Text = "Cancel"
        Me.BCan.Size = New System.Drawing.Size(65, 25)
        Me.BCan.Location = New System.Drawing.Point(200, 88)
        Me.BCan.TabIndex = 9
        Me.BCan.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BCan.BackColor = System.Drawing.SystemColors.Control
        Me.BCan.CausesValidation = True
        Me.BCan.Enabled = True
        Me.BCan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BCan.Cursor = System.Windows.Forms.Cursors.Default
        Me.BCan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BCan.TabStop = True
        Me.BCan.Name = "BCan"
        '
        'BOk
        '
        Me.BOk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BOk.Text = "Ok"
        Me.BOk.Size = New System.Drawing.Size(65, 25)
        Me.BOk.Location = New System.Drawing.Point(200, 48)
        Me.BOk.TabIndex = 8
        Me.BOk.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BOk.BackColor = System.Drawing.SystemColors.Control
        Me.BOk.CausesValidation = True
        Me.BOk.Enabled = True
        Me.BOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.BOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BOk.TabStop = True
        Me.BOk.Name = "BOk"
        '
        'CUnit
        '
        Me.CUnit.Size = New System.Drawing.Size(89, 21)
        Me.CUnit.Location = New System.Drawing.Point(76, 120)
        Me.CUnit.Items.AddRange(New Object(){"mm", "in"})
        Me.CUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CUnit.TabIndex = 7
        Me.CUnit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CUnit.BackColor = System.Drawing.SystemColors.Window
        Me.CUnit.CausesValidation = True
        Me.CUnit.Enabled = True
        Me.CUnit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CUnit.IntegralHeight = True
        Me.CUnit.Cursor = System.Windows.Forms.Cursors.Default
        Me.CUnit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CUnit.Sorted = False
        Me.CUnit.TabStop = True
        Me.CUnit.Visible = True
        Me.CUnit.Name = "CUnit"
        '
        'THeight
        '
        Me.THeight.AutoSize = False
        Me.THeight.Size = New System.Drawing.Size(85, 19)
        Me.THeight.Location = New System.Drawing.Point(76, 88)
        Me.THeight.TabIndex = 5
        Me.THeight.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THeight.AcceptsReturn = True
        Me.THeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.THeight.BackColor = System.Drawing.SystemColors.Window
        Me.THeight.CausesValidation = True
        Me.THeight.Enabled = True
        Me.THeight.ForeColor = System.Drawing.SystemColors.WindowText
        Me.THeight.HideSelection = True
        Me.THeight.ReadOnly = False
        Me.THeight.MaxLength = 0
        Me.THeight.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.THeight.MultiLine = False
        Me.THeight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.THeight.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.THeight.TabStop = True
        Me.THeight.Visible = True
        Me.THeight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.THeight.Name = "THeight"
        '
        'TWidth
        '
        Me.TWidth.AutoSize = False
        Me.TWidth.Size = New System.Drawing.Size(85, 19)
        Me.TWidth.Location = New System.Drawing.Point(76, 60)
        Me.TWidth.TabIndex = 3
        Me.TWidth.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TWidth.AcceptsReturn = True
        Me.TWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TWidth.BackColor = System.Drawing.SystemColors.Window
        Me.TWidth.CausesValidation = True
        Me.TWidth.Enabled = True
        Me.TWidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TWidth.HideSelection = True
        Me.TWidth.ReadOnly = False
        Me.TWidth.MaxLength = 0
        Me.TWidth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TWidth.MultiLine = False
        Me.TWidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TWidth.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TWidth.TabStop = True
        Me.TWidth.Visible = True
        Me.TWidth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TWidth.Name = "TWidth"
        '
        'TName
        '
        Me.TName.AutoSize = False
        Me.TName.Size = New System.Drawing.Size(85, 19)
        Me.TName.Location = New System.Drawing.Point(76, 24)
        Me.TName.TabIndex = 1
        Me.TName.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TName.AcceptsReturn = True
        Me.TName.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TName.BackColor = System.Drawing.SystemColors.Window
        Me.TName.CausesValidation = True
        Me.TName.Enabled = True
        Me.TName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TName.HideSelection = True
        Me.TName.ReadOnly = False
        Me.TName.MaxLength = 0
        Me.TName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TName.MultiLine = False
        Me.TName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TName.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TName.TabStop = True
        Me.TName.Visible = True
        Me.TName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TName.Name = "TName"
        '
        'Label4
        '
        Me.Label4.Text = "Unit:"
        Me.Label4.Size = New System.Drawing.Size(53, 17)
        Me.Label4.Location = New System.Drawing.Point(20, 120)
        Me.Label4.TabIndex = 6
        Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Enabled = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.UseMnemonic = True
        Me.Label4.Visible = True
        Me.Label4.AutoSize = False
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        Me.Label3.Text = "Height:"
        Me.Label3.Size = New System.Drawing.Size(53, 17)
        Me.Label3.Location = New System.Drawing.Point(20, 92)
        Me.Label3.TabIndex = 4
        Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Enabled = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.UseMnemonic = True
        Me.Label3.Visible = True
        Me.Label3.AutoSize = False
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        Me.Label2.Text = "Width:"
        Me.Label2.Size = New System.Drawing.Size(53, 17)
        Me.Label2.Location = New System.Drawing.Point(20, 64)
        Me.Label2.TabIndex = 2
        Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Enabled = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.UseMnemonic = True
        Me.Label2.Visible = True
        Me.Label2.AutoSize = False
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        Me.Label1.Text = "Name:"
        Me.Label1.Size = New System.Drawing.Size(53, 17)
        Me.Label1.Location = New System.Drawing.Point(20, 28)
        Me.Label1.TabIndex = 0
        Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Enabled = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.UseMnemonic = True
        Me.Label1.Visible = True
        Me.Label1.AutoSize = False
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Name = "Label1"
        '
        'FNewSize
        '
        Me.Controls.Add(BCan)
        Me.Controls.Add(BOk)
        Me.Controls.Add(CUnit)
        Me.Controls.Add(THeight)
        Me.Controls.Add(TWidth)
        Me.Controls.Add(TName)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.ResumeLayout(False)
        Me.PerformLayout
    End Sub
#End Region 
End Class
