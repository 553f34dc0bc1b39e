' Declares, for the Windows Forms window Form1, a set of its control fields: text boxes, labels,
' group boxes, a list box, a radio button and a combo box, each held in a Friend WithEvents field.
' Because the class is Partial, these fields join the other Form1 declarations in one class, and
' any method with a Handles clause naming one of them is attached to that control's events. Each
' field holds Nothing until a control object is assigned to it. Assigning a different control to a
' WithEvents field moves those handlers to the new object. Option Strict Off allows late binding
' and implicit narrowing conversions in this file's code.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' The Plan, Sys and Gala text boxes each come in a numbered set from 1 to 9. The mixed
	''' declaration order has no effect on the class or on how the fields behave.
	''' </summary>
	Friend WithEvents txtPlan1 As System.Windows.Forms.TextBox
	Friend WithEvents txtSys1 As System.Windows.Forms.TextBox
	Friend WithEvents txtGala1 As System.Windows.Forms.TextBox
	Friend WithEvents txtGala9 As System.Windows.Forms.TextBox
	Friend WithEvents txtGala8 As System.Windows.Forms.TextBox
	Friend WithEvents txtGala7 As System.Windows.Forms.TextBox
	Friend WithEvents txtGala6 As System.Windows.Forms.TextBox
	Friend WithEvents txtGala5 As System.Windows.Forms.TextBox
	Friend WithEvents txtGala4 As System.Windows.Forms.TextBox
	Friend WithEvents txtGala3 As System.Windows.Forms.TextBox
	Friend WithEvents txtGala2 As System.Windows.Forms.TextBox
	Friend WithEvents txtPlan9 As System.Windows.Forms.TextBox
	Friend WithEvents txtSys9 As System.Windows.Forms.TextBox
	Friend WithEvents txtPlan8 As System.Windows.Forms.TextBox
	Friend WithEvents txtSys8 As System.Windows.Forms.TextBox
	Friend WithEvents txtPlan7 As System.Windows.Forms.TextBox
	Friend WithEvents txtSys7 As System.Windows.Forms.TextBox
	Friend WithEvents txtPlan6 As System.Windows.Forms.TextBox
	Friend WithEvents txtSys6 As System.Windows.Forms.TextBox
	Friend WithEvents txtPlan5 As System.Windows.Forms.TextBox
	Friend WithEvents txtSys5 As System.Windows.Forms.TextBox
	Friend WithEvents txtPlan4 As System.Windows.Forms.TextBox
	Friend WithEvents txtSys4 As System.Windows.Forms.TextBox
	Friend WithEvents txtPlan3 As System.Windows.Forms.TextBox
	Friend WithEvents txtSys3 As System.Windows.Forms.TextBox
	Friend WithEvents txtPlan2 As System.Windows.Forms.TextBox
	Friend WithEvents txtSys2 As System.Windows.Forms.TextBox
	Friend WithEvents Label96 As System.Windows.Forms.Label
	Friend WithEvents Label97 As System.Windows.Forms.Label
	Friend WithEvents Label98 As System.Windows.Forms.Label
	Friend WithEvents Label99 As System.Windows.Forms.Label
	Friend WithEvents Label101 As System.Windows.Forms.Label
	Friend WithEvents Label102 As System.Windows.Forms.Label
	Friend WithEvents Label103 As System.Windows.Forms.Label
	Friend WithEvents Label110 As System.Windows.Forms.Label
	Friend WithEvents Label114 As System.Windows.Forms.Label
	Friend WithEvents Label115 As System.Windows.Forms.Label
	Friend WithEvents Label116 As System.Windows.Forms.Label
	Friend WithEvents Label117 As System.Windows.Forms.Label
	Friend WithEvents Label119 As System.Windows.Forms.Label
	Friend WithEvents Label120 As System.Windows.Forms.Label
	Friend WithEvents Label121 As System.Windows.Forms.Label
	Friend WithEvents Label122 As System.Windows.Forms.Label
	Friend WithEvents Label123 As System.Windows.Forms.Label
	Friend WithEvents Label124 As System.Windows.Forms.Label
	Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
	Friend WithEvents Label134 As System.Windows.Forms.Label
	Friend WithEvents Label135 As System.Windows.Forms.Label
	Friend WithEvents Label136 As System.Windows.Forms.Label
	''' <summary>
	''' Despite its txt prefix, txtbla is declared as a Label, so it shows text but takes no typed
	''' input.
	''' </summary>
	Friend WithEvents txtbla As System.Windows.Forms.Label
	Friend WithEvents Label138 As System.Windows.Forms.Label
	Friend WithEvents Label139 As System.Windows.Forms.Label
	Friend WithEvents Label140 As System.Windows.Forms.Label
	Friend WithEvents Label141 As System.Windows.Forms.Label
	Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
	''' <summary>
	''' Being WithEvents, the list box can raise selection events to any handler that names it.
	''' </summary>
	Friend WithEvents lstEAusw1 As System.Windows.Forms.ListBox
	Friend WithEvents txtGalas As System.Windows.Forms.TextBox
	Friend WithEvents txtSyss As System.Windows.Forms.TextBox
	Friend WithEvents txtPlans As System.Windows.Forms.TextBox
	Friend WithEvents txtFVerb As System.Windows.Forms.TextBox
	Friend WithEvents txtFImp As System.Windows.Forms.TextBox
	Friend WithEvents txtFHyper As System.Windows.Forms.TextBox
	''' <summary>
	''' ratMond is the only RadioButton declared here. Radio buttons that share a container clear
	''' one another when one is checked.
	''' </summary>
	Friend WithEvents ratMond As System.Windows.Forms.RadioButton
	Friend WithEvents cmbFproz As System.Windows.Forms.ComboBox
	Friend WithEvents Label156 As System.Windows.Forms.Label
	Friend WithEvents txtPtage As System.Windows.Forms.TextBox
	''' <summary>
	''' The lblProdBP fields are Labels, so code can display values in them but users cannot edit
	''' them.
	''' </summary>
	Friend WithEvents lblProdBP9 As System.Windows.Forms.Label
	Friend WithEvents lblProdBP8 As System.Windows.Forms.Label
	Friend WithEvents lblProdBP7 As System.Windows.Forms.Label
	Friend WithEvents lblProdBP6 As System.Windows.Forms.Label
	Friend WithEvents lblProdBP5 As System.Windows.Forms.Label
	Friend WithEvents lblProdBP4 As System.Windows.Forms.Label
	Friend WithEvents lblProdBP3 As System.Windows.Forms.Label
	Friend WithEvents lblProdBP2 As System.Windows.Forms.Label
	Friend WithEvents lblProdBP1 As System.Windows.Forms.Label
	''' <summary>
	''' txtProdSo7 to txtProdSo9 are TextBoxes, unlike the lblProdBP Labels above, so users can type
	''' into these.
	''' </summary>
	Friend WithEvents txtProdSo9 As System.Windows.Forms.TextBox
	Friend WithEvents txtProdSo8 As System.Windows.Forms.TextBox
	Friend WithEvents txtProdSo7 As System.Windows.Forms.TextBox
End Class
