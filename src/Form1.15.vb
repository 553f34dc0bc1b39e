' Declares part of the partial Form1 class, which derives from the Windows Forms Form: labels,
' group boxes, text boxes, combo boxes, check boxes, link labels, a rich text box, a button, a
' status bar panel, a timer and a tooltip, each as a Friend WithEvents field that other code in
' the assembly can reach, that Handles-clause handlers can bind to, and that holds Nothing until
' an instance is assigned.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new control to one detaches any
    ''' Handles-clause handlers from the previous instance and attaches them to the new one, so
    ''' replacing a control at run time keeps its handlers wired.
    ''' </summary>
    Friend WithEvents lblPu5 As System.Windows.Forms.Label
    Friend WithEvents lblPu4 As System.Windows.Forms.Label
    Friend WithEvents lblPu2 As System.Windows.Forms.Label
    Friend WithEvents lblPu1 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblPPunkteMV1 to lblPPunkteMV9 are nine labels told apart only by their numeric suffix and
    ''' declared here in descending order; declaration order has no effect on layout or tab order.
    ''' </summary>
    Friend WithEvents lblPPunkteMV9 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkteMV8 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkteMV7 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkteMV6 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkteMV5 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkteMV4 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkteMV3 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkteMV2 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkteMV1 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents GroupBox59 As System.Windows.Forms.GroupBox
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents GroupBox60 As System.Windows.Forms.GroupBox
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents GroupBox61 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' StatusBarPanel is a component rather than a Control, so it appears on screen only after
    ''' being added to a StatusBar's Panels collection.
    ''' </summary>
    Friend WithEvents StatusBarCount2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents txtCsec2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCh2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCmin2 As System.Windows.Forms.TextBox
    Friend WithEvents cmdCstart2 As System.Windows.Forms.Button
    Friend WithEvents cmbCsound2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtCmsgtext2 As System.Windows.Forms.TextBox
    Friend WithEvents lblcount2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer2 is a Windows Forms timer, so its Tick handlers run on the UI thread and may update
    ''' the form's controls directly; it raises no Tick until Enabled is set to True or Start is
    ''' called.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents chbCsound2 As System.Windows.Forms.CheckBox
    Friend WithEvents chbCmsgbox2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A single ToolTip component serves many controls, and its text is attached per control
    ''' through SetToolTip rather than stored on each control.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Clicking a LinkLabel only raises LinkClicked, and any navigation has to happen in a handler
    ''' for that event.
    ''' </summary>
    Friend WithEvents llblNoMoreP As System.Windows.Forms.LinkLabel
    Friend WithEvents llblQuakeNet As System.Windows.Forms.LinkLabel
    Friend WithEvents llblOGameNet As System.Windows.Forms.LinkLabel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox62 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox63 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox64 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbSprache As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' txtProdTerSp1 to txtProdTerSp9 and txtProdAdSp1 to txtProdAdSp9 form two series of nine text
    ''' boxes whose members correspond only by their numeric suffix.
    ''' </summary>
    Friend WithEvents txtProdTerSp9 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdTerSp8 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdTerSp7 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdTerSp6 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdTerSp5 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdTerSp4 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdTerSp3 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdTerSp2 As System.Windows.Forms.TextBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents txtProdTerSp1 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdAdSp9 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdAdSp8 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdAdSp7 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdAdSp6 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdAdSp5 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdAdSp4 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdAdSp3 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdAdSp2 As System.Windows.Forms.TextBox
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents txtProdAdSp1 As System.Windows.Forms.TextBox

#End Region
End Class
