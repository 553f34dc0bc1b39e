' Declares part of the Form1 window class: Windows Forms controls held as Friend WithEvents
' fields, so any method of the class with a matching Handles clause receives their events. Each
' field is Nothing until a control is created and assigned to it, and its Handles wiring stays
' inactive until then. Option Strict Off lets this file use late binding and implicit narrowing
' conversions.
Option Strict Off
Option Explicit On 

Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Assigning a new control to any of these WithEvents fields unhooks the Handles methods from
	''' the old instance and hooks them to the new one. Replacing a control through its field
	''' therefore keeps its handlers working.
	''' </summary>
	Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMmz As System.Windows.Forms.Label
    Friend WithEvents cmdMberech As System.Windows.Forms.Button
    Friend WithEvents txtMrips As System.Windows.Forms.TextBox
    Friend WithEvents txtMgrösse As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblMrz As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents cmdEBerech As System.Windows.Forms.Button
    Friend WithEvents lblstaz As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtMstufe As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents lblmbereich As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer1 raises Tick on the UI thread, once per Interval in milliseconds and only while
    ''' Enabled is True. Tick handlers can therefore update these controls directly without
    ''' marshalling.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblcount As System.Windows.Forms.Label
    Friend WithEvents txtCmin As System.Windows.Forms.TextBox
    Friend WithEvents lblmin As System.Windows.Forms.Label
    Friend WithEvents lblsec As System.Windows.Forms.Label
    Friend WithEvents chbCsound As System.Windows.Forms.CheckBox
    Friend WithEvents chbCmsgbox As System.Windows.Forms.CheckBox
    Friend WithEvents cmbCsound As System.Windows.Forms.ComboBox
    Friend WithEvents txtCmsgtext As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdCstart As System.Windows.Forms.Button
    Friend WithEvents lblCshelpf As System.Windows.Forms.Label
    Friend WithEvents lblKProd As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtMaxtemp As System.Windows.Forms.TextBox
    ''' <summary>
    ''' NotifyIcon1 shows an icon in the notification area only while its Visible property is True
    ''' and its Icon is set.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    ''' <summary>
    ''' ContextMenu1 becomes a right-click menu only once it is assigned to a control's or
    ''' NotifyIcon1's ContextMenu property. MenuItem1 and MenuItem2 each raise Click when chosen
    ''' from whichever menu holds them.
    ''' </summary>
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents lblKEnbed As System.Windows.Forms.Label
    Friend WithEvents lblPlusen As System.Windows.Forms.Label
    Friend WithEvents lblKProdl As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtGalae As System.Windows.Forms.TextBox
    Friend WithEvents txtSyse As System.Windows.Forms.TextBox
    Friend WithEvents txtPlane As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents lblFDauer As System.Windows.Forms.Label
    Friend WithEvents lblFTreibst As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdFBerechnen As System.Windows.Forms.Button
    ''' <summary>
    ''' A LinkLabel reports clicks on its link area through LinkClicked rather than Click. It does
    ''' not open any target by itself, so a handler has to do that.
    ''' </summary>
    Friend WithEvents llbfhoforum As System.Windows.Forms.LinkLabel
    Friend WithEvents llbfho As System.Windows.Forms.LinkLabel

End Class
