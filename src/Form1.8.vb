' Declares form-level fields for the labels, buttons, list box, text and combo inputs, file
' dialogs, menu items, status bar panels, group boxes, tab control and tab pages of Form1. Because
' the class is Partial, these declarations merge with every other part of Form1 into one type, so
' any part can read and assign them. Each field is WithEvents, so a handler in the class can bind
' to it with a Handles clause. Every field is Nothing until a control instance is assigned, so
' code that touches them must run after that assignment.
#Region "Imports"
Imports System
Imports Microsoft.VisualBasic
#End Region

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Vom Windows Form Designer generierter Code "

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls directly, not only members of
    ''' Form1.
    ''' </summary>
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a new ListBox to a WithEvents field detaches the Handles-bound handlers from the
    ''' old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents lstGAusw As System.Windows.Forms.ListBox
    Friend WithEvents cmdGBerech As System.Windows.Forms.Button
    Friend WithEvents lblGGesEn As System.Windows.Forms.Label
    Friend WithEvents lblGSolSat As System.Windows.Forms.Label
    Friend WithEvents lblGFus As System.Windows.Forms.Label
    Friend WithEvents lblGSol As System.Windows.Forms.Label
    Friend WithEvents lblGBenEn As System.Windows.Forms.Label
    Friend WithEvents lblGBenSoSa As System.Windows.Forms.Label
    Friend WithEvents lblGKKrist As System.Windows.Forms.Label
    Friend WithEvents lblGZeitDeutP As System.Windows.Forms.Label
    Friend WithEvents lblGZeitKristP As System.Windows.Forms.Label
    Friend WithEvents lblGKDeut As System.Windows.Forms.Label
    Friend WithEvents lblGZeitDeutS As System.Windows.Forms.Label
    Friend WithEvents lblGZeitKristS As System.Windows.Forms.Label
    Friend WithEvents lblGBauzSoSa As System.Windows.Forms.Label
    Friend WithEvents txtGNani As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The file dialogs are components rather than child controls; the chosen path is in FileName
    ''' once ShowDialog returns DialogResult.OK.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' MenuItem belongs to the MainMenu and ContextMenu model and raises Click, which a Handles
    ''' clause on this field can catch.
    ''' </summary>
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents mitPreloader As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' StatusBarPanel entries are drawn only when the StatusBar has ShowPanels set to True;
    ''' otherwise the bar shows its single Text value.
    ''' </summary>
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarProzess As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarCount As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarVersion As System.Windows.Forms.StatusBarPanel
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents txtdatei As System.Windows.Forms.TextBox
    Friend WithEvents cmdEinf As System.Windows.Forms.Button
    Friend WithEvents cmdESpeichern As System.Windows.Forms.Button
    Friend WithEvents ckbpreload As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A TabPage is shown only through a TabControl's TabPages collection; removing it from that
    ''' collection hides the page without disposing the object this field holds.
    ''' </summary>
    Friend WithEvents Einstellungen As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents lblGPlan As System.Windows.Forms.Label
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents lblfileopen As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic allows the non-ASCII letter in this identifier, so every reference must spell
    ''' it exactly the same way.
    ''' </summary>
    Friend WithEvents Übersicht As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents GroupBox47 As System.Windows.Forms.GroupBox
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its txt prefix this field is a ComboBox, so its value comes from Text or
    ''' SelectedItem.
    ''' </summary>
    Friend WithEvents txtUUni As System.Windows.Forms.ComboBox
    Friend WithEvents txtUNick As System.Windows.Forms.TextBox
    Friend WithEvents lblUAngriff As System.Windows.Forms.Label
    Friend WithEvents lblUSchild As System.Windows.Forms.Label
    Friend WithEvents lblUPanzer As System.Windows.Forms.Label
    Friend WithEvents lblUHyper As System.Windows.Forms.Label
    Friend WithEvents lblUImp As System.Windows.Forms.Label
    Friend WithEvents lblUVerbr As System.Windows.Forms.Label
    Friend WithEvents lblUPunkteForschung As System.Windows.Forms.Label
    Friend WithEvents lblUPunktePlan As System.Windows.Forms.Label
    Friend WithEvents lblUSimFlotte As System.Windows.Forms.Label
    Friend WithEvents Plandaten3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox48 As System.Windows.Forms.GroupBox
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these declarations has no effect, but renaming or deleting one breaks every
    ''' Handles clause or statement in Form1 that names it.
    ''' </summary>
    Friend WithEvents Label221 As System.Windows.Forms.Label

#End Region

End Class
