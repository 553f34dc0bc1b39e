' Declares, as uninitialized Friend WithEvents fields on a Windows Forms form, the labels, text
' boxes, list box and classic menu objects for part of its user interface. Every field starts as
' Nothing and must be assigned a control before it is read, or member access throws a
' NullReferenceException. Because each field is WithEvents, a method of the class can bind to its
' events with a Handles clause, and assigning a different instance to the field moves those
' bindings to the new control. Friend access lets any code in the same assembly reach these
' controls directly.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    ''' <summary>
    ''' The label fields follow a numbered pattern. DA, KA and MA each exist for indices 1 to 5,
    ''' while AP exists only for index 5. Code that forms a label name from a prefix and an index
    ''' must therefore not expect lblProdAP1 to lblProdAP4.
    ''' </summary>
    Friend WithEvents lblProdDA5 As System.Windows.Forms.Label
    Friend WithEvents lblProdKA5 As System.Windows.Forms.Label
    Friend WithEvents lblProdMA5 As System.Windows.Forms.Label
    Friend WithEvents lblProdAP5 As System.Windows.Forms.Label
    Friend WithEvents lblProdDA4 As System.Windows.Forms.Label
    Friend WithEvents lblProdKA4 As System.Windows.Forms.Label
    Friend WithEvents lblProdMA4 As System.Windows.Forms.Label
    Friend WithEvents lblProdDA3 As System.Windows.Forms.Label
    Friend WithEvents lblProdKA3 As System.Windows.Forms.Label
    Friend WithEvents lblProdMA3 As System.Windows.Forms.Label
    Friend WithEvents lblProdDA2 As System.Windows.Forms.Label
    Friend WithEvents lblProdKA2 As System.Windows.Forms.Label
    Friend WithEvents lblProdMA2 As System.Windows.Forms.Label
    Friend WithEvents lblProdDA1 As System.Windows.Forms.Label
    Friend WithEvents lblProdKA1 As System.Windows.Forms.Label
    Friend WithEvents lblProdMA1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The text box fields form five series, T, F, N, Ra and Ro, each with exactly nine members
    ''' numbered 1 to 9. They are declared out of numeric order, with some members of a series far
    ''' from the rest, so check all nine of a series when adding, renaming or removing one.
    ''' </summary>
    Friend WithEvents txtProdT9 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdT8 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdT7 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdT6 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdT5 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdT4 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdT3 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdT2 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txtProdT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A ListBox keeps its entries in its Items collection. When nothing is selected, its
    ''' SelectedIndex is -1, which any code reading the selection has to allow for.
    ''' </summary>
    Friend WithEvents lstEAusw As System.Windows.Forms.ListBox
    Friend WithEvents txtProdF1 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdN1 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRa1 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRo1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A MainMenu appears on a form only once it is assigned to the form's Menu property. A
    ''' MenuItem becomes visible only after it is added to the MenuItems collection of the menu or
    ''' of another item.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents mitLaden As System.Windows.Forms.MenuItem
    Friend WithEvents mitBeenden As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mitInfo As System.Windows.Forms.MenuItem
    Friend WithEvents txtProdRa9 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRo9 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRa8 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRo8 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRa7 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRo7 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRa6 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRo6 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRa5 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRo5 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdN4 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRa4 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRo4 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdN3 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRa3 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRo3 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdN2 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRa2 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdRo2 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdF9 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdF8 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdF7 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdF6 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdF5 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdF4 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdF3 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdF2 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdN9 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdN8 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdN7 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdN6 As System.Windows.Forms.TextBox
    Friend WithEvents txtProdN5 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents Label77 As System.Windows.Forms.Label

#End Region

End Class
