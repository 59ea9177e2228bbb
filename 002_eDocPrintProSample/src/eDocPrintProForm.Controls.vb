' Declares the form's controls as public WithEvents fields, so any method with a Handles clause
' naming one of them is hooked to that control's events once a control object is assigned to the
' field. Option Strict Off lets code in this class use late binding and implicit narrowing
' conversions.
Option Strict Off
Option Explicit On

Partial Friend Class eDocPrintProForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Each field starts as Nothing; assigning a new control moves Handles-clause handlers from the
	''' old object to the new one.
	''' </summary>
	Public WithEvents CPsLev As System.Windows.Forms.ComboBox
	Public WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Names starting with an underscore are still Public, so the underscore does not limit access.
    ''' </summary>
    Public WithEvents _TbFf_TabPage7 As System.Windows.Forms.TabPage
    Public WithEvents CepLev As System.Windows.Forms.ComboBox
    Public WithEvents CEpGet As System.Windows.Forms.Button
    Public WithEvents CEpSet As System.Windows.Forms.Button

    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents _TbFf_TabPage8 As System.Windows.Forms.TabPage
    Public WithEvents TbFf As System.Windows.Forms.TabControl
    Public WithEvents _TbPg_TabPage3 As System.Windows.Forms.TabPage

    Public WithEvents Label15 As System.Windows.Forms.Label

    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents CAcEna As System.Windows.Forms.CheckBox

    Public WithEvents CAcTyp As System.Windows.Forms.ComboBox

    Public WithEvents TAcPro As System.Windows.Forms.TextBox

    Public WithEvents TAcCmd As System.Windows.Forms.TextBox
    Public WithEvents CAcEve As System.Windows.Forms.CheckBox
    Public WithEvents BAcSet As System.Windows.Forms.Button
    Public WithEvents BAcGet As System.Windows.Forms.Button
    Public WithEvents _TbPg_TabPage4 As System.Windows.Forms.TabPage

    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents BPlGet As System.Windows.Forms.Button
    Public WithEvents BPlSet As System.Windows.Forms.Button
    Public WithEvents ComboChains As System.Windows.Forms.ComboBox
    Public WithEvents BChainsMgr As System.Windows.Forms.Button
    Public WithEvents _TbPg_TabPage5 As System.Windows.Forms.TabPage
    Public WithEvents TbPgAddOns As System.Windows.Forms.TabControl

    Public WithEvents LPrinters As System.Windows.Forms.ListBox
    Public WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' Line1 is declared as a Label, so it has only Label members.
    ''' </summary>
    Public WithEvents Line1 As System.Windows.Forms.Label

    Public WithEvents Label1 As System.Windows.Forms.Label
End Class
