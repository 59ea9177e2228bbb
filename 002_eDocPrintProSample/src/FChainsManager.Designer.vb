<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class FChainsManager
	Inherits System.Windows.Forms.Form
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
    Public WithEvents ListPlgs As System.Windows.Forms.CheckedListBox
    Public WithEvents ChDelDoc As System.Windows.Forms.CheckBox
    Public WithEvents BChAdd As System.Windows.Forms.Button
    Public WithEvents BChDesc As System.Windows.Forms.Button
    Public WithEvents BChRen As System.Windows.Forms.Button
    Public WithEvents CBChDel As System.Windows.Forms.Button
    Public WithEvents TChDesc As System.Windows.Forms.TextBox
    Public WithEvents TChName As System.Windows.Forms.TextBox
    Public WithEvents BChGet As System.Windows.Forms.Button
    Public WithEvents BChSet As System.Windows.Forms.Button
    Public WithEvents ListChains As System.Windows.Forms.ListBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ListPlgs = New System.Windows.Forms.CheckedListBox
        Me.ChDelDoc = New System.Windows.Forms.CheckBox
        Me.BChAdd = New System.Windows.Forms.Button
        Me.BChDesc = New System.Windows.Forms.Button
        Me.BChRen = New System.Windows.Forms.Button
        Me.CBChDel = New System.Windows.Forms.Button
        Me.TChDesc = New System.Windows.Forms.TextBox
        Me.TChName = New System.Windows.Forms.TextBox
        Me.BChGet = New System.Windows.Forms.Button
        Me.BChSet = New System.Windows.Forms.Button
        Me.ListChains = New System.Windows.Forms.ListBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ChAskChain = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'ListPlgs
        '
        Me.ListPlgs.BackColor = System.Drawing.SystemColors.Window
        Me.ListPlgs.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListPlgs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListPlgs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListPlgs.IntegralHeight = False
        Me.ListPlgs.Location = New System.Drawing.Point(72, 208)
        Me.ListPlgs.Name = "ListPlgs"
        Me.ListPlgs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListPlgs.Size = New System.Drawing.Size(145, 96)
        Me.ListPlgs.TabIndex = 14
        '
        'ChDelDoc
        '
        Me.ChDelDoc.BackColor = System.Drawing.SystemColors.Control
        Me.ChDelDoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChDelDoc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChDelDoc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChDelDoc.Location = New System.Drawing.Point(223, 264)
        Me.ChDelDoc.Name = "ChDelDoc"
        Me.ChDelDoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChDelDoc.Size = New System.Drawing.Size(221, 17)
        Me.ChDelDoc.TabIndex = 12
        Me.ChDelDoc.Text = "Delete document after processing"
        Me.ChDelDoc.UseVisualStyleBackColor = False
        '
        'BChAdd
        '
        Me.BChAdd.BackColor = System.Drawing.SystemColors.Control
        Me.BChAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.BChAdd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BChAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BChAdd.Location = New System.Drawing.Point(333, 164)
        Me.BChAdd.Name = "BChAdd"
        Me.BChAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BChAdd.Size = New System.Drawing.Size(108, 25)
        Me.BChAdd.TabIndex = 11
        Me.BChAdd.Text = "Add chain"
        Me.BChAdd.UseVisualStyleBackColor = False
        '
        'BChDesc
        '
        Me.BChDesc.BackColor = System.Drawing.SystemColors.Control
        Me.BChDesc.Cursor = System.Windows.Forms.Cursors.Default
        Me.BChDesc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BChDesc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BChDesc.Location = New System.Drawing.Point(184, 164)
        Me.BChDesc.Name = "BChDesc"
        Me.BChDesc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BChDesc.Size = New System.Drawing.Size(145, 25)
        Me.BChDesc.TabIndex = 10
        Me.BChDesc.Text = "Change Description"
        Me.BChDesc.UseVisualStyleBackColor = False
        '
        'BChRen
        '
        Me.BChRen.BackColor = System.Drawing.SystemColors.Control
        Me.BChRen.Cursor = System.Windows.Forms.Cursors.Default
        Me.BChRen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BChRen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BChRen.Location = New System.Drawing.Point(184, 136)
        Me.BChRen.Name = "BChRen"
        Me.BChRen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BChRen.Size = New System.Drawing.Size(145, 25)
        Me.BChRen.TabIndex = 9
        Me.BChRen.Text = "Rename chain"
        Me.BChRen.UseVisualStyleBackColor = False
        '
        'CBChDel
        '
        Me.CBChDel.BackColor = System.Drawing.SystemColors.Control
        Me.CBChDel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CBChDel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBChDel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CBChDel.Location = New System.Drawing.Point(333, 136)
        Me.CBChDel.Name = "CBChDel"
        Me.CBChDel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CBChDel.Size = New System.Drawing.Size(108, 25)
        Me.CBChDel.TabIndex = 8
        Me.CBChDel.Text = "Delete chain"
        Me.CBChDel.UseVisualStyleBackColor = False
        '
        'TChDesc
        '
        Me.TChDesc.AcceptsReturn = True
        Me.TChDesc.BackColor = System.Drawing.SystemColors.Window
        Me.TChDesc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TChDesc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TChDesc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TChDesc.Location = New System.Drawing.Point(312, 48)
        Me.TChDesc.MaxLength = 0
        Me.TChDesc.Multiline = True
        Me.TChDesc.Name = "TChDesc"
        Me.TChDesc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TChDesc.Size = New System.Drawing.Size(129, 71)
        Me.TChDesc.TabIndex = 7
        '
        'TChName
        '
        Me.TChName.AcceptsReturn = True
        Me.TChName.BackColor = System.Drawing.SystemColors.Window
        Me.TChName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TChName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TChName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TChName.Location = New System.Drawing.Point(312, 16)
        Me.TChName.MaxLength = 0
        Me.TChName.Name = "TChName"
        Me.TChName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TChName.Size = New System.Drawing.Size(129, 21)
        Me.TChName.TabIndex = 5
        '
        'BChGet
        '
        Me.BChGet.BackColor = System.Drawing.SystemColors.Control
        Me.BChGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.BChGet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BChGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BChGet.Location = New System.Drawing.Point(72, 136)
        Me.BChGet.Name = "BChGet"
        Me.BChGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BChGet.Size = New System.Drawing.Size(106, 25)
        Me.BChGet.TabIndex = 3
        Me.BChGet.Text = "Get Chains"
        Me.BChGet.UseVisualStyleBackColor = False
        '
        'BChSet
        '
        Me.BChSet.BackColor = System.Drawing.SystemColors.Control
        Me.BChSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.BChSet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BChSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BChSet.Location = New System.Drawing.Point(72, 164)
        Me.BChSet.Name = "BChSet"
        Me.BChSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BChSet.Size = New System.Drawing.Size(106, 25)
        Me.BChSet.TabIndex = 2
        Me.BChSet.Text = "Set Chains"
        Me.BChSet.UseVisualStyleBackColor = False
        '
        'ListChains
        '
        Me.ListChains.BackColor = System.Drawing.SystemColors.Window
        Me.ListChains.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListChains.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListChains.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListChains.IntegralHeight = False
        Me.ListChains.ItemHeight = 15
        Me.ListChains.Location = New System.Drawing.Point(72, 16)
        Me.ListChains.Name = "ListChains"
        Me.ListChains.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListChains.Size = New System.Drawing.Size(145, 103)
        Me.ListChains.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(49, 17)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Plugins:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(240, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(73, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Description:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(240, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Name:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(49, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Chains:"
        '
        'ChAskChain
        '
        Me.ChAskChain.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ChAskChain.BackColor = System.Drawing.SystemColors.Control
        Me.ChAskChain.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChAskChain.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChAskChain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChAskChain.Location = New System.Drawing.Point(223, 287)
        Me.ChAskChain.Name = "ChAskChain"
        Me.ChAskChain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChAskChain.Size = New System.Drawing.Size(235, 17)
        Me.ChAskChain.TabIndex = 15
        Me.ChAskChain.Text = "Asks the plugins chain during printing"
        Me.ChAskChain.UseVisualStyleBackColor = False
        '
        'FChainsManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(455, 316)
        Me.Controls.Add(Me.ChAskChain)
        Me.Controls.Add(Me.ListPlgs)
        Me.Controls.Add(Me.ChDelDoc)
        Me.Controls.Add(Me.BChAdd)
        Me.Controls.Add(Me.BChDesc)
        Me.Controls.Add(Me.BChRen)
        Me.Controls.Add(Me.CBChDel)
        Me.Controls.Add(Me.TChDesc)
        Me.Controls.Add(Me.TChName)
        Me.Controls.Add(Me.BChGet)
        Me.Controls.Add(Me.BChSet)
        Me.Controls.Add(Me.ListChains)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "FChainsManager"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents ChAskChain As System.Windows.Forms.CheckBox
#End Region
End Class
