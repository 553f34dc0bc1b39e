' Declares part of the controls of the Form1 window as form-level fields: labels, radio buttons,
' text boxes, check boxes and menu items. Each field is Friend WithEvents, so methods of Form1 can
' attach to its events with Handles clauses, and other code in the same assembly can read or
' change the control. The fields only hold references; nothing here creates, sizes or places a
' control. Option Strict Off permits late binding and implicit narrowing conversions in this file,
' and Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Resources
Imports System.Data.OleDb

Partial Public Class Form1
	Inherits System.Windows.Forms.Form
#Region "Vom Designer generierter Code"
	Friend WithEvents Label363 As System.Windows.Forms.Label
	Friend WithEvents Label364 As System.Windows.Forms.Label
	''' <summary>
	''' In Windows Forms, radio buttons are mutually exclusive only within the same parent
	''' container, so whether radFStart and radFZiel, or radFMond and radFPlan, exclude each other
	''' depends on the container each pair is added to.
	''' </summary>
	Friend WithEvents radFStart As System.Windows.Forms.RadioButton
	Friend WithEvents radFZiel As System.Windows.Forms.RadioButton
	Friend WithEvents cmdFClr As System.Windows.Forms.Button
	Friend WithEvents Label374 As System.Windows.Forms.Label
	Friend WithEvents Label375 As System.Windows.Forms.Label
	Friend WithEvents radFMond As System.Windows.Forms.RadioButton
	Friend WithEvents radFPlan As System.Windows.Forms.RadioButton
	Friend WithEvents Label376 As System.Windows.Forms.Label
	Friend WithEvents Label377 As System.Windows.Forms.Label
	''' <summary>
	''' TextBox.Text is always a String, so any arithmetic on txtFh, txtFmin or txtFsec needs a
	''' conversion; with Option Strict Off that conversion can be implicit, and text that is not a
	''' number then throws InvalidCastException at run time.
	''' </summary>
	Friend WithEvents txtFh As System.Windows.Forms.TextBox
	Friend WithEvents txtFmin As System.Windows.Forms.TextBox
	Friend WithEvents txtFsec As System.Windows.Forms.TextBox
	Friend WithEvents lblFZeit As System.Windows.Forms.Label
	Friend WithEvents Label379 As System.Windows.Forms.Label
	Friend WithEvents lblFZeits As System.Windows.Forms.Label
	Friend WithEvents Label378 As System.Windows.Forms.Label
	Friend WithEvents Label380 As System.Windows.Forms.Label
	''' <summary>
	''' Each of these check boxes raises CheckedChanged when its Checked value flips, whether by the
	''' user or by code, so setting Checked in code also triggers any handler bound through
	''' WithEvents.
	''' </summary>
	Friend WithEvents ckballgem As System.Windows.Forms.CheckBox
	Friend WithEvents ckbhilfe As System.Windows.Forms.CheckBox
	Friend WithEvents ckbeinst As System.Windows.Forms.CheckBox
	Friend WithEvents ckbexport As System.Windows.Forms.CheckBox
	Friend WithEvents ckbPlandaten1 As System.Windows.Forms.CheckBox
	Friend WithEvents ckbVerteidigung As System.Windows.Forms.CheckBox
	Friend WithEvents ckbForschung As System.Windows.Forms.CheckBox
	Friend WithEvents ckbPlandaten2 As System.Windows.Forms.CheckBox
	Friend WithEvents ckbTabs As System.Windows.Forms.CheckBox
	Friend WithEvents ckbMdaten As System.Windows.Forms.CheckBox
	Friend WithEvents ckbFlotte As System.Windows.Forms.CheckBox
	Friend WithEvents ckbMond As System.Windows.Forms.CheckBox
	Friend WithEvents ckbEinheitenr As System.Windows.Forms.CheckBox
	Friend WithEvents ckbMverteid As System.Windows.Forms.CheckBox
	Friend WithEvents ckbEnergie As System.Windows.Forms.CheckBox
	Friend WithEvents ckbProdukt As System.Windows.Forms.CheckBox
	Friend WithEvents ckbMflotte As System.Windows.Forms.CheckBox
	Friend WithEvents ckbFlugzeiten As System.Windows.Forms.CheckBox
	Friend WithEvents ckbTransenk As System.Windows.Forms.CheckBox
	Friend WithEvents ckbTausch As System.Windows.Forms.CheckBox
	Friend WithEvents ckbPunkte2 As System.Windows.Forms.CheckBox
	Friend WithEvents ckbPunkte1 As System.Windows.Forms.CheckBox
	Friend WithEvents ckbGravi As System.Windows.Forms.CheckBox
	Friend WithEvents ckbCountdown As System.Windows.Forms.CheckBox
	Friend WithEvents ckbStats As System.Windows.Forms.CheckBox
	''' <summary>
	''' MenuItem is the older menu class used with MainMenu and ContextMenu, not ToolStripMenuItem,
	''' so it is shown only through such a menu, not in a MenuStrip.
	''' </summary>
	Friend WithEvents mitVCheck As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
	''' <summary>
	''' The lblMondN, lblMondVN and lblMondFN labels are three series of nine separate fields, not
	''' arrays, so code that walks a series by index must name each field or map the numbers to
	''' fields itself.
	''' </summary>
	Friend WithEvents lblMondN9 As System.Windows.Forms.Label
	Friend WithEvents lblMondN8 As System.Windows.Forms.Label
	Friend WithEvents lblMondN7 As System.Windows.Forms.Label
	Friend WithEvents lblMondN6 As System.Windows.Forms.Label
	Friend WithEvents lblMondN5 As System.Windows.Forms.Label
	Friend WithEvents lblMondN4 As System.Windows.Forms.Label
	Friend WithEvents lblMondN3 As System.Windows.Forms.Label
	Friend WithEvents lblMondN2 As System.Windows.Forms.Label
	Friend WithEvents lblMondN1 As System.Windows.Forms.Label
	Friend WithEvents lblMondVN9 As System.Windows.Forms.Label
	Friend WithEvents lblMondVN8 As System.Windows.Forms.Label
	Friend WithEvents lblMondVN7 As System.Windows.Forms.Label
	Friend WithEvents lblMondVN6 As System.Windows.Forms.Label
	Friend WithEvents lblMondVN5 As System.Windows.Forms.Label
	Friend WithEvents lblMondVN4 As System.Windows.Forms.Label
	Friend WithEvents lblMondVN3 As System.Windows.Forms.Label
	Friend WithEvents lblMondVN2 As System.Windows.Forms.Label
	Friend WithEvents lblMondVN1 As System.Windows.Forms.Label
	Friend WithEvents lblMondFN9 As System.Windows.Forms.Label
	Friend WithEvents lblMondFN8 As System.Windows.Forms.Label
	Friend WithEvents lblMondFN7 As System.Windows.Forms.Label
	Friend WithEvents lblMondFN6 As System.Windows.Forms.Label
	Friend WithEvents lblMondFN5 As System.Windows.Forms.Label
	Friend WithEvents lblMondFN4 As System.Windows.Forms.Label
	Friend WithEvents lblMondFN3 As System.Windows.Forms.Label
	Friend WithEvents lblMondFN2 As System.Windows.Forms.Label
	Friend WithEvents lblMondFN1 As System.Windows.Forms.Label
	''' <summary>
	''' The txtMGroesse text boxes here are declared from 9 down to 5; like the label series, each
	''' number is its own field.
	''' </summary>
	Friend WithEvents txtMGroesse9 As System.Windows.Forms.TextBox
	Friend WithEvents txtMGroesse8 As System.Windows.Forms.TextBox
	Friend WithEvents txtMGroesse7 As System.Windows.Forms.TextBox
	Friend WithEvents txtMGroesse6 As System.Windows.Forms.TextBox
	Friend WithEvents txtMGroesse5 As System.Windows.Forms.TextBox
#End Region

End Class
