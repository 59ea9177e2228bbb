Option Strict Off
Option Explicit On
Partial Friend Class eDocPrintProForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.BApply = New System.Windows.Forms.Button
		Me.BGet = New System.Windows.Forms.Button
		Me.BRead = New System.Windows.Forms.Button
		Me.BSave = New System.Windows.Forms.Button
		Me.TEvents = New System.Windows.Forms.TextBox
		Me.TbPgAddOns = New System.Windows.Forms.TabControl
		Me._TbPg_TabPage0 = New System.Windows.Forms.TabPage
		Me.TextBoxEsf = New System.Windows.Forms.TextBox
		Me.Label60 = New System.Windows.Forms.Label
		Me.TextBoxFolder = New System.Windows.Forms.TextBox
		Me.Label59 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.LSize = New System.Windows.Forms.Label
		Me.Label49 = New System.Windows.Forms.Label
		Me.Label50 = New System.Windows.Forms.Label
		Me.CPgSiz = New System.Windows.Forms.ComboBox
		Me.CPgShe = New System.Windows.Forms.ComboBox
		Me.CPgOri = New System.Windows.Forms.ComboBox
		Me.CPgOrd = New System.Windows.Forms.ComboBox
		Me.BSetLay = New System.Windows.Forms.Button
		Me.BGetLay = New System.Windows.Forms.Button
		Me.CPgRes = New System.Windows.Forms.ComboBox
		Me.BDelPs = New System.Windows.Forms.Button
		Me.BNewPs = New System.Windows.Forms.Button
		Me.CPgCol = New System.Windows.Forms.ComboBox
		Me.ApplicationSettings = New System.Windows.Forms.CheckBox
		Me._TbPg_TabPage1 = New System.Windows.Forms.TabPage
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label51 = New System.Windows.Forms.Label
		Me.Label52 = New System.Windows.Forms.Label
		Me.Label53 = New System.Windows.Forms.Label
		Me.Label54 = New System.Windows.Forms.Label
		Me.BSetDoc = New System.Windows.Forms.Button
		Me.BGetDoc = New System.Windows.Forms.Button
		Me.CPpMet = New System.Windows.Forms.ComboBox
		Me.CPpInt = New System.Windows.Forms.ComboBox
		Me.CPpFon = New System.Windows.Forms.ComboBox
		Me.CPpOut = New System.Windows.Forms.ComboBox
		Me.CPpDow = New System.Windows.Forms.ComboBox
		Me.TPpSca = New System.Windows.Forms.TextBox
		Me.CPpLan = New System.Windows.Forms.ComboBox
		Me.CPpMir = New System.Windows.Forms.CheckBox
		Me.CPpErr = New System.Windows.Forms.CheckBox
		Me._TbPg_TabPage2 = New System.Windows.Forms.TabPage
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.CDsTyp = New System.Windows.Forms.ComboBox
		Me.CDsAscii = New System.Windows.Forms.CheckBox
		Me.CDsMod = New System.Windows.Forms.ComboBox
		Me.TDsFol = New System.Windows.Forms.TextBox
		Me.TDsFil = New System.Windows.Forms.TextBox
		Me.TDsCnt = New System.Windows.Forms.TextBox
		Me.CDsExi = New System.Windows.Forms.ComboBox
		Me.BDsGet = New System.Windows.Forms.Button
		Me.BDsSet = New System.Windows.Forms.Button
		Me._TbPg_TabPage3 = New System.Windows.Forms.TabPage
		Me.TbFf = New System.Windows.Forms.TabControl
		Me._TbFf_TabPage0 = New System.Windows.Forms.TabPage
		Me.SSTab1 = New System.Windows.Forms.TabControl
		Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.CPdCom = New System.Windows.Forms.ComboBox
		Me.CPdRot = New System.Windows.Forms.ComboBox
		Me.CPdOvp = New System.Windows.Forms.ComboBox
		Me.CPdWeb = New System.Windows.Forms.CheckBox
		Me.CPdAsc = New System.Windows.Forms.CheckBox
		Me.CPdfA = New System.Windows.Forms.CheckBox
		Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
		Me.CPdCPg = New System.Windows.Forms.CheckBox
		Me.SSTab2 = New System.Windows.Forms.TabControl
		Me._SSTab2_TabPage0 = New System.Windows.Forms.TabPage
		Me.Label45 = New System.Windows.Forms.Label
		Me.CPdBCo = New System.Windows.Forms.CheckBox
		Me.CPdBCp = New System.Windows.Forms.ComboBox
		Me.CPdBRe = New System.Windows.Forms.CheckBox
		Me.CPdBRs = New System.Windows.Forms.ComboBox
		Me.TPdBRs = New System.Windows.Forms.TextBox
		Me._SSTab2_TabPage1 = New System.Windows.Forms.TabPage
		Me.Label46 = New System.Windows.Forms.Label
		Me.CPdGCo = New System.Windows.Forms.CheckBox
		Me.CPdGCp = New System.Windows.Forms.ComboBox
		Me.CPdGRe = New System.Windows.Forms.CheckBox
		Me.CPdGRs = New System.Windows.Forms.ComboBox
		Me.TPdGRs = New System.Windows.Forms.TextBox
		Me._SSTab2_TabPage2 = New System.Windows.Forms.TabPage
		Me.Label47 = New System.Windows.Forms.Label
		Me.CPdCCo = New System.Windows.Forms.CheckBox
		Me.CPdCCp = New System.Windows.Forms.ComboBox
		Me.CPdCRe = New System.Windows.Forms.CheckBox
		Me.CPdCRs = New System.Windows.Forms.ComboBox
		Me.TPdCRs = New System.Windows.Forms.TextBox
		Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage
		Me.CPdSub = New System.Windows.Forms.CheckBox
		Me.CPdEmb = New System.Windows.Forms.CheckBox
		Me._SSTab1_TabPage3 = New System.Windows.Forms.TabPage
		Me.CPdHal = New System.Windows.Forms.CheckBox
		Me.CPdTra = New System.Windows.Forms.CheckBox
		Me.CPdOve = New System.Windows.Forms.CheckBox
		Me.CPdC2r = New System.Windows.Forms.CheckBox
		Me.CPdCsp = New System.Windows.Forms.ComboBox
		Me.Label48 = New System.Windows.Forms.Label
		Me.BPdGet = New System.Windows.Forms.Button
		Me.BPdSet = New System.Windows.Forms.Button
		Me._TbFf_TabPage1 = New System.Windows.Forms.TabPage
		Me.CTiffSp = New System.Windows.Forms.CheckBox
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.TTiBRe = New System.Windows.Forms.TextBox
		Me.CTiTyp = New System.Windows.Forms.ComboBox
		Me.BTiSet = New System.Windows.Forms.Button
		Me.BTiGet = New System.Windows.Forms.Button
		Me.CTiBCo = New System.Windows.Forms.ComboBox
		Me.CTiCCo = New System.Windows.Forms.ComboBox
		Me.TTiGQu = New System.Windows.Forms.TextBox
		Me.TTiCQu = New System.Windows.Forms.TextBox
		Me.CTiSub = New System.Windows.Forms.ComboBox
		Me.TTiCRe = New System.Windows.Forms.TextBox
		Me._TbFf_TabPage2 = New System.Windows.Forms.TabPage
		Me.TJpRes = New System.Windows.Forms.TextBox
		Me.TJpQua = New System.Windows.Forms.TextBox
		Me.CJpTyp = New System.Windows.Forms.ComboBox
		Me.BJpSet = New System.Windows.Forms.Button
		Me.BJpGet = New System.Windows.Forms.Button
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me._TbFf_TabPage3 = New System.Windows.Forms.TabPage
		Me.BBmGet = New System.Windows.Forms.Button
		Me.BBmSet = New System.Windows.Forms.Button
		Me.TBmCrs = New System.Windows.Forms.TextBox
		Me.TBmBrs = New System.Windows.Forms.TextBox
		Me.CBmTyp = New System.Windows.Forms.ComboBox
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me._TbFf_TabPage4 = New System.Windows.Forms.TabPage
		Me.CPcTyp = New System.Windows.Forms.ComboBox
		Me.TPcBrs = New System.Windows.Forms.TextBox
		Me.TPcCrs = New System.Windows.Forms.TextBox
		Me.BPcSet = New System.Windows.Forms.Button
		Me.BPcGet = New System.Windows.Forms.Button
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me._TbFf_TabPage5 = New System.Windows.Forms.TabPage
		Me.CPnTyp = New System.Windows.Forms.ComboBox
		Me.TPnBrs = New System.Windows.Forms.TextBox
		Me.TPnCrs = New System.Windows.Forms.TextBox
		Me.BPnSet = New System.Windows.Forms.Button
		Me.BPnGet = New System.Windows.Forms.Button
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me._TbFf_TabPage6 = New System.Windows.Forms.TabPage
		Me.CPlFmt = New System.Windows.Forms.ComboBox
		Me.CPlGet = New System.Windows.Forms.Button
		Me.CPlSet = New System.Windows.Forms.Button
		Me.Label27 = New System.Windows.Forms.Label
		Me._TbFf_TabPage7 = New System.Windows.Forms.TabPage
		Me.CPsSet = New System.Windows.Forms.Button
		Me.CPsGet = New System.Windows.Forms.Button
		Me.CPsLev = New System.Windows.Forms.ComboBox
		Me.Label28 = New System.Windows.Forms.Label
		Me._TbFf_TabPage8 = New System.Windows.Forms.TabPage
		Me.CepLev = New System.Windows.Forms.ComboBox
		Me.CEpGet = New System.Windows.Forms.Button
		Me.CEpSet = New System.Windows.Forms.Button
		Me.Label29 = New System.Windows.Forms.Label
		Me._TbPg_TabPage4 = New System.Windows.Forms.TabPage
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.CAcEna = New System.Windows.Forms.CheckBox
		Me.CAcTyp = New System.Windows.Forms.ComboBox
		Me.TAcPro = New System.Windows.Forms.TextBox
		Me.TAcCmd = New System.Windows.Forms.TextBox
		Me.CAcEve = New System.Windows.Forms.CheckBox
		Me.BAcSet = New System.Windows.Forms.Button
		Me.BAcGet = New System.Windows.Forms.Button
		Me._TbPg_TabPage5 = New System.Windows.Forms.TabPage
		Me.Label55 = New System.Windows.Forms.Label
		Me.BPlGet = New System.Windows.Forms.Button
		Me.BPlSet = New System.Windows.Forms.Button
		Me.ComboChains = New System.Windows.Forms.ComboBox
		Me.BChainsMgr = New System.Windows.Forms.Button
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.ListBoxExtensions = New System.Windows.Forms.ListBox
		Me.Label63 = New System.Windows.Forms.Label
		Me.TextBoxOutput = New System.Windows.Forms.TextBox
		Me.TextBoxInput = New System.Windows.Forms.TextBox
		Me.Label62 = New System.Windows.Forms.Label
		Me.Label61 = New System.Windows.Forms.Label
		Me.ButtonAOChange = New System.Windows.Forms.Button
		Me.TextBoxAOValue = New System.Windows.Forms.TextBox
		Me.Label58 = New System.Windows.Forms.Label
		Me.ListBoxAOProps = New System.Windows.Forms.ListBox
		Me.Label57 = New System.Windows.Forms.Label
		Me.ButtonAddOns = New System.Windows.Forms.Button
		Me.ListBoxAddOns = New System.Windows.Forms.ListBox
		Me.Label56 = New System.Windows.Forms.Label
		Me.CDlgOpen = New System.Windows.Forms.OpenFileDialog
		Me.CDlgSave = New System.Windows.Forms.SaveFileDialog
		Me.LPrinters = New System.Windows.Forms.ListBox
		Me.Label30 = New System.Windows.Forms.Label
		Me.Line1 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.TbPgAddOns.SuspendLayout()
		Me._TbPg_TabPage0.SuspendLayout()
		Me._TbPg_TabPage1.SuspendLayout()
		Me._TbPg_TabPage2.SuspendLayout()
		Me._TbPg_TabPage3.SuspendLayout()
		Me.TbFf.SuspendLayout()
		Me._TbFf_TabPage0.SuspendLayout()
		Me.SSTab1.SuspendLayout()
		Me._SSTab1_TabPage0.SuspendLayout()
		Me._SSTab1_TabPage1.SuspendLayout()
		Me.SSTab2.SuspendLayout()
		Me._SSTab2_TabPage0.SuspendLayout()
		Me._SSTab2_TabPage1.SuspendLayout()
		Me._SSTab2_TabPage2.SuspendLayout()
		Me._SSTab1_TabPage2.SuspendLayout()
		Me._SSTab1_TabPage3.SuspendLayout()
		Me._TbFf_TabPage1.SuspendLayout()
		Me._TbFf_TabPage2.SuspendLayout()
		Me._TbFf_TabPage3.SuspendLayout()
		Me._TbFf_TabPage4.SuspendLayout()
		Me._TbFf_TabPage5.SuspendLayout()
		Me._TbFf_TabPage6.SuspendLayout()
		Me._TbFf_TabPage7.SuspendLayout()
		Me._TbFf_TabPage8.SuspendLayout()
		Me._TbPg_TabPage4.SuspendLayout()
		Me._TbPg_TabPage5.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.SuspendLayout()
		'
		'BApply
		'
		Me.BApply.BackColor = System.Drawing.SystemColors.Control
		Me.BApply.Cursor = System.Windows.Forms.Cursors.Default
		Me.BApply.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BApply.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BApply.Location = New System.Drawing.Point(32, 128)
		Me.BApply.Name = "BApply"
		Me.BApply.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BApply.Size = New System.Drawing.Size(137, 25)
		Me.BApply.TabIndex = 173
		Me.BApply.Text = "Xml string to printer"
		Me.BApply.UseVisualStyleBackColor = False
		'
		'BGet
		'
		Me.BGet.BackColor = System.Drawing.SystemColors.Control
		Me.BGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BGet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BGet.Location = New System.Drawing.Point(32, 96)
		Me.BGet.Name = "BGet"
		Me.BGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BGet.Size = New System.Drawing.Size(137, 25)
		Me.BGet.TabIndex = 172
		Me.BGet.Text = "Xml string from printer"
		Me.BGet.UseVisualStyleBackColor = False
		'
		'BRead
		'
		Me.BRead.BackColor = System.Drawing.SystemColors.Control
		Me.BRead.Cursor = System.Windows.Forms.Cursors.Default
		Me.BRead.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BRead.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BRead.Location = New System.Drawing.Point(32, 160)
		Me.BRead.Name = "BRead"
		Me.BRead.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BRead.Size = New System.Drawing.Size(137, 25)
		Me.BRead.TabIndex = 171
		Me.BRead.Text = "Read Xml string from file"
		Me.BRead.UseVisualStyleBackColor = False
		'
		'BSave
		'
		Me.BSave.BackColor = System.Drawing.SystemColors.Control
		Me.BSave.Cursor = System.Windows.Forms.Cursors.Default
		Me.BSave.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BSave.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BSave.Location = New System.Drawing.Point(32, 192)
		Me.BSave.Name = "BSave"
		Me.BSave.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BSave.Size = New System.Drawing.Size(137, 25)
		Me.BSave.TabIndex = 170
		Me.BSave.Text = "Write Xml string to file"
		Me.BSave.UseVisualStyleBackColor = False
		'
		'TEvents
		'
		Me.TEvents.AcceptsReturn = True
		Me.TEvents.BackColor = System.Drawing.SystemColors.Window
		Me.TEvents.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TEvents.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TEvents.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TEvents.Location = New System.Drawing.Point(204, 32)
		Me.TEvents.MaxLength = 0
		Me.TEvents.Multiline = True
		Me.TEvents.Name = "TEvents"
		Me.TEvents.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TEvents.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.TEvents.Size = New System.Drawing.Size(277, 183)
		Me.TEvents.TabIndex = 82
		Me.TEvents.WordWrap = False
		'
		'TbPgAddOns
		'
		Me.TbPgAddOns.Controls.Add(Me._TbPg_TabPage0)
		Me.TbPgAddOns.Controls.Add(Me._TbPg_TabPage1)
		Me.TbPgAddOns.Controls.Add(Me._TbPg_TabPage2)
		Me.TbPgAddOns.Controls.Add(Me._TbPg_TabPage3)
		Me.TbPgAddOns.Controls.Add(Me._TbPg_TabPage4)
		Me.TbPgAddOns.Controls.Add(Me._TbPg_TabPage5)
		Me.TbPgAddOns.Controls.Add(Me.TabPage1)
		Me.TbPgAddOns.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TbPgAddOns.ItemSize = New System.Drawing.Size(42, 18)
		Me.TbPgAddOns.Location = New System.Drawing.Point(8, 248)
		Me.TbPgAddOns.Name = "TbPgAddOns"
		Me.TbPgAddOns.SelectedIndex = 5
		Me.TbPgAddOns.Size = New System.Drawing.Size(481, 293)
		Me.TbPgAddOns.TabIndex = 0
		'
		'_TbPg_TabPage0
		'
		Me._TbPg_TabPage0.Controls.Add(Me.TextBoxEsf)
		Me._TbPg_TabPage0.Controls.Add(Me.Label60)
		Me._TbPg_TabPage0.Controls.Add(Me.TextBoxFolder)
		Me._TbPg_TabPage0.Controls.Add(Me.Label59)
		Me._TbPg_TabPage0.Controls.Add(Me.Label5)
		Me._TbPg_TabPage0.Controls.Add(Me.Label4)
		Me._TbPg_TabPage0.Controls.Add(Me.Label3)
		Me._TbPg_TabPage0.Controls.Add(Me.Label2)
		Me._TbPg_TabPage0.Controls.Add(Me.LSize)
		Me._TbPg_TabPage0.Controls.Add(Me.Label49)
		Me._TbPg_TabPage0.Controls.Add(Me.Label50)
		Me._TbPg_TabPage0.Controls.Add(Me.CPgSiz)
		Me._TbPg_TabPage0.Controls.Add(Me.CPgShe)
		Me._TbPg_TabPage0.Controls.Add(Me.CPgOri)
		Me._TbPg_TabPage0.Controls.Add(Me.CPgOrd)
		Me._TbPg_TabPage0.Controls.Add(Me.BSetLay)
		Me._TbPg_TabPage0.Controls.Add(Me.BGetLay)
		Me._TbPg_TabPage0.Controls.Add(Me.CPgRes)
		Me._TbPg_TabPage0.Controls.Add(Me.BDelPs)
		Me._TbPg_TabPage0.Controls.Add(Me.BNewPs)
		Me._TbPg_TabPage0.Controls.Add(Me.CPgCol)
		Me._TbPg_TabPage0.Controls.Add(Me.ApplicationSettings)
		Me._TbPg_TabPage0.Location = New System.Drawing.Point(4, 22)
		Me._TbPg_TabPage0.Name = "_TbPg_TabPage0"
		Me._TbPg_TabPage0.Size = New System.Drawing.Size(473, 267)
		Me._TbPg_TabPage0.TabIndex = 0
		Me._TbPg_TabPage0.Text = "Layout"
		'
		'TextBoxEsf
		'
		Me.TextBoxEsf.Location = New System.Drawing.Point(128, 192)
		Me.TextBoxEsf.Name = "TextBoxEsf"
		Me.TextBoxEsf.Size = New System.Drawing.Size(109, 20)
		Me.TextBoxEsf.TabIndex = 172
		'
		'Label60
		'
		Me.Label60.BackColor = System.Drawing.SystemColors.Control
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label60.Location = New System.Drawing.Point(24, 196)
		Me.Label60.Name = "Label60"
		Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label60.Size = New System.Drawing.Size(81, 17)
		Me.Label60.TabIndex = 171
		Me.Label60.Text = "Current efs:"
		'
		'TextBoxFolder
		'
		Me.TextBoxFolder.Location = New System.Drawing.Point(128, 165)
		Me.TextBoxFolder.Name = "TextBoxFolder"
		Me.TextBoxFolder.Size = New System.Drawing.Size(249, 20)
		Me.TextBoxFolder.TabIndex = 170
		'
		'Label59
		'
		Me.Label59.BackColor = System.Drawing.SystemColors.Control
		Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label59.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label59.Location = New System.Drawing.Point(24, 169)
		Me.Label59.Name = "Label59"
		Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label59.Size = New System.Drawing.Size(81, 17)
		Me.Label59.TabIndex = 169
		Me.Label59.Text = "Efs folder:"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(24, 94)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(97, 17)
		Me.Label5.TabIndex = 9
		Me.Label5.Text = "Paper Size:"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(24, 70)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(97, 17)
		Me.Label4.TabIndex = 10
		Me.Label4.Text = "Pages per Sheet:"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(24, 46)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(97, 17)
		Me.Label3.TabIndex = 11
		Me.Label3.Text = "Page Orientation:"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(24, 22)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(101, 17)
		Me.Label2.TabIndex = 12
		Me.Label2.Text = "Page Order:"
		'
		'LSize
		'
		Me.LSize.BackColor = System.Drawing.SystemColors.Control
		Me.LSize.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LSize.Cursor = System.Windows.Forms.Cursors.Default
		Me.LSize.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LSize.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LSize.Location = New System.Drawing.Point(244, 90)
		Me.LSize.Name = "LSize"
		Me.LSize.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LSize.Size = New System.Drawing.Size(221, 20)
		Me.LSize.TabIndex = 150
		'
		'Label49
		'
		Me.Label49.BackColor = System.Drawing.SystemColors.Control
		Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label49.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label49.Location = New System.Drawing.Point(24, 118)
		Me.Label49.Name = "Label49"
		Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label49.Size = New System.Drawing.Size(81, 17)
		Me.Label49.TabIndex = 151
		Me.Label49.Text = "Resolution"
		'
		'Label50
		'
		Me.Label50.BackColor = System.Drawing.SystemColors.Control
		Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label50.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label50.Location = New System.Drawing.Point(24, 142)
		Me.Label50.Name = "Label50"
		Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label50.Size = New System.Drawing.Size(53, 17)
		Me.Label50.TabIndex = 155
		Me.Label50.Text = "Color"
		'
		'CPgSiz
		'
		Me.CPgSiz.BackColor = System.Drawing.SystemColors.Window
		Me.CPgSiz.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPgSiz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPgSiz.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPgSiz.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPgSiz.Location = New System.Drawing.Point(128, 90)
		Me.CPgSiz.Name = "CPgSiz"
		Me.CPgSiz.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPgSiz.Size = New System.Drawing.Size(109, 22)
		Me.CPgSiz.TabIndex = 3
		'
		'CPgShe
		'
		Me.CPgShe.BackColor = System.Drawing.SystemColors.Window
		Me.CPgShe.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPgShe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPgShe.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPgShe.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPgShe.Items.AddRange(New Object() {"1 page", "2 pages", "4 pages", "6 pages", "9 pages", "16 pages"})
		Me.CPgShe.Location = New System.Drawing.Point(128, 66)
		Me.CPgShe.Name = "CPgShe"
		Me.CPgShe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPgShe.Size = New System.Drawing.Size(109, 22)
		Me.CPgShe.TabIndex = 4
		'
		'CPgOri
		'
		Me.CPgOri.BackColor = System.Drawing.SystemColors.Window
		Me.CPgOri.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPgOri.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPgOri.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPgOri.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPgOri.Items.AddRange(New Object() {"Portrait", "Landscape", "Rotated Lanscape"})
		Me.CPgOri.Location = New System.Drawing.Point(128, 42)
		Me.CPgOri.Name = "CPgOri"
		Me.CPgOri.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPgOri.Size = New System.Drawing.Size(109, 22)
		Me.CPgOri.TabIndex = 5
		'
		'CPgOrd
		'
		Me.CPgOrd.BackColor = System.Drawing.SystemColors.Window
		Me.CPgOrd.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPgOrd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPgOrd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPgOrd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPgOrd.Items.AddRange(New Object() {"Front to back", "Back to front"})
		Me.CPgOrd.Location = New System.Drawing.Point(128, 18)
		Me.CPgOrd.Name = "CPgOrd"
		Me.CPgOrd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPgOrd.Size = New System.Drawing.Size(109, 22)
		Me.CPgOrd.TabIndex = 6
		'
		'BSetLay
		'
		Me.BSetLay.BackColor = System.Drawing.SystemColors.Control
		Me.BSetLay.Cursor = System.Windows.Forms.Cursors.Default
		Me.BSetLay.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BSetLay.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BSetLay.Location = New System.Drawing.Point(384, 232)
		Me.BSetLay.Name = "BSetLay"
		Me.BSetLay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BSetLay.Size = New System.Drawing.Size(81, 25)
		Me.BSetLay.TabIndex = 7
		Me.BSetLay.Text = "Set Layout"
		Me.BSetLay.UseVisualStyleBackColor = False
		'
		'BGetLay
		'
		Me.BGetLay.BackColor = System.Drawing.SystemColors.Control
		Me.BGetLay.Cursor = System.Windows.Forms.Cursors.Default
		Me.BGetLay.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BGetLay.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BGetLay.Location = New System.Drawing.Point(296, 232)
		Me.BGetLay.Name = "BGetLay"
		Me.BGetLay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BGetLay.Size = New System.Drawing.Size(81, 25)
		Me.BGetLay.TabIndex = 8
		Me.BGetLay.Text = "Get Layout"
		Me.BGetLay.UseVisualStyleBackColor = False
		'
		'CPgRes
		'
		Me.CPgRes.BackColor = System.Drawing.SystemColors.Window
		Me.CPgRes.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPgRes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPgRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPgRes.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPgRes.Items.AddRange(New Object() {"72", "96", "144", "150", "300", "600", "720", "1200", "2400", "3600", "4000"})
		Me.CPgRes.Location = New System.Drawing.Point(128, 114)
		Me.CPgRes.Name = "CPgRes"
		Me.CPgRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPgRes.Size = New System.Drawing.Size(109, 22)
		Me.CPgRes.TabIndex = 152
		'
		'BDelPs
		'
		Me.BDelPs.BackColor = System.Drawing.SystemColors.Control
		Me.BDelPs.Cursor = System.Windows.Forms.Cursors.Default
		Me.BDelPs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BDelPs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BDelPs.Location = New System.Drawing.Point(384, 115)
		Me.BDelPs.Name = "BDelPs"
		Me.BDelPs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BDelPs.Size = New System.Drawing.Size(81, 25)
		Me.BDelPs.TabIndex = 153
		Me.BDelPs.Text = "Delete"
		Me.BDelPs.UseVisualStyleBackColor = False
		'
		'BNewPs
		'
		Me.BNewPs.BackColor = System.Drawing.SystemColors.Control
		Me.BNewPs.Cursor = System.Windows.Forms.Cursors.Default
		Me.BNewPs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BNewPs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BNewPs.Location = New System.Drawing.Point(297, 115)
		Me.BNewPs.Name = "BNewPs"
		Me.BNewPs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BNewPs.Size = New System.Drawing.Size(81, 25)
		Me.BNewPs.TabIndex = 154
		Me.BNewPs.Text = "New"
		Me.BNewPs.UseVisualStyleBackColor = False
		'
		'CPgCol
		'
		Me.CPgCol.BackColor = System.Drawing.SystemColors.Window
		Me.CPgCol.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPgCol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPgCol.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPgCol.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPgCol.Items.AddRange(New Object() {"B & W", "Color"})
		Me.CPgCol.Location = New System.Drawing.Point(128, 138)
		Me.CPgCol.Name = "CPgCol"
		Me.CPgCol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPgCol.Size = New System.Drawing.Size(109, 22)
		Me.CPgCol.TabIndex = 156
		'
		'ApplicationSettings
		'
		Me.ApplicationSettings.BackColor = System.Drawing.SystemColors.Control
		Me.ApplicationSettings.Cursor = System.Windows.Forms.Cursors.Default
		Me.ApplicationSettings.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ApplicationSettings.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ApplicationSettings.Location = New System.Drawing.Point(23, 232)
		Me.ApplicationSettings.Name = "ApplicationSettings"
		Me.ApplicationSettings.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ApplicationSettings.Size = New System.Drawing.Size(209, 16)
		Me.ApplicationSettings.TabIndex = 168
		Me.ApplicationSettings.Text = "Use Application Paper Settings"
		Me.ApplicationSettings.UseVisualStyleBackColor = False
		'
		'_TbPg_TabPage1
		'
		Me._TbPg_TabPage1.Controls.Add(Me.Label8)
		Me._TbPg_TabPage1.Controls.Add(Me.Label7)
		Me._TbPg_TabPage1.Controls.Add(Me.Label6)
		Me._TbPg_TabPage1.Controls.Add(Me.Label51)
		Me._TbPg_TabPage1.Controls.Add(Me.Label52)
		Me._TbPg_TabPage1.Controls.Add(Me.Label53)
		Me._TbPg_TabPage1.Controls.Add(Me.Label54)
		Me._TbPg_TabPage1.Controls.Add(Me.BSetDoc)
		Me._TbPg_TabPage1.Controls.Add(Me.BGetDoc)
		Me._TbPg_TabPage1.Controls.Add(Me.CPpMet)
		Me._TbPg_TabPage1.Controls.Add(Me.CPpInt)
		Me._TbPg_TabPage1.Controls.Add(Me.CPpFon)
		Me._TbPg_TabPage1.Controls.Add(Me.CPpOut)
		Me._TbPg_TabPage1.Controls.Add(Me.CPpDow)
		Me._TbPg_TabPage1.Controls.Add(Me.TPpSca)
		Me._TbPg_TabPage1.Controls.Add(Me.CPpLan)
		Me._TbPg_TabPage1.Controls.Add(Me.CPpMir)
		Me._TbPg_TabPage1.Controls.Add(Me.CPpErr)
		Me._TbPg_TabPage1.Location = New System.Drawing.Point(4, 22)
		Me._TbPg_TabPage1.Name = "_TbPg_TabPage1"
		Me._TbPg_TabPage1.Size = New System.Drawing.Size(473, 267)
		Me._TbPg_TabPage1.TabIndex = 1
		Me._TbPg_TabPage1.Text = "Document"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(24, 83)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(93, 17)
		Me.Label8.TabIndex = 16
		Me.Label8.Text = "ICM TT font:"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(24, 55)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(93, 17)
		Me.Label7.TabIndex = 17
		Me.Label7.Text = "ICM intent:"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(24, 27)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(93, 17)
		Me.Label6.TabIndex = 18
		Me.Label6.Text = "ICM method:"
		'
		'Label51
		'
		Me.Label51.BackColor = System.Drawing.SystemColors.Control
		Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label51.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label51.Location = New System.Drawing.Point(24, 111)
		Me.Label51.Name = "Label51"
		Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label51.Size = New System.Drawing.Size(89, 17)
		Me.Label51.TabIndex = 158
		Me.Label51.Text = "Output option:"
		'
		'Label52
		'
		Me.Label52.BackColor = System.Drawing.SystemColors.Control
		Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label52.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label52.Location = New System.Drawing.Point(24, 139)
		Me.Label52.Name = "Label52"
		Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label52.Size = New System.Drawing.Size(110, 17)
		Me.Label52.TabIndex = 160
		Me.Label52.Text = "TT font download:"
		'
		'Label53
		'
		Me.Label53.BackColor = System.Drawing.SystemColors.Control
		Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label53.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label53.Location = New System.Drawing.Point(24, 195)
		Me.Label53.Name = "Label53"
		Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label53.Size = New System.Drawing.Size(73, 17)
		Me.Label53.TabIndex = 162
		Me.Label53.Text = "Scaling:"
		'
		'Label54
		'
		Me.Label54.BackColor = System.Drawing.SystemColors.Control
		Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label54.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label54.Location = New System.Drawing.Point(24, 167)
		Me.Label54.Name = "Label54"
		Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label54.Size = New System.Drawing.Size(85, 17)
		Me.Label54.TabIndex = 164
		Me.Label54.Text = "Language level:"
		'
		'BSetDoc
		'
		Me.BSetDoc.BackColor = System.Drawing.SystemColors.Control
		Me.BSetDoc.Cursor = System.Windows.Forms.Cursors.Default
		Me.BSetDoc.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BSetDoc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BSetDoc.Location = New System.Drawing.Point(384, 232)
		Me.BSetDoc.Name = "BSetDoc"
		Me.BSetDoc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BSetDoc.Size = New System.Drawing.Size(81, 25)
		Me.BSetDoc.TabIndex = 13
		Me.BSetDoc.Text = "Set Doc"
		Me.BSetDoc.UseVisualStyleBackColor = False
		'
		'BGetDoc
		'
		Me.BGetDoc.BackColor = System.Drawing.SystemColors.Control
		Me.BGetDoc.Cursor = System.Windows.Forms.Cursors.Default
		Me.BGetDoc.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BGetDoc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BGetDoc.Location = New System.Drawing.Point(296, 232)
		Me.BGetDoc.Name = "BGetDoc"
		Me.BGetDoc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BGetDoc.Size = New System.Drawing.Size(81, 25)
		Me.BGetDoc.TabIndex = 14
		Me.BGetDoc.Text = "Get Doc"
		Me.BGetDoc.UseVisualStyleBackColor = False
		'
		'CPpMet
		'
		Me.CPpMet.BackColor = System.Drawing.SystemColors.Window
		Me.CPpMet.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPpMet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPpMet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPpMet.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPpMet.Items.AddRange(New Object() {"Disabled", "Handled by host", "Handled by printer", "Handled by printer with calibration"})
		Me.CPpMet.Location = New System.Drawing.Point(140, 23)
		Me.CPpMet.Name = "CPpMet"
		Me.CPpMet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPpMet.Size = New System.Drawing.Size(173, 22)
		Me.CPpMet.TabIndex = 15
		'
		'CPpInt
		'
		Me.CPpInt.BackColor = System.Drawing.SystemColors.Window
		Me.CPpInt.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPpInt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPpInt.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPpInt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPpInt.Items.AddRange(New Object() {"Graphics", "Pictures", "Proof", "Match"})
		Me.CPpInt.Location = New System.Drawing.Point(140, 51)
		Me.CPpInt.Name = "CPpInt"
		Me.CPpInt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPpInt.Size = New System.Drawing.Size(173, 22)
		Me.CPpInt.TabIndex = 19
		'
		'CPpFon
		'
		Me.CPpFon.BackColor = System.Drawing.SystemColors.Window
		Me.CPpFon.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPpFon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPpFon.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPpFon.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPpFon.Items.AddRange(New Object() {"Device fonts", "Soft fonts"})
		Me.CPpFon.Location = New System.Drawing.Point(140, 79)
		Me.CPpFon.Name = "CPpFon"
		Me.CPpFon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPpFon.Size = New System.Drawing.Size(173, 22)
		Me.CPpFon.TabIndex = 157
		'
		'CPpOut
		'
		Me.CPpOut.BackColor = System.Drawing.SystemColors.Window
		Me.CPpOut.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPpOut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPpOut.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPpOut.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPpOut.Items.AddRange(New Object() {"Speed", "Portability", "EPS", "Archive"})
		Me.CPpOut.Location = New System.Drawing.Point(140, 107)
		Me.CPpOut.Name = "CPpOut"
		Me.CPpOut.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPpOut.Size = New System.Drawing.Size(173, 22)
		Me.CPpOut.TabIndex = 159
		'
		'CPpDow
		'
		Me.CPpDow.BackColor = System.Drawing.SystemColors.Window
		Me.CPpDow.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPpDow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPpDow.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPpDow.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPpDow.Items.AddRange(New Object() {"Automatic", "Outline", "Bitmap", "Native"})
		Me.CPpDow.Location = New System.Drawing.Point(140, 135)
		Me.CPpDow.Name = "CPpDow"
		Me.CPpDow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPpDow.Size = New System.Drawing.Size(173, 22)
		Me.CPpDow.TabIndex = 161
		'
		'TPpSca
		'
		Me.TPpSca.AcceptsReturn = True
		Me.TPpSca.BackColor = System.Drawing.SystemColors.Window
		Me.TPpSca.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPpSca.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TPpSca.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPpSca.Location = New System.Drawing.Point(140, 191)
		Me.TPpSca.MaxLength = 0
		Me.TPpSca.Name = "TPpSca"
		Me.TPpSca.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPpSca.Size = New System.Drawing.Size(109, 20)
		Me.TPpSca.TabIndex = 163
		'
		'CPpLan
		'
		Me.CPpLan.BackColor = System.Drawing.SystemColors.Window
		Me.CPpLan.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPpLan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPpLan.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPpLan.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPpLan.Items.AddRange(New Object() {"1", "2", "3"})
		Me.CPpLan.Location = New System.Drawing.Point(140, 163)
		Me.CPpLan.Name = "CPpLan"
		Me.CPpLan.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPpLan.Size = New System.Drawing.Size(173, 22)
		Me.CPpLan.TabIndex = 165
		'
		'CPpMir
		'
		Me.CPpMir.BackColor = System.Drawing.SystemColors.Control
		Me.CPpMir.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPpMir.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPpMir.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPpMir.Location = New System.Drawing.Point(24, 223)
		Me.CPpMir.Name = "CPpMir"
		Me.CPpMir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPpMir.Size = New System.Drawing.Size(101, 17)
		Me.CPpMir.TabIndex = 166
		Me.CPpMir.Text = "Mirrored output"
		Me.CPpMir.UseVisualStyleBackColor = False
		'
		'CPpErr
		'
		Me.CPpErr.BackColor = System.Drawing.SystemColors.Control
		Me.CPpErr.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPpErr.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPpErr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPpErr.Location = New System.Drawing.Point(140, 223)
		Me.CPpErr.Name = "CPpErr"
		Me.CPpErr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPpErr.Size = New System.Drawing.Size(125, 17)
		Me.CPpErr.TabIndex = 167
		Me.CPpErr.Text = "Send error handler"
		Me.CPpErr.UseVisualStyleBackColor = False
		'
		'_TbPg_TabPage2
		'
		Me._TbPg_TabPage2.Controls.Add(Me.Label9)
		Me._TbPg_TabPage2.Controls.Add(Me.Label10)
		Me._TbPg_TabPage2.Controls.Add(Me.Label11)
		Me._TbPg_TabPage2.Controls.Add(Me.Label12)
		Me._TbPg_TabPage2.Controls.Add(Me.Label13)
		Me._TbPg_TabPage2.Controls.Add(Me.Label14)
		Me._TbPg_TabPage2.Controls.Add(Me.CDsTyp)
		Me._TbPg_TabPage2.Controls.Add(Me.CDsAscii)
		Me._TbPg_TabPage2.Controls.Add(Me.CDsMod)
		Me._TbPg_TabPage2.Controls.Add(Me.TDsFol)
		Me._TbPg_TabPage2.Controls.Add(Me.TDsFil)
		Me._TbPg_TabPage2.Controls.Add(Me.TDsCnt)
		Me._TbPg_TabPage2.Controls.Add(Me.CDsExi)
		Me._TbPg_TabPage2.Controls.Add(Me.BDsGet)
		Me._TbPg_TabPage2.Controls.Add(Me.BDsSet)
		Me._TbPg_TabPage2.Location = New System.Drawing.Point(4, 22)
		Me._TbPg_TabPage2.Name = "_TbPg_TabPage2"
		Me._TbPg_TabPage2.Size = New System.Drawing.Size(473, 267)
		Me._TbPg_TabPage2.TabIndex = 2
		Me._TbPg_TabPage2.Text = "Destination"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(24, 34)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(77, 17)
		Me.Label9.TabIndex = 20
		Me.Label9.Text = "File type:"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(24, 94)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(81, 17)
		Me.Label10.TabIndex = 23
		Me.Label10.Text = "Saving mode:"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(24, 122)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(97, 17)
		Me.Label11.TabIndex = 25
		Me.Label11.Text = "Destination folder:"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(24, 150)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(97, 17)
		Me.Label12.TabIndex = 27
		Me.Label12.Text = "File name:"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(24, 178)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(97, 17)
		Me.Label13.TabIndex = 29
		Me.Label13.Text = "Counter start:"
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(24, 206)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(81, 17)
		Me.Label14.TabIndex = 31
		Me.Label14.Text = "If file exists:"
		'
		'CDsTyp
		'
		Me.CDsTyp.BackColor = System.Drawing.SystemColors.Window
		Me.CDsTyp.Cursor = System.Windows.Forms.Cursors.Default
		Me.CDsTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CDsTyp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CDsTyp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CDsTyp.Items.AddRange(New Object() {"pdf", "tif b & w", "tif color", "jpg", "bmp", "pcx", "png", "pcl", "ps", "eps"})
		Me.CDsTyp.Location = New System.Drawing.Point(120, 30)
		Me.CDsTyp.Name = "CDsTyp"
		Me.CDsTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CDsTyp.Size = New System.Drawing.Size(145, 22)
		Me.CDsTyp.TabIndex = 21
		'
		'CDsAscii
		'
		Me.CDsAscii.BackColor = System.Drawing.SystemColors.Control
		Me.CDsAscii.Cursor = System.Windows.Forms.Cursors.Default
		Me.CDsAscii.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CDsAscii.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CDsAscii.Location = New System.Drawing.Point(24, 62)
		Me.CDsAscii.Name = "CDsAscii"
		Me.CDsAscii.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CDsAscii.Size = New System.Drawing.Size(153, 17)
		Me.CDsAscii.TabIndex = 22
		Me.CDsAscii.Text = "Additional ASCII output"
		Me.CDsAscii.UseVisualStyleBackColor = False
		'
		'CDsMod
		'
		Me.CDsMod.BackColor = System.Drawing.SystemColors.Window
		Me.CDsMod.Cursor = System.Windows.Forms.Cursors.Default
		Me.CDsMod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CDsMod.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CDsMod.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CDsMod.Items.AddRange(New Object() {"Save as dialog", "File name and folder"})
		Me.CDsMod.Location = New System.Drawing.Point(120, 90)
		Me.CDsMod.Name = "CDsMod"
		Me.CDsMod.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CDsMod.Size = New System.Drawing.Size(145, 22)
		Me.CDsMod.TabIndex = 24
		'
		'TDsFol
		'
		Me.TDsFol.AcceptsReturn = True
		Me.TDsFol.BackColor = System.Drawing.SystemColors.Window
		Me.TDsFol.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TDsFol.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TDsFol.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TDsFol.Location = New System.Drawing.Point(120, 118)
		Me.TDsFol.MaxLength = 0
		Me.TDsFol.Name = "TDsFol"
		Me.TDsFol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TDsFol.Size = New System.Drawing.Size(245, 20)
		Me.TDsFol.TabIndex = 26
		'
		'TDsFil
		'
		Me.TDsFil.AcceptsReturn = True
		Me.TDsFil.BackColor = System.Drawing.SystemColors.Window
		Me.TDsFil.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TDsFil.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TDsFil.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TDsFil.Location = New System.Drawing.Point(120, 146)
		Me.TDsFil.MaxLength = 0
		Me.TDsFil.Name = "TDsFil"
		Me.TDsFil.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TDsFil.Size = New System.Drawing.Size(245, 20)
		Me.TDsFil.TabIndex = 28
		'
		'TDsCnt
		'
		Me.TDsCnt.AcceptsReturn = True
		Me.TDsCnt.BackColor = System.Drawing.SystemColors.Window
		Me.TDsCnt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TDsCnt.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TDsCnt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TDsCnt.Location = New System.Drawing.Point(120, 174)
		Me.TDsCnt.MaxLength = 0
		Me.TDsCnt.Name = "TDsCnt"
		Me.TDsCnt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TDsCnt.Size = New System.Drawing.Size(73, 20)
		Me.TDsCnt.TabIndex = 30
		Me.TDsCnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'CDsExi
		'
		Me.CDsExi.BackColor = System.Drawing.SystemColors.Window
		Me.CDsExi.Cursor = System.Windows.Forms.Cursors.Default
		Me.CDsExi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CDsExi.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CDsExi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CDsExi.Items.AddRange(New Object() {"Replace", "Auto number", "Append to", "Insert before", "Ask user"})
		Me.CDsExi.Location = New System.Drawing.Point(120, 202)
		Me.CDsExi.Name = "CDsExi"
		Me.CDsExi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CDsExi.Size = New System.Drawing.Size(145, 22)
		Me.CDsExi.TabIndex = 32
		'
		'BDsGet
		'
		Me.BDsGet.BackColor = System.Drawing.SystemColors.Control
		Me.BDsGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BDsGet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BDsGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BDsGet.Location = New System.Drawing.Point(296, 232)
		Me.BDsGet.Name = "BDsGet"
		Me.BDsGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BDsGet.Size = New System.Drawing.Size(81, 25)
		Me.BDsGet.TabIndex = 33
		Me.BDsGet.Text = "Get Dest"
		Me.BDsGet.UseVisualStyleBackColor = False
		'
		'BDsSet
		'
		Me.BDsSet.BackColor = System.Drawing.SystemColors.Control
		Me.BDsSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BDsSet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BDsSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BDsSet.Location = New System.Drawing.Point(384, 232)
		Me.BDsSet.Name = "BDsSet"
		Me.BDsSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BDsSet.Size = New System.Drawing.Size(81, 25)
		Me.BDsSet.TabIndex = 34
		Me.BDsSet.Text = "Set Dest"
		Me.BDsSet.UseVisualStyleBackColor = False
		'
		'_TbPg_TabPage3
		'
		Me._TbPg_TabPage3.Controls.Add(Me.TbFf)
		Me._TbPg_TabPage3.Location = New System.Drawing.Point(4, 22)
		Me._TbPg_TabPage3.Name = "_TbPg_TabPage3"
		Me._TbPg_TabPage3.Size = New System.Drawing.Size(473, 267)
		Me._TbPg_TabPage3.TabIndex = 3
		Me._TbPg_TabPage3.Text = "File Format"
		'
		'TbFf
		'
		Me.TbFf.Controls.Add(Me._TbFf_TabPage0)
		Me.TbFf.Controls.Add(Me._TbFf_TabPage1)
		Me.TbFf.Controls.Add(Me._TbFf_TabPage2)
		Me.TbFf.Controls.Add(Me._TbFf_TabPage3)
		Me.TbFf.Controls.Add(Me._TbFf_TabPage4)
		Me.TbFf.Controls.Add(Me._TbFf_TabPage5)
		Me.TbFf.Controls.Add(Me._TbFf_TabPage6)
		Me.TbFf.Controls.Add(Me._TbFf_TabPage7)
		Me.TbFf.Controls.Add(Me._TbFf_TabPage8)
		Me.TbFf.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TbFf.ItemSize = New System.Drawing.Size(42, 18)
		Me.TbFf.Location = New System.Drawing.Point(9, 10)
		Me.TbFf.Name = "TbFf"
		Me.TbFf.SelectedIndex = 0
		Me.TbFf.Size = New System.Drawing.Size(455, 248)
		Me.TbFf.TabIndex = 45
		'
		'_TbFf_TabPage0
		'
		Me._TbFf_TabPage0.Controls.Add(Me.SSTab1)
		Me._TbFf_TabPage0.Controls.Add(Me.BPdGet)
		Me._TbFf_TabPage0.Controls.Add(Me.BPdSet)
		Me._TbFf_TabPage0.Location = New System.Drawing.Point(4, 22)
		Me._TbFf_TabPage0.Name = "_TbFf_TabPage0"
		Me._TbFf_TabPage0.Size = New System.Drawing.Size(447, 222)
		Me._TbFf_TabPage0.TabIndex = 0
		Me._TbFf_TabPage0.Text = "PDF"
		'
		'SSTab1
		'
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
		Me.SSTab1.Controls.Add(Me._SSTab1_TabPage3)
		Me.SSTab1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
		Me.SSTab1.Location = New System.Drawing.Point(11, 13)
		Me.SSTab1.Name = "SSTab1"
		Me.SSTab1.SelectedIndex = 0
		Me.SSTab1.Size = New System.Drawing.Size(323, 200)
		Me.SSTab1.TabIndex = 112
		'
		'_SSTab1_TabPage0
		'
		Me._SSTab1_TabPage0.Controls.Add(Me.Label42)
		Me._SSTab1_TabPage0.Controls.Add(Me.Label43)
		Me._SSTab1_TabPage0.Controls.Add(Me.Label44)
		Me._SSTab1_TabPage0.Controls.Add(Me.CPdCom)
		Me._SSTab1_TabPage0.Controls.Add(Me.CPdRot)
		Me._SSTab1_TabPage0.Controls.Add(Me.CPdOvp)
		Me._SSTab1_TabPage0.Controls.Add(Me.CPdWeb)
		Me._SSTab1_TabPage0.Controls.Add(Me.CPdAsc)
		Me._SSTab1_TabPage0.Controls.Add(Me.CPdfA)
		Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
		Me._SSTab1_TabPage0.Size = New System.Drawing.Size(315, 174)
		Me._SSTab1_TabPage0.TabIndex = 0
		Me._SSTab1_TabPage0.Text = "General"
		'
		'Label42
		'
		Me.Label42.BackColor = System.Drawing.SystemColors.Control
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label42.Location = New System.Drawing.Point(24, 28)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(105, 17)
		Me.Label42.TabIndex = 114
		Me.Label42.Text = "Compatibility:"
		'
		'Label43
		'
		Me.Label43.BackColor = System.Drawing.SystemColors.Control
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label43.Location = New System.Drawing.Point(24, 52)
		Me.Label43.Name = "Label43"
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.Size = New System.Drawing.Size(105, 17)
		Me.Label43.TabIndex = 116
		Me.Label43.Text = "Auto rotate pages:"
		'
		'Label44
		'
		Me.Label44.BackColor = System.Drawing.SystemColors.Control
		Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label44.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label44.Location = New System.Drawing.Point(24, 76)
		Me.Label44.Name = "Label44"
		Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label44.Size = New System.Drawing.Size(105, 17)
		Me.Label44.TabIndex = 118
		Me.Label44.Text = "Overprint:"
		'
		'CPdCom
		'
		Me.CPdCom.BackColor = System.Drawing.SystemColors.Window
		Me.CPdCom.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPdCom.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdCom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPdCom.Items.AddRange(New Object() {"Acrobat 3", "Acrobat 4", "Acrobat 5"})
		Me.CPdCom.Location = New System.Drawing.Point(136, 24)
		Me.CPdCom.Name = "CPdCom"
		Me.CPdCom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdCom.Size = New System.Drawing.Size(113, 22)
		Me.CPdCom.TabIndex = 113
		'
		'CPdRot
		'
		Me.CPdRot.BackColor = System.Drawing.SystemColors.Window
		Me.CPdRot.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdRot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPdRot.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdRot.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPdRot.Items.AddRange(New Object() {"None", "Page by page", "All pages"})
		Me.CPdRot.Location = New System.Drawing.Point(136, 48)
		Me.CPdRot.Name = "CPdRot"
		Me.CPdRot.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdRot.Size = New System.Drawing.Size(113, 22)
		Me.CPdRot.TabIndex = 115
		'
		'CPdOvp
		'
		Me.CPdOvp.BackColor = System.Drawing.SystemColors.Window
		Me.CPdOvp.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdOvp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPdOvp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdOvp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPdOvp.Items.AddRange(New Object() {"Non-zero overprint", "Full overprint"})
		Me.CPdOvp.Location = New System.Drawing.Point(136, 72)
		Me.CPdOvp.Name = "CPdOvp"
		Me.CPdOvp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdOvp.Size = New System.Drawing.Size(113, 22)
		Me.CPdOvp.TabIndex = 117
		'
		'CPdWeb
		'
		Me.CPdWeb.BackColor = System.Drawing.SystemColors.Control
		Me.CPdWeb.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdWeb.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdWeb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdWeb.Location = New System.Drawing.Point(28, 104)
		Me.CPdWeb.Name = "CPdWeb"
		Me.CPdWeb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdWeb.Size = New System.Drawing.Size(169, 17)
		Me.CPdWeb.TabIndex = 119
		Me.CPdWeb.Text = "Optimize for fast WEB viewing"
		Me.CPdWeb.UseVisualStyleBackColor = False
		'
		'CPdAsc
		'
		Me.CPdAsc.BackColor = System.Drawing.SystemColors.Control
		Me.CPdAsc.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdAsc.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdAsc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdAsc.Location = New System.Drawing.Point(28, 123)
		Me.CPdAsc.Name = "CPdAsc"
		Me.CPdAsc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdAsc.Size = New System.Drawing.Size(169, 27)
		Me.CPdAsc.TabIndex = 120
		Me.CPdAsc.Text = "ASCII85 page encoding"
		Me.CPdAsc.UseVisualStyleBackColor = False
		'
		'CPdfA
		'
		Me.CPdfA.BackColor = System.Drawing.SystemColors.Control
		Me.CPdfA.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdfA.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdfA.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdfA.Location = New System.Drawing.Point(216, 125)
		Me.CPdfA.Name = "CPdfA"
		Me.CPdfA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdfA.Size = New System.Drawing.Size(73, 22)
		Me.CPdfA.TabIndex = 169
		Me.CPdfA.Text = "Pdf/A"
		Me.CPdfA.UseVisualStyleBackColor = False
		'
		'_SSTab1_TabPage1
		'
		Me._SSTab1_TabPage1.Controls.Add(Me.CPdCPg)
		Me._SSTab1_TabPage1.Controls.Add(Me.SSTab2)
		Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
		Me._SSTab1_TabPage1.Size = New System.Drawing.Size(315, 174)
		Me._SSTab1_TabPage1.TabIndex = 1
		Me._SSTab1_TabPage1.Text = "Compression"
		'
		'CPdCPg
		'
		Me.CPdCPg.BackColor = System.Drawing.SystemColors.Control
		Me.CPdCPg.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdCPg.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdCPg.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdCPg.Location = New System.Drawing.Point(15, 147)
		Me.CPdCPg.Name = "CPdCPg"
		Me.CPdCPg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdCPg.Size = New System.Drawing.Size(105, 21)
		Me.CPdCPg.TabIndex = 149
		Me.CPdCPg.Text = "Compress pages"
		Me.CPdCPg.UseVisualStyleBackColor = False
		'
		'SSTab2
		'
		Me.SSTab2.Controls.Add(Me._SSTab2_TabPage0)
		Me.SSTab2.Controls.Add(Me._SSTab2_TabPage1)
		Me.SSTab2.Controls.Add(Me._SSTab2_TabPage2)
		Me.SSTab2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SSTab2.ItemSize = New System.Drawing.Size(42, 18)
		Me.SSTab2.Location = New System.Drawing.Point(3, 3)
		Me.SSTab2.Name = "SSTab2"
		Me.SSTab2.SelectedIndex = 2
		Me.SSTab2.Size = New System.Drawing.Size(281, 139)
		Me.SSTab2.TabIndex = 121
		'
		'_SSTab2_TabPage0
		'
		Me._SSTab2_TabPage0.Controls.Add(Me.Label45)
		Me._SSTab2_TabPage0.Controls.Add(Me.CPdBCo)
		Me._SSTab2_TabPage0.Controls.Add(Me.CPdBCp)
		Me._SSTab2_TabPage0.Controls.Add(Me.CPdBRe)
		Me._SSTab2_TabPage0.Controls.Add(Me.CPdBRs)
		Me._SSTab2_TabPage0.Controls.Add(Me.TPdBRs)
		Me._SSTab2_TabPage0.Location = New System.Drawing.Point(4, 22)
		Me._SSTab2_TabPage0.Name = "_SSTab2_TabPage0"
		Me._SSTab2_TabPage0.Size = New System.Drawing.Size(273, 113)
		Me._SSTab2_TabPage0.TabIndex = 0
		Me._SSTab2_TabPage0.Text = "B && W"
		'
		'Label45
		'
		Me.Label45.BackColor = System.Drawing.SystemColors.Control
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label45.Location = New System.Drawing.Point(36, 80)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(81, 17)
		Me.Label45.TabIndex = 127
		Me.Label45.Text = "Resolution:"
		'
		'CPdBCo
		'
		Me.CPdBCo.BackColor = System.Drawing.SystemColors.Control
		Me.CPdBCo.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdBCo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdBCo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdBCo.Location = New System.Drawing.Point(36, 32)
		Me.CPdBCo.Name = "CPdBCo"
		Me.CPdBCo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdBCo.Size = New System.Drawing.Size(90, 17)
		Me.CPdBCo.TabIndex = 122
		Me.CPdBCo.Text = "Compress:"
		Me.CPdBCo.UseVisualStyleBackColor = False
		'
		'CPdBCp
		'
		Me.CPdBCp.BackColor = System.Drawing.SystemColors.Window
		Me.CPdBCp.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdBCp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPdBCp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdBCp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPdBCp.Items.AddRange(New Object() {"CCITT group 3", "CCITT group 3 2D", "CCITT group 4", "ZIP", "RLE"})
		Me.CPdBCp.Location = New System.Drawing.Point(132, 32)
		Me.CPdBCp.Name = "CPdBCp"
		Me.CPdBCp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdBCp.Size = New System.Drawing.Size(113, 22)
		Me.CPdBCp.TabIndex = 123
		'
		'CPdBRe
		'
		Me.CPdBRe.BackColor = System.Drawing.SystemColors.Control
		Me.CPdBRe.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdBRe.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdBRe.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdBRe.Location = New System.Drawing.Point(36, 56)
		Me.CPdBRe.Name = "CPdBRe"
		Me.CPdBRe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdBRe.Size = New System.Drawing.Size(90, 17)
		Me.CPdBRe.TabIndex = 124
		Me.CPdBRe.Text = "Resample:"
		Me.CPdBRe.UseVisualStyleBackColor = False
		'
		'CPdBRs
		'
		Me.CPdBRs.BackColor = System.Drawing.SystemColors.Window
		Me.CPdBRs.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdBRs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPdBRs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdBRs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPdBRs.Items.AddRange(New Object() {"Average", "Bicubic", "Subsample"})
		Me.CPdBRs.Location = New System.Drawing.Point(132, 56)
		Me.CPdBRs.Name = "CPdBRs"
		Me.CPdBRs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdBRs.Size = New System.Drawing.Size(113, 22)
		Me.CPdBRs.TabIndex = 125
		'
		'TPdBRs
		'
		Me.TPdBRs.AcceptsReturn = True
		Me.TPdBRs.BackColor = System.Drawing.SystemColors.Window
		Me.TPdBRs.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPdBRs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TPdBRs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPdBRs.Location = New System.Drawing.Point(132, 80)
		Me.TPdBRs.MaxLength = 0
		Me.TPdBRs.Name = "TPdBRs"
		Me.TPdBRs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPdBRs.Size = New System.Drawing.Size(53, 20)
		Me.TPdBRs.TabIndex = 126
		Me.TPdBRs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_SSTab2_TabPage1
		'
		Me._SSTab2_TabPage1.Controls.Add(Me.Label46)
		Me._SSTab2_TabPage1.Controls.Add(Me.CPdGCo)
		Me._SSTab2_TabPage1.Controls.Add(Me.CPdGCp)
		Me._SSTab2_TabPage1.Controls.Add(Me.CPdGRe)
		Me._SSTab2_TabPage1.Controls.Add(Me.CPdGRs)
		Me._SSTab2_TabPage1.Controls.Add(Me.TPdGRs)
		Me._SSTab2_TabPage1.Location = New System.Drawing.Point(4, 22)
		Me._SSTab2_TabPage1.Name = "_SSTab2_TabPage1"
		Me._SSTab2_TabPage1.Size = New System.Drawing.Size(273, 113)
		Me._SSTab2_TabPage1.TabIndex = 1
		Me._SSTab2_TabPage1.Text = "Gray scale"
		'
		'Label46
		'
		Me.Label46.BackColor = System.Drawing.SystemColors.Control
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label46.Location = New System.Drawing.Point(36, 80)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(97, 17)
		Me.Label46.TabIndex = 133
		Me.Label46.Text = "Resolution:"
		'
		'CPdGCo
		'
		Me.CPdGCo.BackColor = System.Drawing.SystemColors.Control
		Me.CPdGCo.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdGCo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdGCo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdGCo.Location = New System.Drawing.Point(36, 32)
		Me.CPdGCo.Name = "CPdGCo"
		Me.CPdGCo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdGCo.Size = New System.Drawing.Size(89, 17)
		Me.CPdGCo.TabIndex = 128
		Me.CPdGCo.Text = "Compress:"
		Me.CPdGCo.UseVisualStyleBackColor = False
		'
		'CPdGCp
		'
		Me.CPdGCp.BackColor = System.Drawing.SystemColors.Window
		Me.CPdGCp.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdGCp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPdGCp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdGCp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPdGCp.Items.AddRange(New Object() {"Automatic", "JPEG low", "Medium low", "Medium", "Medium high", "High", "ZIP"})
		Me.CPdGCp.Location = New System.Drawing.Point(132, 32)
		Me.CPdGCp.Name = "CPdGCp"
		Me.CPdGCp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdGCp.Size = New System.Drawing.Size(113, 22)
		Me.CPdGCp.TabIndex = 129
		'
		'CPdGRe
		'
		Me.CPdGRe.BackColor = System.Drawing.SystemColors.Control
		Me.CPdGRe.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdGRe.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdGRe.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdGRe.Location = New System.Drawing.Point(36, 56)
		Me.CPdGRe.Name = "CPdGRe"
		Me.CPdGRe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdGRe.Size = New System.Drawing.Size(89, 17)
		Me.CPdGRe.TabIndex = 130
		Me.CPdGRe.Text = "Resample:"
		Me.CPdGRe.UseVisualStyleBackColor = False
		'
		'CPdGRs
		'
		Me.CPdGRs.BackColor = System.Drawing.SystemColors.Window
		Me.CPdGRs.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdGRs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPdGRs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdGRs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPdGRs.Items.AddRange(New Object() {"Average", "Bicubic", "Subsample"})
		Me.CPdGRs.Location = New System.Drawing.Point(132, 56)
		Me.CPdGRs.Name = "CPdGRs"
		Me.CPdGRs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdGRs.Size = New System.Drawing.Size(113, 22)
		Me.CPdGRs.TabIndex = 131
		'
		'TPdGRs
		'
		Me.TPdGRs.AcceptsReturn = True
		Me.TPdGRs.BackColor = System.Drawing.SystemColors.Window
		Me.TPdGRs.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPdGRs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TPdGRs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPdGRs.Location = New System.Drawing.Point(132, 80)
		Me.TPdGRs.MaxLength = 0
		Me.TPdGRs.Name = "TPdGRs"
		Me.TPdGRs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPdGRs.Size = New System.Drawing.Size(53, 20)
		Me.TPdGRs.TabIndex = 132
		Me.TPdGRs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_SSTab2_TabPage2
		'
		Me._SSTab2_TabPage2.Controls.Add(Me.Label47)
		Me._SSTab2_TabPage2.Controls.Add(Me.CPdCCo)
		Me._SSTab2_TabPage2.Controls.Add(Me.CPdCCp)
		Me._SSTab2_TabPage2.Controls.Add(Me.CPdCRe)
		Me._SSTab2_TabPage2.Controls.Add(Me.CPdCRs)
		Me._SSTab2_TabPage2.Controls.Add(Me.TPdCRs)
		Me._SSTab2_TabPage2.Location = New System.Drawing.Point(4, 22)
		Me._SSTab2_TabPage2.Name = "_SSTab2_TabPage2"
		Me._SSTab2_TabPage2.Size = New System.Drawing.Size(273, 113)
		Me._SSTab2_TabPage2.TabIndex = 2
		Me._SSTab2_TabPage2.Text = "Color"
		'
		'Label47
		'
		Me.Label47.BackColor = System.Drawing.SystemColors.Control
		Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label47.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label47.Location = New System.Drawing.Point(36, 80)
		Me.Label47.Name = "Label47"
		Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label47.Size = New System.Drawing.Size(97, 17)
		Me.Label47.TabIndex = 139
		Me.Label47.Text = "Resolution:"
		'
		'CPdCCo
		'
		Me.CPdCCo.BackColor = System.Drawing.SystemColors.Control
		Me.CPdCCo.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdCCo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdCCo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdCCo.Location = New System.Drawing.Point(36, 32)
		Me.CPdCCo.Name = "CPdCCo"
		Me.CPdCCo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdCCo.Size = New System.Drawing.Size(89, 17)
		Me.CPdCCo.TabIndex = 134
		Me.CPdCCo.Text = "Compress:"
		Me.CPdCCo.UseVisualStyleBackColor = False
		'
		'CPdCCp
		'
		Me.CPdCCp.BackColor = System.Drawing.SystemColors.Window
		Me.CPdCCp.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdCCp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPdCCp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdCCp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPdCCp.Items.AddRange(New Object() {"Automatic", "JPEG low", "Medium low", "Medium", "Medium high", "High", "ZIP"})
		Me.CPdCCp.Location = New System.Drawing.Point(132, 32)
		Me.CPdCCp.Name = "CPdCCp"
		Me.CPdCCp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdCCp.Size = New System.Drawing.Size(113, 22)
		Me.CPdCCp.TabIndex = 135
		'
		'CPdCRe
		'
		Me.CPdCRe.BackColor = System.Drawing.SystemColors.Control
		Me.CPdCRe.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdCRe.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdCRe.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdCRe.Location = New System.Drawing.Point(36, 56)
		Me.CPdCRe.Name = "CPdCRe"
		Me.CPdCRe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdCRe.Size = New System.Drawing.Size(89, 17)
		Me.CPdCRe.TabIndex = 136
		Me.CPdCRe.Text = "Resample:"
		Me.CPdCRe.UseVisualStyleBackColor = False
		'
		'CPdCRs
		'
		Me.CPdCRs.BackColor = System.Drawing.SystemColors.Window
		Me.CPdCRs.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdCRs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPdCRs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdCRs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPdCRs.Items.AddRange(New Object() {"Average", "Bicubic", "Subsample"})
		Me.CPdCRs.Location = New System.Drawing.Point(132, 56)
		Me.CPdCRs.Name = "CPdCRs"
		Me.CPdCRs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdCRs.Size = New System.Drawing.Size(113, 22)
		Me.CPdCRs.TabIndex = 137
		'
		'TPdCRs
		'
		Me.TPdCRs.AcceptsReturn = True
		Me.TPdCRs.BackColor = System.Drawing.SystemColors.Window
		Me.TPdCRs.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPdCRs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TPdCRs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPdCRs.Location = New System.Drawing.Point(132, 80)
		Me.TPdCRs.MaxLength = 0
		Me.TPdCRs.Name = "TPdCRs"
		Me.TPdCRs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPdCRs.Size = New System.Drawing.Size(53, 20)
		Me.TPdCRs.TabIndex = 138
		Me.TPdCRs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_SSTab1_TabPage2
		'
		Me._SSTab1_TabPage2.Controls.Add(Me.CPdSub)
		Me._SSTab1_TabPage2.Controls.Add(Me.CPdEmb)
		Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
		Me._SSTab1_TabPage2.Size = New System.Drawing.Size(315, 174)
		Me._SSTab1_TabPage2.TabIndex = 2
		Me._SSTab1_TabPage2.Text = "Fonts"
		'
		'CPdSub
		'
		Me.CPdSub.BackColor = System.Drawing.SystemColors.Control
		Me.CPdSub.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdSub.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdSub.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdSub.Location = New System.Drawing.Point(26, 30)
		Me.CPdSub.Name = "CPdSub"
		Me.CPdSub.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdSub.Size = New System.Drawing.Size(161, 21)
		Me.CPdSub.TabIndex = 141
		Me.CPdSub.Text = "Subset fonts"
		Me.CPdSub.UseVisualStyleBackColor = False
		'
		'CPdEmb
		'
		Me.CPdEmb.BackColor = System.Drawing.SystemColors.Control
		Me.CPdEmb.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdEmb.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdEmb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdEmb.Location = New System.Drawing.Point(26, 57)
		Me.CPdEmb.Name = "CPdEmb"
		Me.CPdEmb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdEmb.Size = New System.Drawing.Size(113, 21)
		Me.CPdEmb.TabIndex = 140
		Me.CPdEmb.Text = "Embed all fonts"
		Me.CPdEmb.UseVisualStyleBackColor = False
		'
		'_SSTab1_TabPage3
		'
		Me._SSTab1_TabPage3.Controls.Add(Me.CPdHal)
		Me._SSTab1_TabPage3.Controls.Add(Me.CPdTra)
		Me._SSTab1_TabPage3.Controls.Add(Me.CPdOve)
		Me._SSTab1_TabPage3.Controls.Add(Me.CPdC2r)
		Me._SSTab1_TabPage3.Controls.Add(Me.CPdCsp)
		Me._SSTab1_TabPage3.Controls.Add(Me.Label48)
		Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 22)
		Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
		Me._SSTab1_TabPage3.Size = New System.Drawing.Size(315, 174)
		Me._SSTab1_TabPage3.TabIndex = 3
		Me._SSTab1_TabPage3.Text = "Colors"
		'
		'CPdHal
		'
		Me.CPdHal.BackColor = System.Drawing.SystemColors.Control
		Me.CPdHal.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdHal.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdHal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdHal.Location = New System.Drawing.Point(28, 129)
		Me.CPdHal.Name = "CPdHal"
		Me.CPdHal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdHal.Size = New System.Drawing.Size(169, 21)
		Me.CPdHal.TabIndex = 148
		Me.CPdHal.Text = "Preserver halftone information"
		Me.CPdHal.UseVisualStyleBackColor = False
		'
		'CPdTra
		'
		Me.CPdTra.BackColor = System.Drawing.SystemColors.Control
		Me.CPdTra.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdTra.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdTra.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdTra.Location = New System.Drawing.Point(28, 109)
		Me.CPdTra.Name = "CPdTra"
		Me.CPdTra.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdTra.Size = New System.Drawing.Size(165, 21)
		Me.CPdTra.TabIndex = 147
		Me.CPdTra.Text = "Preserve transfer functions"
		Me.CPdTra.UseVisualStyleBackColor = False
		'
		'CPdOve
		'
		Me.CPdOve.BackColor = System.Drawing.SystemColors.Control
		Me.CPdOve.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdOve.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdOve.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdOve.Location = New System.Drawing.Point(28, 89)
		Me.CPdOve.Name = "CPdOve"
		Me.CPdOve.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdOve.Size = New System.Drawing.Size(157, 21)
		Me.CPdOve.TabIndex = 146
		Me.CPdOve.Text = "Preserve overprint settings"
		Me.CPdOve.UseVisualStyleBackColor = False
		'
		'CPdC2r
		'
		Me.CPdC2r.BackColor = System.Drawing.SystemColors.Control
		Me.CPdC2r.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdC2r.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdC2r.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPdC2r.Location = New System.Drawing.Point(28, 69)
		Me.CPdC2r.Name = "CPdC2r"
		Me.CPdC2r.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdC2r.Size = New System.Drawing.Size(157, 17)
		Me.CPdC2r.TabIndex = 145
		Me.CPdC2r.Text = "Convert CYMK to RGB"
		Me.CPdC2r.UseVisualStyleBackColor = False
		'
		'CPdCsp
		'
		Me.CPdCsp.BackColor = System.Drawing.SystemColors.Window
		Me.CPdCsp.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPdCsp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPdCsp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPdCsp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPdCsp.Items.AddRange(New Object() {"RGB", "CMYK", "Grayscale"})
		Me.CPdCsp.Location = New System.Drawing.Point(104, 25)
		Me.CPdCsp.Name = "CPdCsp"
		Me.CPdCsp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPdCsp.Size = New System.Drawing.Size(89, 22)
		Me.CPdCsp.TabIndex = 143
		'
		'Label48
		'
		Me.Label48.BackColor = System.Drawing.SystemColors.Control
		Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label48.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label48.Location = New System.Drawing.Point(28, 29)
		Me.Label48.Name = "Label48"
		Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label48.Size = New System.Drawing.Size(77, 17)
		Me.Label48.TabIndex = 144
		Me.Label48.Text = "Color space:"
		'
		'BPdGet
		'
		Me.BPdGet.BackColor = System.Drawing.SystemColors.Control
		Me.BPdGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BPdGet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BPdGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BPdGet.Location = New System.Drawing.Point(360, 156)
		Me.BPdGet.Name = "BPdGet"
		Me.BPdGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BPdGet.Size = New System.Drawing.Size(81, 25)
		Me.BPdGet.TabIndex = 110
		Me.BPdGet.Text = "Get PDF"
		Me.BPdGet.UseVisualStyleBackColor = False
		'
		'BPdSet
		'
		Me.BPdSet.BackColor = System.Drawing.SystemColors.Control
		Me.BPdSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BPdSet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BPdSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BPdSet.Location = New System.Drawing.Point(360, 188)
		Me.BPdSet.Name = "BPdSet"
		Me.BPdSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BPdSet.Size = New System.Drawing.Size(81, 25)
		Me.BPdSet.TabIndex = 111
		Me.BPdSet.Text = "Set PDF"
		Me.BPdSet.UseVisualStyleBackColor = False
		'
		'_TbFf_TabPage1
		'
		Me._TbFf_TabPage1.Controls.Add(Me.CTiffSp)
		Me._TbFf_TabPage1.Controls.Add(Me.Label34)
		Me._TbFf_TabPage1.Controls.Add(Me.Label35)
		Me._TbFf_TabPage1.Controls.Add(Me.Label36)
		Me._TbFf_TabPage1.Controls.Add(Me.Label37)
		Me._TbFf_TabPage1.Controls.Add(Me.Label38)
		Me._TbFf_TabPage1.Controls.Add(Me.Label39)
		Me._TbFf_TabPage1.Controls.Add(Me.Label40)
		Me._TbFf_TabPage1.Controls.Add(Me.Label41)
		Me._TbFf_TabPage1.Controls.Add(Me.TTiBRe)
		Me._TbFf_TabPage1.Controls.Add(Me.CTiTyp)
		Me._TbFf_TabPage1.Controls.Add(Me.BTiSet)
		Me._TbFf_TabPage1.Controls.Add(Me.BTiGet)
		Me._TbFf_TabPage1.Controls.Add(Me.CTiBCo)
		Me._TbFf_TabPage1.Controls.Add(Me.CTiCCo)
		Me._TbFf_TabPage1.Controls.Add(Me.TTiGQu)
		Me._TbFf_TabPage1.Controls.Add(Me.TTiCQu)
		Me._TbFf_TabPage1.Controls.Add(Me.CTiSub)
		Me._TbFf_TabPage1.Controls.Add(Me.TTiCRe)
		Me._TbFf_TabPage1.Location = New System.Drawing.Point(4, 22)
		Me._TbFf_TabPage1.Name = "_TbFf_TabPage1"
		Me._TbFf_TabPage1.Size = New System.Drawing.Size(447, 222)
		Me._TbFf_TabPage1.TabIndex = 1
		Me._TbFf_TabPage1.Text = "TIFF"
		'
		'CTiffSp
		'
		Me.CTiffSp.AutoSize = True
		Me.CTiffSp.Location = New System.Drawing.Point(359, 119)
		Me.CTiffSp.Name = "CTiffSp"
		Me.CTiffSp.Size = New System.Drawing.Size(82, 18)
		Me.CTiffSp.TabIndex = 110
		Me.CTiffSp.Text = "Single page"
		Me.CTiffSp.UseVisualStyleBackColor = False
		'
		'Label34
		'
		Me.Label34.BackColor = System.Drawing.SystemColors.Control
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label34.Location = New System.Drawing.Point(28, 73)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(125, 17)
		Me.Label34.TabIndex = 96
		Me.Label34.Text = "B && W resolution:"
		'
		'Label35
		'
		Me.Label35.BackColor = System.Drawing.SystemColors.Control
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label35.Location = New System.Drawing.Point(28, 25)
		Me.Label35.Name = "Label35"
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label35.Size = New System.Drawing.Size(97, 17)
		Me.Label35.TabIndex = 97
		Me.Label35.Text = "Image type:"
		'
		'Label36
		'
		Me.Label36.BackColor = System.Drawing.SystemColors.Control
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label36.Location = New System.Drawing.Point(28, 49)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(129, 17)
		Me.Label36.TabIndex = 99
		Me.Label36.Text = "B && W compression:"
		'
		'Label37
		'
		Me.Label37.BackColor = System.Drawing.SystemColors.Control
		Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label37.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label37.Location = New System.Drawing.Point(28, 95)
		Me.Label37.Name = "Label37"
		Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label37.Size = New System.Drawing.Size(125, 17)
		Me.Label37.TabIndex = 101
		Me.Label37.Text = "Color compression:"
		'
		'Label38
		'
		Me.Label38.BackColor = System.Drawing.SystemColors.Control
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label38.Location = New System.Drawing.Point(28, 119)
		Me.Label38.Name = "Label38"
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label38.Size = New System.Drawing.Size(125, 17)
		Me.Label38.TabIndex = 103
		Me.Label38.Text = "Grayscale quality:"
		'
		'Label39
		'
		Me.Label39.BackColor = System.Drawing.SystemColors.Control
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label39.Location = New System.Drawing.Point(28, 141)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(97, 17)
		Me.Label39.TabIndex = 105
		Me.Label39.Text = "Color quality:"
		'
		'Label40
		'
		Me.Label40.BackColor = System.Drawing.SystemColors.Control
		Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label40.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.Location = New System.Drawing.Point(28, 163)
		Me.Label40.Name = "Label40"
		Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label40.Size = New System.Drawing.Size(125, 17)
		Me.Label40.TabIndex = 107
		Me.Label40.Text = "Subsampling:"
		'
		'Label41
		'
		Me.Label41.BackColor = System.Drawing.SystemColors.Control
		Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label41.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label41.Location = New System.Drawing.Point(28, 187)
		Me.Label41.Name = "Label41"
		Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label41.Size = New System.Drawing.Size(125, 17)
		Me.Label41.TabIndex = 109
		Me.Label41.Text = "Color resolution:"
		'
		'TTiBRe
		'
		Me.TTiBRe.AcceptsReturn = True
		Me.TTiBRe.BackColor = System.Drawing.SystemColors.Window
		Me.TTiBRe.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TTiBRe.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TTiBRe.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TTiBRe.Location = New System.Drawing.Point(159, 70)
		Me.TTiBRe.MaxLength = 0
		Me.TTiBRe.Name = "TTiBRe"
		Me.TTiBRe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TTiBRe.Size = New System.Drawing.Size(53, 20)
		Me.TTiBRe.TabIndex = 92
		Me.TTiBRe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'CTiTyp
		'
		Me.CTiTyp.BackColor = System.Drawing.SystemColors.Window
		Me.CTiTyp.Cursor = System.Windows.Forms.Cursors.Default
		Me.CTiTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CTiTyp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CTiTyp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CTiTyp.Items.AddRange(New Object() {"B & W", "Color"})
		Me.CTiTyp.Location = New System.Drawing.Point(159, 22)
		Me.CTiTyp.Name = "CTiTyp"
		Me.CTiTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CTiTyp.Size = New System.Drawing.Size(137, 22)
		Me.CTiTyp.TabIndex = 93
		'
		'BTiSet
		'
		Me.BTiSet.BackColor = System.Drawing.SystemColors.Control
		Me.BTiSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BTiSet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BTiSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BTiSet.Location = New System.Drawing.Point(360, 188)
		Me.BTiSet.Name = "BTiSet"
		Me.BTiSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BTiSet.Size = New System.Drawing.Size(81, 25)
		Me.BTiSet.TabIndex = 94
		Me.BTiSet.Text = "Set TIFF"
		Me.BTiSet.UseVisualStyleBackColor = False
		'
		'BTiGet
		'
		Me.BTiGet.BackColor = System.Drawing.SystemColors.Control
		Me.BTiGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BTiGet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BTiGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BTiGet.Location = New System.Drawing.Point(360, 156)
		Me.BTiGet.Name = "BTiGet"
		Me.BTiGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BTiGet.Size = New System.Drawing.Size(81, 25)
		Me.BTiGet.TabIndex = 95
		Me.BTiGet.Text = "Get TIFF"
		Me.BTiGet.UseVisualStyleBackColor = False
		'
		'CTiBCo
		'
		Me.CTiBCo.BackColor = System.Drawing.SystemColors.Window
		Me.CTiBCo.Cursor = System.Windows.Forms.Cursors.Default
		Me.CTiBCo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CTiBCo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CTiBCo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CTiBCo.Items.AddRange(New Object() {"RLE", "CCITT group 3", "CCITT group 3 2D", "CCITT group 4", "LZW", "Pack bits"})
		Me.CTiBCo.Location = New System.Drawing.Point(159, 46)
		Me.CTiBCo.Name = "CTiBCo"
		Me.CTiBCo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CTiBCo.Size = New System.Drawing.Size(137, 22)
		Me.CTiBCo.TabIndex = 98
		'
		'CTiCCo
		'
		Me.CTiCCo.BackColor = System.Drawing.SystemColors.Window
		Me.CTiCCo.Cursor = System.Windows.Forms.Cursors.Default
		Me.CTiCCo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CTiCCo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CTiCCo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CTiCCo.Items.AddRange(New Object() {"Uncompressed", "JPEG compression", "LZW compression", "Pack bits compression"})
		Me.CTiCCo.Location = New System.Drawing.Point(159, 92)
		Me.CTiCCo.Name = "CTiCCo"
		Me.CTiCCo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CTiCCo.Size = New System.Drawing.Size(137, 22)
		Me.CTiCCo.TabIndex = 100
		'
		'TTiGQu
		'
		Me.TTiGQu.AcceptsReturn = True
		Me.TTiGQu.BackColor = System.Drawing.SystemColors.Window
		Me.TTiGQu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TTiGQu.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TTiGQu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TTiGQu.Location = New System.Drawing.Point(159, 116)
		Me.TTiGQu.MaxLength = 0
		Me.TTiGQu.Name = "TTiGQu"
		Me.TTiGQu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TTiGQu.Size = New System.Drawing.Size(53, 20)
		Me.TTiGQu.TabIndex = 102
		Me.TTiGQu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TTiCQu
		'
		Me.TTiCQu.AcceptsReturn = True
		Me.TTiCQu.BackColor = System.Drawing.SystemColors.Window
		Me.TTiCQu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TTiCQu.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TTiCQu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TTiCQu.Location = New System.Drawing.Point(159, 138)
		Me.TTiCQu.MaxLength = 0
		Me.TTiCQu.Name = "TTiCQu"
		Me.TTiCQu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TTiCQu.Size = New System.Drawing.Size(53, 20)
		Me.TTiCQu.TabIndex = 104
		Me.TTiCQu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'CTiSub
		'
		Me.CTiSub.BackColor = System.Drawing.SystemColors.Window
		Me.CTiSub.Cursor = System.Windows.Forms.Cursors.Default
		Me.CTiSub.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CTiSub.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CTiSub.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CTiSub.Items.AddRange(New Object() {"No", "2 / 1 horizontal", "2 / 1 vertical", "2 / 1 horizontal & vertical"})
		Me.CTiSub.Location = New System.Drawing.Point(159, 160)
		Me.CTiSub.Name = "CTiSub"
		Me.CTiSub.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CTiSub.Size = New System.Drawing.Size(137, 22)
		Me.CTiSub.TabIndex = 106
		'
		'TTiCRe
		'
		Me.TTiCRe.AcceptsReturn = True
		Me.TTiCRe.BackColor = System.Drawing.SystemColors.Window
		Me.TTiCRe.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TTiCRe.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TTiCRe.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TTiCRe.Location = New System.Drawing.Point(159, 184)
		Me.TTiCRe.MaxLength = 0
		Me.TTiCRe.Name = "TTiCRe"
		Me.TTiCRe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TTiCRe.Size = New System.Drawing.Size(53, 20)
		Me.TTiCRe.TabIndex = 108
		Me.TTiCRe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TbFf_TabPage2
		'
		Me._TbFf_TabPage2.Controls.Add(Me.TJpRes)
		Me._TbFf_TabPage2.Controls.Add(Me.TJpQua)
		Me._TbFf_TabPage2.Controls.Add(Me.CJpTyp)
		Me._TbFf_TabPage2.Controls.Add(Me.BJpSet)
		Me._TbFf_TabPage2.Controls.Add(Me.BJpGet)
		Me._TbFf_TabPage2.Controls.Add(Me.Label33)
		Me._TbFf_TabPage2.Controls.Add(Me.Label32)
		Me._TbFf_TabPage2.Controls.Add(Me.Label31)
		Me._TbFf_TabPage2.Location = New System.Drawing.Point(4, 22)
		Me._TbFf_TabPage2.Name = "_TbFf_TabPage2"
		Me._TbFf_TabPage2.Size = New System.Drawing.Size(447, 222)
		Me._TbFf_TabPage2.TabIndex = 2
		Me._TbFf_TabPage2.Text = "JPG"
		'
		'TJpRes
		'
		Me.TJpRes.AcceptsReturn = True
		Me.TJpRes.BackColor = System.Drawing.SystemColors.Window
		Me.TJpRes.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TJpRes.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TJpRes.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TJpRes.Location = New System.Drawing.Point(136, 99)
		Me.TJpRes.MaxLength = 0
		Me.TJpRes.Name = "TJpRes"
		Me.TJpRes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TJpRes.Size = New System.Drawing.Size(53, 20)
		Me.TJpRes.TabIndex = 90
		Me.TJpRes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TJpQua
		'
		Me.TJpQua.AcceptsReturn = True
		Me.TJpQua.BackColor = System.Drawing.SystemColors.Window
		Me.TJpQua.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TJpQua.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TJpQua.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TJpQua.Location = New System.Drawing.Point(136, 67)
		Me.TJpQua.MaxLength = 0
		Me.TJpQua.Name = "TJpQua"
		Me.TJpQua.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TJpQua.Size = New System.Drawing.Size(53, 20)
		Me.TJpQua.TabIndex = 88
		Me.TJpQua.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'CJpTyp
		'
		Me.CJpTyp.BackColor = System.Drawing.SystemColors.Window
		Me.CJpTyp.Cursor = System.Windows.Forms.Cursors.Default
		Me.CJpTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CJpTyp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CJpTyp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CJpTyp.Items.AddRange(New Object() {"True color", "Gray scale"})
		Me.CJpTyp.Location = New System.Drawing.Point(136, 27)
		Me.CJpTyp.Name = "CJpTyp"
		Me.CJpTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CJpTyp.Size = New System.Drawing.Size(137, 22)
		Me.CJpTyp.TabIndex = 86
		'
		'BJpSet
		'
		Me.BJpSet.BackColor = System.Drawing.SystemColors.Control
		Me.BJpSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BJpSet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BJpSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BJpSet.Location = New System.Drawing.Point(360, 188)
		Me.BJpSet.Name = "BJpSet"
		Me.BJpSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BJpSet.Size = New System.Drawing.Size(81, 25)
		Me.BJpSet.TabIndex = 85
		Me.BJpSet.Text = "Set JPG"
		Me.BJpSet.UseVisualStyleBackColor = False
		'
		'BJpGet
		'
		Me.BJpGet.BackColor = System.Drawing.SystemColors.Control
		Me.BJpGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BJpGet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BJpGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BJpGet.Location = New System.Drawing.Point(360, 156)
		Me.BJpGet.Name = "BJpGet"
		Me.BJpGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BJpGet.Size = New System.Drawing.Size(81, 25)
		Me.BJpGet.TabIndex = 84
		Me.BJpGet.Text = "Get JPG"
		Me.BJpGet.UseVisualStyleBackColor = False
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(24, 99)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(97, 17)
		Me.Label33.TabIndex = 91
		Me.Label33.Text = "Resolution:"
		'
		'Label32
		'
		Me.Label32.BackColor = System.Drawing.SystemColors.Control
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(24, 67)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(97, 17)
		Me.Label32.TabIndex = 89
		Me.Label32.Text = "Quality:"
		'
		'Label31
		'
		Me.Label31.BackColor = System.Drawing.SystemColors.Control
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Location = New System.Drawing.Point(24, 31)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(97, 17)
		Me.Label31.TabIndex = 87
		Me.Label31.Text = "Image type:"
		'
		'_TbFf_TabPage3
		'
		Me._TbFf_TabPage3.Controls.Add(Me.BBmGet)
		Me._TbFf_TabPage3.Controls.Add(Me.BBmSet)
		Me._TbFf_TabPage3.Controls.Add(Me.TBmCrs)
		Me._TbFf_TabPage3.Controls.Add(Me.TBmBrs)
		Me._TbFf_TabPage3.Controls.Add(Me.CBmTyp)
		Me._TbFf_TabPage3.Controls.Add(Me.Label20)
		Me._TbFf_TabPage3.Controls.Add(Me.Label19)
		Me._TbFf_TabPage3.Controls.Add(Me.Label18)
		Me._TbFf_TabPage3.Location = New System.Drawing.Point(4, 22)
		Me._TbFf_TabPage3.Name = "_TbFf_TabPage3"
		Me._TbFf_TabPage3.Size = New System.Drawing.Size(447, 222)
		Me._TbFf_TabPage3.TabIndex = 3
		Me._TbFf_TabPage3.Text = "BMP"
		'
		'BBmGet
		'
		Me.BBmGet.BackColor = System.Drawing.SystemColors.Control
		Me.BBmGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BBmGet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BBmGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BBmGet.Location = New System.Drawing.Point(360, 156)
		Me.BBmGet.Name = "BBmGet"
		Me.BBmGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BBmGet.Size = New System.Drawing.Size(81, 25)
		Me.BBmGet.TabIndex = 53
		Me.BBmGet.Text = "Get BMP"
		Me.BBmGet.UseVisualStyleBackColor = False
		'
		'BBmSet
		'
		Me.BBmSet.BackColor = System.Drawing.SystemColors.Control
		Me.BBmSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BBmSet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BBmSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BBmSet.Location = New System.Drawing.Point(360, 188)
		Me.BBmSet.Name = "BBmSet"
		Me.BBmSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BBmSet.Size = New System.Drawing.Size(81, 25)
		Me.BBmSet.TabIndex = 52
		Me.BBmSet.Text = "Set BMP"
		Me.BBmSet.UseVisualStyleBackColor = False
		'
		'TBmCrs
		'
		Me.TBmCrs.AcceptsReturn = True
		Me.TBmCrs.BackColor = System.Drawing.SystemColors.Window
		Me.TBmCrs.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TBmCrs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TBmCrs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TBmCrs.Location = New System.Drawing.Point(136, 99)
		Me.TBmCrs.MaxLength = 0
		Me.TBmCrs.Name = "TBmCrs"
		Me.TBmCrs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TBmCrs.Size = New System.Drawing.Size(53, 20)
		Me.TBmCrs.TabIndex = 51
		Me.TBmCrs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TBmBrs
		'
		Me.TBmBrs.AcceptsReturn = True
		Me.TBmBrs.BackColor = System.Drawing.SystemColors.Window
		Me.TBmBrs.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TBmBrs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TBmBrs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TBmBrs.Location = New System.Drawing.Point(136, 67)
		Me.TBmBrs.MaxLength = 0
		Me.TBmBrs.Name = "TBmBrs"
		Me.TBmBrs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TBmBrs.Size = New System.Drawing.Size(53, 20)
		Me.TBmBrs.TabIndex = 49
		Me.TBmBrs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'CBmTyp
		'
		Me.CBmTyp.BackColor = System.Drawing.SystemColors.Window
		Me.CBmTyp.Cursor = System.Windows.Forms.Cursors.Default
		Me.CBmTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CBmTyp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CBmTyp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CBmTyp.Items.AddRange(New Object() {"B & W", "16 colors", "Gray scale", "256 colors", "HI color"})
		Me.CBmTyp.Location = New System.Drawing.Point(136, 27)
		Me.CBmTyp.Name = "CBmTyp"
		Me.CBmTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CBmTyp.Size = New System.Drawing.Size(137, 22)
		Me.CBmTyp.TabIndex = 48
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.SystemColors.Control
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(24, 99)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(97, 17)
		Me.Label20.TabIndex = 50
		Me.Label20.Text = "Color resolution:"
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(24, 31)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(97, 17)
		Me.Label19.TabIndex = 47
		Me.Label19.Text = "Image type:"
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(24, 67)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(97, 17)
		Me.Label18.TabIndex = 46
		Me.Label18.Text = "B && W resolution:"
		'
		'_TbFf_TabPage4
		'
		Me._TbFf_TabPage4.Controls.Add(Me.CPcTyp)
		Me._TbFf_TabPage4.Controls.Add(Me.TPcBrs)
		Me._TbFf_TabPage4.Controls.Add(Me.TPcCrs)
		Me._TbFf_TabPage4.Controls.Add(Me.BPcSet)
		Me._TbFf_TabPage4.Controls.Add(Me.BPcGet)
		Me._TbFf_TabPage4.Controls.Add(Me.Label23)
		Me._TbFf_TabPage4.Controls.Add(Me.Label22)
		Me._TbFf_TabPage4.Controls.Add(Me.Label21)
		Me._TbFf_TabPage4.Location = New System.Drawing.Point(4, 22)
		Me._TbFf_TabPage4.Name = "_TbFf_TabPage4"
		Me._TbFf_TabPage4.Size = New System.Drawing.Size(447, 222)
		Me._TbFf_TabPage4.TabIndex = 4
		Me._TbFf_TabPage4.Text = "PCX"
		'
		'CPcTyp
		'
		Me.CPcTyp.BackColor = System.Drawing.SystemColors.Window
		Me.CPcTyp.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPcTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPcTyp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPcTyp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPcTyp.Items.AddRange(New Object() {"B & W", "16 colors", "Gray scale", "256 colors", "True color", "CMYK"})
		Me.CPcTyp.Location = New System.Drawing.Point(136, 27)
		Me.CPcTyp.Name = "CPcTyp"
		Me.CPcTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPcTyp.Size = New System.Drawing.Size(137, 22)
		Me.CPcTyp.TabIndex = 58
		'
		'TPcBrs
		'
		Me.TPcBrs.AcceptsReturn = True
		Me.TPcBrs.BackColor = System.Drawing.SystemColors.Window
		Me.TPcBrs.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPcBrs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TPcBrs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPcBrs.Location = New System.Drawing.Point(136, 67)
		Me.TPcBrs.MaxLength = 0
		Me.TPcBrs.Name = "TPcBrs"
		Me.TPcBrs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPcBrs.Size = New System.Drawing.Size(53, 20)
		Me.TPcBrs.TabIndex = 57
		Me.TPcBrs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TPcCrs
		'
		Me.TPcCrs.AcceptsReturn = True
		Me.TPcCrs.BackColor = System.Drawing.SystemColors.Window
		Me.TPcCrs.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPcCrs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TPcCrs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPcCrs.Location = New System.Drawing.Point(136, 99)
		Me.TPcCrs.MaxLength = 0
		Me.TPcCrs.Name = "TPcCrs"
		Me.TPcCrs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPcCrs.Size = New System.Drawing.Size(53, 20)
		Me.TPcCrs.TabIndex = 56
		Me.TPcCrs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'BPcSet
		'
		Me.BPcSet.BackColor = System.Drawing.SystemColors.Control
		Me.BPcSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BPcSet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BPcSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BPcSet.Location = New System.Drawing.Point(360, 188)
		Me.BPcSet.Name = "BPcSet"
		Me.BPcSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BPcSet.Size = New System.Drawing.Size(81, 25)
		Me.BPcSet.TabIndex = 55
		Me.BPcSet.Text = "Set PCX"
		Me.BPcSet.UseVisualStyleBackColor = False
		'
		'BPcGet
		'
		Me.BPcGet.BackColor = System.Drawing.SystemColors.Control
		Me.BPcGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BPcGet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BPcGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BPcGet.Location = New System.Drawing.Point(360, 156)
		Me.BPcGet.Name = "BPcGet"
		Me.BPcGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BPcGet.Size = New System.Drawing.Size(81, 25)
		Me.BPcGet.TabIndex = 54
		Me.BPcGet.Text = "Get PCX"
		Me.BPcGet.UseVisualStyleBackColor = False
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.SystemColors.Control
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(24, 67)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(97, 17)
		Me.Label23.TabIndex = 61
		Me.Label23.Text = "B && W resolution:"
		'
		'Label22
		'
		Me.Label22.BackColor = System.Drawing.SystemColors.Control
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(24, 31)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(97, 17)
		Me.Label22.TabIndex = 60
		Me.Label22.Text = "Image type:"
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.SystemColors.Control
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.Location = New System.Drawing.Point(24, 99)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(97, 17)
		Me.Label21.TabIndex = 59
		Me.Label21.Text = "Color resolution:"
		'
		'_TbFf_TabPage5
		'
		Me._TbFf_TabPage5.Controls.Add(Me.CPnTyp)
		Me._TbFf_TabPage5.Controls.Add(Me.TPnBrs)
		Me._TbFf_TabPage5.Controls.Add(Me.TPnCrs)
		Me._TbFf_TabPage5.Controls.Add(Me.BPnSet)
		Me._TbFf_TabPage5.Controls.Add(Me.BPnGet)
		Me._TbFf_TabPage5.Controls.Add(Me.Label26)
		Me._TbFf_TabPage5.Controls.Add(Me.Label25)
		Me._TbFf_TabPage5.Controls.Add(Me.Label24)
		Me._TbFf_TabPage5.Location = New System.Drawing.Point(4, 22)
		Me._TbFf_TabPage5.Name = "_TbFf_TabPage5"
		Me._TbFf_TabPage5.Size = New System.Drawing.Size(447, 222)
		Me._TbFf_TabPage5.TabIndex = 5
		Me._TbFf_TabPage5.Text = "PNG"
		'
		'CPnTyp
		'
		Me.CPnTyp.BackColor = System.Drawing.SystemColors.Window
		Me.CPnTyp.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPnTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPnTyp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPnTyp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPnTyp.Items.AddRange(New Object() {"B & W", "16 colors", "Gray scale", "256 colors", "True color"})
		Me.CPnTyp.Location = New System.Drawing.Point(136, 27)
		Me.CPnTyp.Name = "CPnTyp"
		Me.CPnTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPnTyp.Size = New System.Drawing.Size(137, 22)
		Me.CPnTyp.TabIndex = 66
		'
		'TPnBrs
		'
		Me.TPnBrs.AcceptsReturn = True
		Me.TPnBrs.BackColor = System.Drawing.SystemColors.Window
		Me.TPnBrs.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPnBrs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TPnBrs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPnBrs.Location = New System.Drawing.Point(136, 67)
		Me.TPnBrs.MaxLength = 0
		Me.TPnBrs.Name = "TPnBrs"
		Me.TPnBrs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPnBrs.Size = New System.Drawing.Size(53, 20)
		Me.TPnBrs.TabIndex = 65
		Me.TPnBrs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TPnCrs
		'
		Me.TPnCrs.AcceptsReturn = True
		Me.TPnCrs.BackColor = System.Drawing.SystemColors.Window
		Me.TPnCrs.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPnCrs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TPnCrs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPnCrs.Location = New System.Drawing.Point(136, 99)
		Me.TPnCrs.MaxLength = 0
		Me.TPnCrs.Name = "TPnCrs"
		Me.TPnCrs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPnCrs.Size = New System.Drawing.Size(53, 20)
		Me.TPnCrs.TabIndex = 64
		Me.TPnCrs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'BPnSet
		'
		Me.BPnSet.BackColor = System.Drawing.SystemColors.Control
		Me.BPnSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BPnSet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BPnSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BPnSet.Location = New System.Drawing.Point(360, 188)
		Me.BPnSet.Name = "BPnSet"
		Me.BPnSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BPnSet.Size = New System.Drawing.Size(81, 25)
		Me.BPnSet.TabIndex = 63
		Me.BPnSet.Text = "Set PNG"
		Me.BPnSet.UseVisualStyleBackColor = False
		'
		'BPnGet
		'
		Me.BPnGet.BackColor = System.Drawing.SystemColors.Control
		Me.BPnGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BPnGet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BPnGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BPnGet.Location = New System.Drawing.Point(360, 156)
		Me.BPnGet.Name = "BPnGet"
		Me.BPnGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BPnGet.Size = New System.Drawing.Size(81, 25)
		Me.BPnGet.TabIndex = 62
		Me.BPnGet.Text = "Get PNG"
		Me.BPnGet.UseVisualStyleBackColor = False
		'
		'Label26
		'
		Me.Label26.BackColor = System.Drawing.SystemColors.Control
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.Location = New System.Drawing.Point(24, 67)
		Me.Label26.Name = "Label26"
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label26.Size = New System.Drawing.Size(97, 17)
		Me.Label26.TabIndex = 69
		Me.Label26.Text = "B && W resolution:"
		'
		'Label25
		'
		Me.Label25.BackColor = System.Drawing.SystemColors.Control
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.Location = New System.Drawing.Point(24, 31)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(97, 17)
		Me.Label25.TabIndex = 68
		Me.Label25.Text = "Image type:"
		'
		'Label24
		'
		Me.Label24.BackColor = System.Drawing.SystemColors.Control
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.Location = New System.Drawing.Point(24, 99)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(97, 17)
		Me.Label24.TabIndex = 67
		Me.Label24.Text = "Color resolution:"
		'
		'_TbFf_TabPage6
		'
		Me._TbFf_TabPage6.Controls.Add(Me.CPlFmt)
		Me._TbFf_TabPage6.Controls.Add(Me.CPlGet)
		Me._TbFf_TabPage6.Controls.Add(Me.CPlSet)
		Me._TbFf_TabPage6.Controls.Add(Me.Label27)
		Me._TbFf_TabPage6.Location = New System.Drawing.Point(4, 22)
		Me._TbFf_TabPage6.Name = "_TbFf_TabPage6"
		Me._TbFf_TabPage6.Size = New System.Drawing.Size(447, 222)
		Me._TbFf_TabPage6.TabIndex = 6
		Me._TbFf_TabPage6.Text = "PCL"
		'
		'CPlFmt
		'
		Me.CPlFmt.BackColor = System.Drawing.SystemColors.Window
		Me.CPlFmt.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPlFmt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPlFmt.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPlFmt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPlFmt.Items.AddRange(New Object() {"B & W", "Color"})
		Me.CPlFmt.Location = New System.Drawing.Point(136, 27)
		Me.CPlFmt.Name = "CPlFmt"
		Me.CPlFmt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPlFmt.Size = New System.Drawing.Size(137, 22)
		Me.CPlFmt.TabIndex = 72
		'
		'CPlGet
		'
		Me.CPlGet.BackColor = System.Drawing.SystemColors.Control
		Me.CPlGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPlGet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPlGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPlGet.Location = New System.Drawing.Point(360, 156)
		Me.CPlGet.Name = "CPlGet"
		Me.CPlGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPlGet.Size = New System.Drawing.Size(81, 25)
		Me.CPlGet.TabIndex = 71
		Me.CPlGet.Text = "Get PCL"
		Me.CPlGet.UseVisualStyleBackColor = False
		'
		'CPlSet
		'
		Me.CPlSet.BackColor = System.Drawing.SystemColors.Control
		Me.CPlSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPlSet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPlSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPlSet.Location = New System.Drawing.Point(360, 188)
		Me.CPlSet.Name = "CPlSet"
		Me.CPlSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPlSet.Size = New System.Drawing.Size(81, 25)
		Me.CPlSet.TabIndex = 70
		Me.CPlSet.Text = "Set PCL"
		Me.CPlSet.UseVisualStyleBackColor = False
		'
		'Label27
		'
		Me.Label27.BackColor = System.Drawing.SystemColors.Control
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label27.Location = New System.Drawing.Point(24, 31)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(97, 17)
		Me.Label27.TabIndex = 73
		Me.Label27.Text = "Image type:"
		'
		'_TbFf_TabPage7
		'
		Me._TbFf_TabPage7.Controls.Add(Me.CPsSet)
		Me._TbFf_TabPage7.Controls.Add(Me.CPsGet)
		Me._TbFf_TabPage7.Controls.Add(Me.CPsLev)
		Me._TbFf_TabPage7.Controls.Add(Me.Label28)
		Me._TbFf_TabPage7.Location = New System.Drawing.Point(4, 22)
		Me._TbFf_TabPage7.Name = "_TbFf_TabPage7"
		Me._TbFf_TabPage7.Size = New System.Drawing.Size(447, 222)
		Me._TbFf_TabPage7.TabIndex = 7
		Me._TbFf_TabPage7.Text = "PS"
		'
		'CPsSet
		'
		Me.CPsSet.BackColor = System.Drawing.SystemColors.Control
		Me.CPsSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPsSet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPsSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPsSet.Location = New System.Drawing.Point(360, 188)
		Me.CPsSet.Name = "CPsSet"
		Me.CPsSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPsSet.Size = New System.Drawing.Size(81, 25)
		Me.CPsSet.TabIndex = 76
		Me.CPsSet.Text = "Set PS"
		Me.CPsSet.UseVisualStyleBackColor = False
		'
		'CPsGet
		'
		Me.CPsGet.BackColor = System.Drawing.SystemColors.Control
		Me.CPsGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPsGet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPsGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CPsGet.Location = New System.Drawing.Point(360, 156)
		Me.CPsGet.Name = "CPsGet"
		Me.CPsGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPsGet.Size = New System.Drawing.Size(81, 25)
		Me.CPsGet.TabIndex = 75
		Me.CPsGet.Text = "Get PS"
		Me.CPsGet.UseVisualStyleBackColor = False
		'
		'CPsLev
		'
		Me.CPsLev.BackColor = System.Drawing.SystemColors.Window
		Me.CPsLev.Cursor = System.Windows.Forms.Cursors.Default
		Me.CPsLev.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CPsLev.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CPsLev.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPsLev.Items.AddRange(New Object() {"1", "1.5", "2", "3"})
		Me.CPsLev.Location = New System.Drawing.Point(136, 27)
		Me.CPsLev.Name = "CPsLev"
		Me.CPsLev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPsLev.Size = New System.Drawing.Size(137, 22)
		Me.CPsLev.TabIndex = 74
		'
		'Label28
		'
		Me.Label28.BackColor = System.Drawing.SystemColors.Control
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label28.Location = New System.Drawing.Point(24, 31)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(97, 17)
		Me.Label28.TabIndex = 77
		Me.Label28.Text = "Language level:"
		'
		'_TbFf_TabPage8
		'
		Me._TbFf_TabPage8.Controls.Add(Me.CepLev)
		Me._TbFf_TabPage8.Controls.Add(Me.CEpGet)
		Me._TbFf_TabPage8.Controls.Add(Me.CEpSet)
		Me._TbFf_TabPage8.Controls.Add(Me.Label29)
		Me._TbFf_TabPage8.Location = New System.Drawing.Point(4, 22)
		Me._TbFf_TabPage8.Name = "_TbFf_TabPage8"
		Me._TbFf_TabPage8.Size = New System.Drawing.Size(447, 222)
		Me._TbFf_TabPage8.TabIndex = 8
		Me._TbFf_TabPage8.Text = "EPS"
		'
		'CepLev
		'
		Me.CepLev.BackColor = System.Drawing.SystemColors.Window
		Me.CepLev.Cursor = System.Windows.Forms.Cursors.Default
		Me.CepLev.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CepLev.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CepLev.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CepLev.Items.AddRange(New Object() {"1", "1.5", "2", "3"})
		Me.CepLev.Location = New System.Drawing.Point(136, 27)
		Me.CepLev.Name = "CepLev"
		Me.CepLev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CepLev.Size = New System.Drawing.Size(137, 22)
		Me.CepLev.TabIndex = 80
		'
		'CEpGet
		'
		Me.CEpGet.BackColor = System.Drawing.SystemColors.Control
		Me.CEpGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.CEpGet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CEpGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CEpGet.Location = New System.Drawing.Point(360, 156)
		Me.CEpGet.Name = "CEpGet"
		Me.CEpGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CEpGet.Size = New System.Drawing.Size(81, 25)
		Me.CEpGet.TabIndex = 79
		Me.CEpGet.Text = "Get EPS"
		Me.CEpGet.UseVisualStyleBackColor = False
		'
		'CEpSet
		'
		Me.CEpSet.BackColor = System.Drawing.SystemColors.Control
		Me.CEpSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.CEpSet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CEpSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CEpSet.Location = New System.Drawing.Point(360, 188)
		Me.CEpSet.Name = "CEpSet"
		Me.CEpSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CEpSet.Size = New System.Drawing.Size(81, 25)
		Me.CEpSet.TabIndex = 78
		Me.CEpSet.Text = "Set EPS"
		Me.CEpSet.UseVisualStyleBackColor = False
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.SystemColors.Control
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Location = New System.Drawing.Point(24, 31)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(97, 17)
		Me.Label29.TabIndex = 81
		Me.Label29.Text = "Language level:"
		'
		'_TbPg_TabPage4
		'
		Me._TbPg_TabPage4.Controls.Add(Me.Label15)
		Me._TbPg_TabPage4.Controls.Add(Me.Label16)
		Me._TbPg_TabPage4.Controls.Add(Me.Label17)
		Me._TbPg_TabPage4.Controls.Add(Me.CAcEna)
		Me._TbPg_TabPage4.Controls.Add(Me.CAcTyp)
		Me._TbPg_TabPage4.Controls.Add(Me.TAcPro)
		Me._TbPg_TabPage4.Controls.Add(Me.TAcCmd)
		Me._TbPg_TabPage4.Controls.Add(Me.CAcEve)
		Me._TbPg_TabPage4.Controls.Add(Me.BAcSet)
		Me._TbPg_TabPage4.Controls.Add(Me.BAcGet)
		Me._TbPg_TabPage4.Location = New System.Drawing.Point(4, 22)
		Me._TbPg_TabPage4.Name = "_TbPg_TabPage4"
		Me._TbPg_TabPage4.Size = New System.Drawing.Size(473, 267)
		Me._TbPg_TabPage4.TabIndex = 4
		Me._TbPg_TabPage4.Text = "Action"
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(28, 80)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(77, 17)
		Me.Label15.TabIndex = 37
		Me.Label15.Text = "Action type:"
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(28, 108)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(97, 17)
		Me.Label16.TabIndex = 39
		Me.Label16.Text = "Process:"
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(28, 136)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(97, 17)
		Me.Label17.TabIndex = 41
		Me.Label17.Text = "Command line:"
		'
		'CAcEna
		'
		Me.CAcEna.BackColor = System.Drawing.SystemColors.Control
		Me.CAcEna.Cursor = System.Windows.Forms.Cursors.Default
		Me.CAcEna.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CAcEna.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CAcEna.Location = New System.Drawing.Point(28, 48)
		Me.CAcEna.Name = "CAcEna"
		Me.CAcEna.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CAcEna.Size = New System.Drawing.Size(121, 25)
		Me.CAcEna.TabIndex = 35
		Me.CAcEna.Text = "Enable Action"
		Me.CAcEna.UseVisualStyleBackColor = False
		'
		'CAcTyp
		'
		Me.CAcTyp.BackColor = System.Drawing.SystemColors.Window
		Me.CAcTyp.Cursor = System.Windows.Forms.Cursors.Default
		Me.CAcTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CAcTyp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CAcTyp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CAcTyp.Items.AddRange(New Object() {"Execute process", "Launch the default viewer"})
		Me.CAcTyp.Location = New System.Drawing.Point(124, 76)
		Me.CAcTyp.Name = "CAcTyp"
		Me.CAcTyp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CAcTyp.Size = New System.Drawing.Size(145, 22)
		Me.CAcTyp.TabIndex = 36
		'
		'TAcPro
		'
		Me.TAcPro.AcceptsReturn = True
		Me.TAcPro.BackColor = System.Drawing.SystemColors.Window
		Me.TAcPro.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TAcPro.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TAcPro.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAcPro.Location = New System.Drawing.Point(124, 104)
		Me.TAcPro.MaxLength = 0
		Me.TAcPro.Name = "TAcPro"
		Me.TAcPro.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TAcPro.Size = New System.Drawing.Size(245, 20)
		Me.TAcPro.TabIndex = 38
		'
		'TAcCmd
		'
		Me.TAcCmd.AcceptsReturn = True
		Me.TAcCmd.BackColor = System.Drawing.SystemColors.Window
		Me.TAcCmd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TAcCmd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TAcCmd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TAcCmd.Location = New System.Drawing.Point(124, 132)
		Me.TAcCmd.MaxLength = 0
		Me.TAcCmd.Name = "TAcCmd"
		Me.TAcCmd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TAcCmd.Size = New System.Drawing.Size(245, 20)
		Me.TAcCmd.TabIndex = 40
		'
		'CAcEve
		'
		Me.CAcEve.BackColor = System.Drawing.SystemColors.Control
		Me.CAcEve.Cursor = System.Windows.Forms.Cursors.Default
		Me.CAcEve.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CAcEve.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CAcEve.Location = New System.Drawing.Point(28, 184)
		Me.CAcEve.Name = "CAcEve"
		Me.CAcEve.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CAcEve.Size = New System.Drawing.Size(233, 21)
		Me.CAcEve.TabIndex = 42
		Me.CAcEve.Text = "Fire events to connected applications"
		Me.CAcEve.UseVisualStyleBackColor = False
		'
		'BAcSet
		'
		Me.BAcSet.BackColor = System.Drawing.SystemColors.Control
		Me.BAcSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BAcSet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BAcSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BAcSet.Location = New System.Drawing.Point(384, 232)
		Me.BAcSet.Name = "BAcSet"
		Me.BAcSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BAcSet.Size = New System.Drawing.Size(81, 25)
		Me.BAcSet.TabIndex = 43
		Me.BAcSet.Text = "Set Action"
		Me.BAcSet.UseVisualStyleBackColor = False
		'
		'BAcGet
		'
		Me.BAcGet.BackColor = System.Drawing.SystemColors.Control
		Me.BAcGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BAcGet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BAcGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BAcGet.Location = New System.Drawing.Point(296, 232)
		Me.BAcGet.Name = "BAcGet"
		Me.BAcGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BAcGet.Size = New System.Drawing.Size(81, 25)
		Me.BAcGet.TabIndex = 44
		Me.BAcGet.Text = "Get Action"
		Me.BAcGet.UseVisualStyleBackColor = False
		'
		'_TbPg_TabPage5
		'
		Me._TbPg_TabPage5.Controls.Add(Me.Label55)
		Me._TbPg_TabPage5.Controls.Add(Me.BPlGet)
		Me._TbPg_TabPage5.Controls.Add(Me.BPlSet)
		Me._TbPg_TabPage5.Controls.Add(Me.ComboChains)
		Me._TbPg_TabPage5.Controls.Add(Me.BChainsMgr)
		Me._TbPg_TabPage5.Location = New System.Drawing.Point(4, 22)
		Me._TbPg_TabPage5.Name = "_TbPg_TabPage5"
		Me._TbPg_TabPage5.Size = New System.Drawing.Size(473, 267)
		Me._TbPg_TabPage5.TabIndex = 5
		Me._TbPg_TabPage5.Text = "Plug-ins"
		'
		'Label55
		'
		Me.Label55.BackColor = System.Drawing.SystemColors.Control
		Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label55.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label55.Location = New System.Drawing.Point(40, 96)
		Me.Label55.Name = "Label55"
		Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label55.Size = New System.Drawing.Size(89, 17)
		Me.Label55.TabIndex = 176
		Me.Label55.Text = "Current chain:"
		'
		'BPlGet
		'
		Me.BPlGet.BackColor = System.Drawing.SystemColors.Control
		Me.BPlGet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BPlGet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BPlGet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BPlGet.Location = New System.Drawing.Point(296, 232)
		Me.BPlGet.Name = "BPlGet"
		Me.BPlGet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BPlGet.Size = New System.Drawing.Size(81, 25)
		Me.BPlGet.TabIndex = 174
		Me.BPlGet.Text = "Get Plugins"
		Me.BPlGet.UseVisualStyleBackColor = False
		'
		'BPlSet
		'
		Me.BPlSet.BackColor = System.Drawing.SystemColors.Control
		Me.BPlSet.Cursor = System.Windows.Forms.Cursors.Default
		Me.BPlSet.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BPlSet.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BPlSet.Location = New System.Drawing.Point(384, 232)
		Me.BPlSet.Name = "BPlSet"
		Me.BPlSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BPlSet.Size = New System.Drawing.Size(81, 25)
		Me.BPlSet.TabIndex = 175
		Me.BPlSet.Text = "Set Plugins"
		Me.BPlSet.UseVisualStyleBackColor = False
		'
		'ComboChains
		'
		Me.ComboChains.BackColor = System.Drawing.SystemColors.Window
		Me.ComboChains.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboChains.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboChains.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboChains.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboChains.Location = New System.Drawing.Point(144, 96)
		Me.ComboChains.Name = "ComboChains"
		Me.ComboChains.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboChains.Size = New System.Drawing.Size(145, 22)
		Me.ComboChains.TabIndex = 177
		'
		'BChainsMgr
		'
		Me.BChainsMgr.BackColor = System.Drawing.SystemColors.Control
		Me.BChainsMgr.Cursor = System.Windows.Forms.Cursors.Default
		Me.BChainsMgr.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BChainsMgr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BChainsMgr.Location = New System.Drawing.Point(40, 232)
		Me.BChainsMgr.Name = "BChainsMgr"
		Me.BChainsMgr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BChainsMgr.Size = New System.Drawing.Size(105, 25)
		Me.BChainsMgr.TabIndex = 178
		Me.BChainsMgr.Text = "Chains manager..."
		Me.BChainsMgr.UseVisualStyleBackColor = False
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.ListBoxExtensions)
		Me.TabPage1.Controls.Add(Me.Label63)
		Me.TabPage1.Controls.Add(Me.TextBoxOutput)
		Me.TabPage1.Controls.Add(Me.TextBoxInput)
		Me.TabPage1.Controls.Add(Me.Label62)
		Me.TabPage1.Controls.Add(Me.Label61)
		Me.TabPage1.Controls.Add(Me.ButtonAOChange)
		Me.TabPage1.Controls.Add(Me.TextBoxAOValue)
		Me.TabPage1.Controls.Add(Me.Label58)
		Me.TabPage1.Controls.Add(Me.ListBoxAOProps)
		Me.TabPage1.Controls.Add(Me.Label57)
		Me.TabPage1.Controls.Add(Me.ButtonAddOns)
		Me.TabPage1.Controls.Add(Me.ListBoxAddOns)
		Me.TabPage1.Controls.Add(Me.Label56)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(473, 267)
		Me.TabPage1.TabIndex = 6
		Me.TabPage1.Text = "Add-Ons"
		Me.TabPage1.UseVisualStyleBackColor = True
		'
		'ListBoxExtensions
		'
		Me.ListBoxExtensions.FormattingEnabled = True
		Me.ListBoxExtensions.ItemHeight = 14
		Me.ListBoxExtensions.Location = New System.Drawing.Point(23, 118)
		Me.ListBoxExtensions.Name = "ListBoxExtensions"
		Me.ListBoxExtensions.Size = New System.Drawing.Size(120, 130)
		Me.ListBoxExtensions.TabIndex = 8
		'
		'Label63
		'
		Me.Label63.AutoSize = True
		Me.Label63.Location = New System.Drawing.Point(20, 101)
		Me.Label63.Name = "Label63"
		Me.Label63.Size = New System.Drawing.Size(57, 14)
		Me.Label63.TabIndex = 7
		Me.Label63.Text = "Extension:"
		'
		'TextBoxOutput
		'
		Me.TextBoxOutput.Location = New System.Drawing.Point(404, 44)
		Me.TextBoxOutput.Name = "TextBoxOutput"
		Me.TextBoxOutput.ReadOnly = True
		Me.TextBoxOutput.Size = New System.Drawing.Size(51, 20)
		Me.TextBoxOutput.TabIndex = 6
		'
		'TextBoxInput
		'
		Me.TextBoxInput.Location = New System.Drawing.Point(404, 18)
		Me.TextBoxInput.Name = "TextBoxInput"
		Me.TextBoxInput.ReadOnly = True
		Me.TextBoxInput.Size = New System.Drawing.Size(51, 20)
		Me.TextBoxInput.TabIndex = 4
		'
		'Label62
		'
		Me.Label62.AutoSize = True
		Me.Label62.Location = New System.Drawing.Point(299, 47)
		Me.Label62.Name = "Label62"
		Me.Label62.Size = New System.Drawing.Size(92, 14)
		Me.Label62.TabIndex = 5
		Me.Label62.Text = "Output extension:"
		'
		'Label61
		'
		Me.Label61.AutoSize = True
		Me.Label61.Location = New System.Drawing.Point(299, 21)
		Me.Label61.Name = "Label61"
		Me.Label61.Size = New System.Drawing.Size(83, 14)
		Me.Label61.TabIndex = 3
		Me.Label61.Text = "Input extension:"
		'
		'ButtonAOChange
		'
		Me.ButtonAOChange.Location = New System.Drawing.Point(302, 144)
		Me.ButtonAOChange.Name = "ButtonAOChange"
		Me.ButtonAOChange.Size = New System.Drawing.Size(120, 23)
		Me.ButtonAOChange.TabIndex = 13
		Me.ButtonAOChange.Text = "Change value"
		Me.ButtonAOChange.UseVisualStyleBackColor = True
		'
		'TextBoxAOValue
		'
		Me.TextBoxAOValue.Location = New System.Drawing.Point(302, 118)
		Me.TextBoxAOValue.Name = "TextBoxAOValue"
		Me.TextBoxAOValue.Size = New System.Drawing.Size(153, 20)
		Me.TextBoxAOValue.TabIndex = 12
		'
		'Label58
		'
		Me.Label58.AutoSize = True
		Me.Label58.Location = New System.Drawing.Point(299, 101)
		Me.Label58.Name = "Label58"
		Me.Label58.Size = New System.Drawing.Size(37, 14)
		Me.Label58.TabIndex = 11
		Me.Label58.Text = "Value:"
		'
		'ListBoxAOProps
		'
		Me.ListBoxAOProps.FormattingEnabled = True
		Me.ListBoxAOProps.ItemHeight = 14
		Me.ListBoxAOProps.Location = New System.Drawing.Point(161, 118)
		Me.ListBoxAOProps.Name = "ListBoxAOProps"
		Me.ListBoxAOProps.Size = New System.Drawing.Size(120, 130)
		Me.ListBoxAOProps.TabIndex = 10
		'
		'Label57
		'
		Me.Label57.AutoSize = True
		Me.Label57.Location = New System.Drawing.Point(158, 101)
		Me.Label57.Name = "Label57"
		Me.Label57.Size = New System.Drawing.Size(59, 14)
		Me.Label57.TabIndex = 9
		Me.Label57.Text = "Properties:"
		'
		'ButtonAddOns
		'
		Me.ButtonAddOns.Location = New System.Drawing.Point(20, 18)
		Me.ButtonAddOns.Name = "ButtonAddOns"
		Me.ButtonAddOns.Size = New System.Drawing.Size(101, 23)
		Me.ButtonAddOns.TabIndex = 0
		Me.ButtonAddOns.Text = "Get add-ons"
		Me.ButtonAddOns.UseVisualStyleBackColor = True
		'
		'ListBoxAddOns
		'
		Me.ListBoxAddOns.FormattingEnabled = True
		Me.ListBoxAddOns.ItemHeight = 14
		Me.ListBoxAddOns.Location = New System.Drawing.Point(192, 18)
		Me.ListBoxAddOns.Name = "ListBoxAddOns"
		Me.ListBoxAddOns.Size = New System.Drawing.Size(97, 60)
		Me.ListBoxAddOns.TabIndex = 2
		'
		'Label56
		'
		Me.Label56.AutoSize = True
		Me.Label56.Location = New System.Drawing.Point(140, 22)
		Me.Label56.Name = "Label56"
		Me.Label56.Size = New System.Drawing.Size(52, 14)
		Me.Label56.TabIndex = 1
		Me.Label56.Text = "Add-ons:"
		'
		'LPrinters
		'
		Me.LPrinters.BackColor = System.Drawing.SystemColors.Window
		Me.LPrinters.Cursor = System.Windows.Forms.Cursors.Default
		Me.LPrinters.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LPrinters.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LPrinters.IntegralHeight = False
		Me.LPrinters.ItemHeight = 14
		Me.LPrinters.Location = New System.Drawing.Point(32, 32)
		Me.LPrinters.Name = "LPrinters"
		Me.LPrinters.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LPrinters.Size = New System.Drawing.Size(137, 59)
		Me.LPrinters.Sorted = True
		Me.LPrinters.TabIndex = 0
		'
		'Label30
		'
		Me.Label30.BackColor = System.Drawing.SystemColors.Control
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Location = New System.Drawing.Point(204, 12)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(121, 21)
		Me.Label30.TabIndex = 83
		Me.Label30.Text = "eDoc events"
		'
		'Line1
		'
		Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.Location = New System.Drawing.Point(8, 232)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(480, 1)
		Me.Line1.TabIndex = 174
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(32, 12)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(121, 21)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "eDoc printers"
		'
		'eDocPrintProForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(497, 548)
		Me.Controls.Add(Me.BApply)
		Me.Controls.Add(Me.BGet)
		Me.Controls.Add(Me.BRead)
		Me.Controls.Add(Me.BSave)
		Me.Controls.Add(Me.TEvents)
		Me.Controls.Add(Me.TbPgAddOns)
		Me.Controls.Add(Me.LPrinters)
		Me.Controls.Add(Me.Label30)
		Me.Controls.Add(Me.Line1)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "eDocPrintProForm"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "eDoc Print pro VB Sample"
		Me.TbPgAddOns.ResumeLayout(False)
		Me._TbPg_TabPage0.ResumeLayout(False)
		Me._TbPg_TabPage0.PerformLayout()
		Me._TbPg_TabPage1.ResumeLayout(False)
		Me._TbPg_TabPage1.PerformLayout()
		Me._TbPg_TabPage2.ResumeLayout(False)
		Me._TbPg_TabPage2.PerformLayout()
		Me._TbPg_TabPage3.ResumeLayout(False)
		Me.TbFf.ResumeLayout(False)
		Me._TbFf_TabPage0.ResumeLayout(False)
		Me.SSTab1.ResumeLayout(False)
		Me._SSTab1_TabPage0.ResumeLayout(False)
		Me._SSTab1_TabPage1.ResumeLayout(False)
		Me.SSTab2.ResumeLayout(False)
		Me._SSTab2_TabPage0.ResumeLayout(False)
		Me._SSTab2_TabPage0.PerformLayout()
		Me._SSTab2_TabPage1.ResumeLayout(False)
		Me._SSTab2_TabPage1.PerformLayout()
		Me._SSTab2_TabPage2.ResumeLayout(False)
		Me._SSTab2_TabPage2.PerformLayout()
		Me._SSTab1_TabPage2.ResumeLayout(False)
		Me._SSTab1_TabPage3.ResumeLayout(False)
		Me._TbFf_TabPage1.ResumeLayout(False)
		Me._TbFf_TabPage1.PerformLayout()
		Me._TbFf_TabPage2.ResumeLayout(False)
		Me._TbFf_TabPage2.PerformLayout()
		Me._TbFf_TabPage3.ResumeLayout(False)
		Me._TbFf_TabPage3.PerformLayout()
		Me._TbFf_TabPage4.ResumeLayout(False)
		Me._TbFf_TabPage4.PerformLayout()
		Me._TbFf_TabPage5.ResumeLayout(False)
		Me._TbFf_TabPage5.PerformLayout()
		Me._TbFf_TabPage6.ResumeLayout(False)
		Me._TbFf_TabPage7.ResumeLayout(False)
		Me._TbFf_TabPage8.ResumeLayout(False)
		Me._TbPg_TabPage4.ResumeLayout(False)
		Me._TbPg_TabPage4.PerformLayout()
		Me._TbPg_TabPage5.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.TabPage1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
