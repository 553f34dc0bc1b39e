' Declares, as one part of the partial Form1 class, group boxes, labels, text boxes and one button
' as fields visible across the assembly. The compiler merges this part with the class's other
' parts, so any part that names a base class must name this same Form. Each field is WithEvents,
' so a method in Form1 with a Handles clause naming the field follows whatever control the field
' currently holds: assigning a new control moves the handler, and while the field is Nothing no
' events are raised. Reading a member through a field that is still Nothing throws a
' NullReferenceException.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    ''' <summary>
    ''' A control placed in a group box's Controls collection is positioned relative to that box and
    ''' is hidden or disabled along with it.
    ''' </summary>
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text boxes come in rows numbered 9 down to 1, and each row has four boxes whose names differ
    ''' only by the letter D, K, M or P. Keeping this pattern lets a row and a column be matched by
    ''' name alone, for example txtProdK3 for letter K in row 3.
    ''' </summary>
    Friend WithEvents txtProdD9 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdK9 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdM9 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdP9 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdD8 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdK8 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdM8 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdP8 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdD7 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdK7 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdM7 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdP7 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdD6 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdK6 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdM6 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdP6 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdD5 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdK5 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdM5 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdP5 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdD4 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdK4 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdM4 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdP4 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdD3 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdK3 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdM3 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdP3 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdD2 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdK2 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdM2 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdD1 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdK1 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdM1 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdP1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Because cmdPBerech is WithEvents, a handler written with Handles cmdPBerech.Click is
    ''' attached to the button and detached from it automatically whenever the field is reassigned.
    ''' </summary>
    Friend WithEvents cmdPBerech As System.Windows.Forms.Button
    Friend WithEvents txtPstunde As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Labels lblProdAP4 down to lblProdAP1 follow the same numeric suffix as the text box rows, so
    ''' lblProdAP2 lines up with row 2.
    ''' </summary>
    Friend WithEvents lblProdAP4 As System.Windows.Forms.Label
    Friend WithEvents lblProdAP3 As System.Windows.Forms.Label
    Friend WithEvents lblProdAP2 As System.Windows.Forms.Label
    Friend WithEvents lblProdAP1 As System.Windows.Forms.Label
    Friend WithEvents lblPDeuth As System.Windows.Forms.Label
    Friend WithEvents lblPKristh As System.Windows.Forms.Label
    Friend WithEvents lblPMeth As System.Windows.Forms.Label
    ''' <summary>
    ''' Rows 9 down to 6 each have four labels with the DA, KA, MA and AP suffixes, pairing them
    ''' with the four text boxes of the same row number.
    ''' </summary>
    Friend WithEvents lblProdDA9 As System.Windows.Forms.Label
    Friend WithEvents lblProdKA9 As System.Windows.Forms.Label
    Friend WithEvents lblProdMA9 As System.Windows.Forms.Label
    Friend WithEvents lblProdAP9 As System.Windows.Forms.Label
    Friend WithEvents lblProdDA8 As System.Windows.Forms.Label
    Friend WithEvents lblProdKA8 As System.Windows.Forms.Label
    Friend WithEvents lblProdMA8 As System.Windows.Forms.Label
    Friend WithEvents lblProdAP8 As System.Windows.Forms.Label
    Friend WithEvents lblProdDA7 As System.Windows.Forms.Label
    Friend WithEvents lblProdKA7 As System.Windows.Forms.Label
    Friend WithEvents lblProdMA7 As System.Windows.Forms.Label
    Friend WithEvents lblProdAP7 As System.Windows.Forms.Label
    Friend WithEvents lblProdDA6 As System.Windows.Forms.Label
    Friend WithEvents lblProdKA6 As System.Windows.Forms.Label
    Friend WithEvents lblProdMA6 As System.Windows.Forms.Label
    Friend WithEvents lblProdAP6 As System.Windows.Forms.Label

#End Region

End Class
