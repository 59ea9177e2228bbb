' Declares the form's controls as fields, with WithEvents on those whose events can be bound by
' Handles clauses, and keeps private references to page objects, an add-ons manager and a string;
' Option Strict Off permits implicit narrowing conversions and late binding across the class.
Option Strict Off
Option Explicit On
Imports EDocPort
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class eDocPrintProForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public CDlgOpen As System.Windows.Forms.OpenFileDialog
	Public CDlgSave As System.Windows.Forms.SaveFileDialog
	''' <summary>
	''' Declared WithEvents so a method with a Handles clause on this field is attached and detached
	''' automatically whenever the field is reassigned.
	''' </summary>
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
#End Region
	Friend WithEvents ButtonAddOns As System.Windows.Forms.Button
	Friend WithEvents ListBoxAddOns As System.Windows.Forms.ListBox
	Friend WithEvents Label56 As System.Windows.Forms.Label
	Friend WithEvents ListBoxAOProps As System.Windows.Forms.ListBox
	Friend WithEvents Label57 As System.Windows.Forms.Label
	Friend WithEvents TextBoxAOValue As System.Windows.Forms.TextBox
	Friend WithEvents Label58 As System.Windows.Forms.Label
	Friend WithEvents ButtonAOChange As System.Windows.Forms.Button
	Friend WithEvents TextBoxEsf As System.Windows.Forms.TextBox
	Friend WithEvents TextBoxFolder As System.Windows.Forms.TextBox
	Friend WithEvents CTiffSp As System.Windows.Forms.CheckBox
	Friend WithEvents ListBoxExtensions As System.Windows.Forms.ListBox
	Friend WithEvents Label63 As System.Windows.Forms.Label
	Friend WithEvents TextBoxOutput As System.Windows.Forms.TextBox
	Friend WithEvents TextBoxInput As System.Windows.Forms.TextBox
	Friend WithEvents Label62 As System.Windows.Forms.Label
	Friend WithEvents Label61 As System.Windows.Forms.Label

#Region "Added variables"

    ''' <summary>
    ''' Each page field starts as Nothing, so any member using it must run after it is assigned.
    ''' </summary>
    Private LayPg As LayoutPage
    Private DocPg As DocumentPage
    Private DstPg As DestinationPage
    Private ActPg As ActionPage
    Private PdfPg As PdfPage
    Private PlgPg As PluginsPage
    Private AOMgr As AddonsManager

    ''' <summary>
    ''' Also Nothing until first assigned, not an empty string.
    ''' </summary>
    Private xmlString As String

#End Region

End Class
