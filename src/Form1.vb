' Hosts a Windows Forms window and doubles as the program's entry point. Main builds the form and
' hands it to Application.Run, which runs the message loop until the form closes. The constructor
' turns on visual styles before InitializeComponent builds the controls, and Dispose releases the
' components container when the form is torn down. The fields hold the labels, text boxes, combo
' boxes, radio buttons, list box, group boxes and button that the form shows. Declaring them
' WithEvents lets event handlers attach to them through Handles clauses.
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The attribute puts the main thread in a single-threaded apartment, which Windows Forms needs
	''' for COM-based features such as the clipboard, drag and drop and common dialogs.
	''' </summary>
	<STAThread()> _
	Public Shared Sub Main()
		' Run blocks until this form closes, so Main, and with it the process, ends when the form
		' is closed.
		Application.Run(New Form1())
	End Sub

	Public Sub New()
		' Visual styles must be enabled before any control handle is created, so this call has to
		' come ahead of InitializeComponent; if it ran later, controls already created would keep
		' the classic look.
		Application.EnableVisualStyles()
		InitializeComponent()
	End Sub

	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' disposing is True only on an explicit Dispose call, not during finalization, so only
		' then is it valid to touch other managed objects; the Nothing check covers a form whose
		' container was never created.
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		' The base call runs in both paths so the form's own window handle and resources are freed
		' even when components is Nothing.
		MyBase.Dispose(disposing)
	End Sub

	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents lblgewverh As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents txtTKmet As System.Windows.Forms.TextBox
	Friend WithEvents txtTKkrist As System.Windows.Forms.TextBox
	Friend WithEvents txtTKdeut As System.Windows.Forms.TextBox
	Friend WithEvents lblErg2 As System.Windows.Forms.Label
	Friend WithEvents lblErg1 As System.Windows.Forms.Label
	Friend WithEvents txtVmet As System.Windows.Forms.TextBox
	Friend WithEvents cmbVerh As System.Windows.Forms.ComboBox
	Friend WithEvents txtVdeut As System.Windows.Forms.TextBox
	Friend WithEvents txtVkrist As System.Windows.Forms.TextBox
	Friend WithEvents txtEing As System.Windows.Forms.TextBox
	Friend WithEvents txtErg2 As System.Windows.Forms.TextBox
	Friend WithEvents txtErg1 As System.Windows.Forms.TextBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents cmbRes As System.Windows.Forms.ComboBox
	Friend WithEvents lblBTranse As System.Windows.Forms.Label
	Friend WithEvents lblBtransl As System.Windows.Forms.Label
	Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
	Friend WithEvents txtForschung As System.Windows.Forms.TextBox
	Friend WithEvents txtRaumsch As System.Windows.Forms.TextBox
	Friend WithEvents txtNani As System.Windows.Forms.TextBox
	Friend WithEvents txtRobot As System.Windows.Forms.TextBox
	Friend WithEvents txtStufe As System.Windows.Forms.TextBox
	Friend WithEvents radGebäude As System.Windows.Forms.RadioButton
	Friend WithEvents radForschung As System.Windows.Forms.RadioButton
	Friend WithEvents radFlotte As System.Windows.Forms.RadioButton
	Friend WithEvents RatVerteidigung As System.Windows.Forms.RadioButton
	Friend WithEvents lstAuswahl As System.Windows.Forms.ListBox
	Friend WithEvents lblProdzeit As System.Windows.Forms.Label
	Friend WithEvents lblKMet As System.Windows.Forms.Label
	Friend WithEvents lblKKrist As System.Windows.Forms.Label
	Friend WithEvents lblKDeut As System.Windows.Forms.Label
	Friend WithEvents lblTKSum As System.Windows.Forms.Label
	Friend WithEvents lblTKbtrans As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents cmdTKberech As System.Windows.Forms.Button
	Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label

End Class
