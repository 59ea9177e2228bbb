' Builds the form by running the base Form constructor and then the designer's InitializeComponent
' call. On disposal it releases the components container before handing cleanup to the base class.
' The rest of the class declares the form's buttons, combo boxes, text boxes, check boxes, labels
' and tab pages as public WithEvents fields, so handlers with Handles clauses can bind to them.
' Every field starts as Nothing, and nothing in the constructor assigns one before
' InitializeComponent runs, so code that touches a control must come after that call.
Partial Class eDocPrintProForm
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		' The base Form constructor has to finish before InitializeComponent, so the form object
		' is fully set up before any designer code works on it.
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is False when the call comes from a finalizer, and then other managed objects
		' may already be finalized, so the components container is touched only on the True path.
		If Disposing Then
			' components can be Nothing, and this check keeps components.Dispose from throwing a
			' NullReferenceException in that case.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' This runs whether Disposing is True or False, so the base Form does its own cleanup on
		' both paths, even when components was Nothing.
		MyBase.Dispose(Disposing)
	End Sub
	''' <summary>
	''' WithEvents lets a method declared with Handles BApply.Click bind without an explicit
	''' AddHandler. Because the field is Public, assigning a new Button to it moves every Handles
	''' subscription to the new instance and detaches the old one.
	''' </summary>
	Public WithEvents BApply As System.Windows.Forms.Button
	Public WithEvents BGet As System.Windows.Forms.Button
	Public WithEvents BRead As System.Windows.Forms.Button
	Public WithEvents BSave As System.Windows.Forms.Button
	Public WithEvents TEvents As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents LSize As System.Windows.Forms.Label
	Public WithEvents Label49 As System.Windows.Forms.Label
	Public WithEvents Label50 As System.Windows.Forms.Label
	Public WithEvents CPgSiz As System.Windows.Forms.ComboBox
	Public WithEvents CPgShe As System.Windows.Forms.ComboBox
	Public WithEvents CPgOri As System.Windows.Forms.ComboBox
	Public WithEvents CPgOrd As System.Windows.Forms.ComboBox
	Public WithEvents BSetLay As System.Windows.Forms.Button
	Public WithEvents BGetLay As System.Windows.Forms.Button
	Public WithEvents CPgRes As System.Windows.Forms.ComboBox
	Public WithEvents BDelPs As System.Windows.Forms.Button
	Public WithEvents BNewPs As System.Windows.Forms.Button
	Public WithEvents CPgCol As System.Windows.Forms.ComboBox
	Public WithEvents ApplicationSettings As System.Windows.Forms.CheckBox
	''' <summary>
	''' Declaring a TabPage field places nothing on it; a control shows on the page only once it is
	''' added to that page's Controls collection.
	''' </summary>
	Public WithEvents _TbPg_TabPage0 As System.Windows.Forms.TabPage
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label51 As System.Windows.Forms.Label
	Public WithEvents Label52 As System.Windows.Forms.Label
	Public WithEvents Label53 As System.Windows.Forms.Label
	Public WithEvents Label54 As System.Windows.Forms.Label
	Public WithEvents BSetDoc As System.Windows.Forms.Button
	Public WithEvents BGetDoc As System.Windows.Forms.Button
	Public WithEvents CPpMet As System.Windows.Forms.ComboBox
	Public WithEvents CPpInt As System.Windows.Forms.ComboBox
	Public WithEvents CPpFon As System.Windows.Forms.ComboBox
	Public WithEvents CPpOut As System.Windows.Forms.ComboBox
	Public WithEvents CPpDow As System.Windows.Forms.ComboBox
	Public WithEvents TPpSca As System.Windows.Forms.TextBox
	Public WithEvents CPpLan As System.Windows.Forms.ComboBox
	Public WithEvents CPpMir As System.Windows.Forms.CheckBox
	Public WithEvents CPpErr As System.Windows.Forms.CheckBox
	Public WithEvents _TbPg_TabPage1 As System.Windows.Forms.TabPage
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents CDsTyp As System.Windows.Forms.ComboBox
	Public WithEvents CDsAscii As System.Windows.Forms.CheckBox
	Public WithEvents CDsMod As System.Windows.Forms.ComboBox
	Public WithEvents TDsFol As System.Windows.Forms.TextBox
	Public WithEvents TDsFil As System.Windows.Forms.TextBox
	Public WithEvents TDsCnt As System.Windows.Forms.TextBox
	Public WithEvents CDsExi As System.Windows.Forms.ComboBox
	Public WithEvents BDsGet As System.Windows.Forms.Button
	Public WithEvents BDsSet As System.Windows.Forms.Button
	Public WithEvents _TbPg_TabPage2 As System.Windows.Forms.TabPage
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents Label43 As System.Windows.Forms.Label
	Public WithEvents Label44 As System.Windows.Forms.Label
	Public WithEvents CPdCom As System.Windows.Forms.ComboBox
	Public WithEvents CPdRot As System.Windows.Forms.ComboBox
	Public WithEvents CPdOvp As System.Windows.Forms.ComboBox
	Public WithEvents CPdWeb As System.Windows.Forms.CheckBox
	Public WithEvents CPdAsc As System.Windows.Forms.CheckBox
	Public WithEvents CPdfA As System.Windows.Forms.CheckBox
	Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
	Public WithEvents CPdCPg As System.Windows.Forms.CheckBox
	Public WithEvents Label45 As System.Windows.Forms.Label
	Public WithEvents CPdBCo As System.Windows.Forms.CheckBox
	Public WithEvents CPdBCp As System.Windows.Forms.ComboBox
	Public WithEvents CPdBRe As System.Windows.Forms.CheckBox
	Public WithEvents CPdBRs As System.Windows.Forms.ComboBox
	Public WithEvents TPdBRs As System.Windows.Forms.TextBox
	Public WithEvents _SSTab2_TabPage0 As System.Windows.Forms.TabPage
	Public WithEvents Label46 As System.Windows.Forms.Label
	Public WithEvents CPdGCo As System.Windows.Forms.CheckBox
	Public WithEvents CPdGCp As System.Windows.Forms.ComboBox
	Public WithEvents CPdGRe As System.Windows.Forms.CheckBox
	Public WithEvents CPdGRs As System.Windows.Forms.ComboBox
	Public WithEvents TPdGRs As System.Windows.Forms.TextBox
	Public WithEvents _SSTab2_TabPage1 As System.Windows.Forms.TabPage
	''' <summary>
	''' Like every field above, this one is Public, so other classes can read or replace it
	''' directly, and replacing it rebinds its Handles subscriptions.
	''' </summary>
	Public WithEvents Label47 As System.Windows.Forms.Label
#End Region 
End Class
