Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls with a Handles clause. Removing it from a
    ''' field makes any such clause on that field fail to compile.
    ''' </summary>
    Friend WithEvents txtP3GS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3GS1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtP3GS1 pairs with txtP3GS2 above it. Both are TextBox fields, so their Text is always a
    ''' String, and any numeric use needs a conversion that can fail on empty or non-numeric input.
    ''' </summary>
    Friend WithEvents txtP3Pl9 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The 27 fields from here through txtP3Io1 form nine Pl/KS/Io triples, numbered 9 down to 1.
    ''' Code that builds these names from a digit, or walks them in a loop, depends on each digit
    ''' from 1 to 9 appearing once for each prefix.
    ''' </summary>
    Friend WithEvents txtP3KS9 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Io9 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Pl8 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3KS8 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Io8 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Pl7 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3KS7 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Io7 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Pl6 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3KS6 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Io6 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Pl5 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3KS5 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Io5 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Pl4 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3KS4 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Io4 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Pl3 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3KS3 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Io3 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Pl2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3KS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Io2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Pl1 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3KS1 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Io1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The nine lblPuP labels use the same 9-to-1 numbering as the text box triples above. A shared
    ''' digit is therefore the only link between a label and its row of fields.
    ''' </summary>
    Friend WithEvents lblPuP9 As System.Windows.Forms.Label
    Friend WithEvents lblPuP8 As System.Windows.Forms.Label
    Friend WithEvents lblPuP7 As System.Windows.Forms.Label
    Friend WithEvents lblPuP6 As System.Windows.Forms.Label
    Friend WithEvents lblPuP5 As System.Windows.Forms.Label
    Friend WithEvents lblPuP4 As System.Windows.Forms.Label
    Friend WithEvents lblPuP3 As System.Windows.Forms.Label
    Friend WithEvents lblPuP2 As System.Windows.Forms.Label
    Friend WithEvents lblPuP1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The lblPPunkte labels repeat the same nine numbers. Adding a tenth row means a new field in
    ''' each of these sequences, not just in one.
    ''' </summary>
    Friend WithEvents lblPPunkte9 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkte8 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkte7 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkte6 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkte5 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkte4 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkte3 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkte2 As System.Windows.Forms.Label
    Friend WithEvents lblPPunkte1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend makes these fields visible to the whole assembly, so renaming one here must be
    ''' matched wherever the form or other code in the assembly refers to it.
    ''' </summary>
    Friend WithEvents Punkte1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A TabPage field only holds a reference to the page. Which TabControl shows it, and in what
    ''' tab order, is set wherever the page is added to a Controls collection, not by the order of
    ''' these declarations.
    ''' </summary>
    Friend WithEvents Punkte2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches Handles-clause handlers from the old
    ''' instance and attaches them to the new one. Replacing a control at run time through the field
    ''' keeps its events wired.
    ''' </summary>
    Friend WithEvents GroupBox52 As System.Windows.Forms.GroupBox
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents txtGKrist As System.Windows.Forms.TextBox
    Friend WithEvents txtGDeut As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ckbGEinbez is a CheckBox, so its Checked property is a Boolean. Its CheckState can also be
    ''' Indeterminate if ThreeState is turned on.
    ''' </summary>
    Friend WithEvents ckbGEinbez As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These four lblPuGes labels share a prefix but differ in suffix. Like every field here, each
    ''' stays Nothing until it is assigned, and reading it earlier throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents lblPuGesFor As System.Windows.Forms.Label
    Friend WithEvents lblPuGesFlo As System.Windows.Forms.Label
    Friend WithEvents lblPuGesPlan As System.Windows.Forms.Label
    Friend WithEvents lblPuGes As System.Windows.Forms.Label
    Friend WithEvents GroupBox53 As System.Windows.Forms.GroupBox
    Friend WithEvents Flotte As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The numbers in these Label names have gaps, so they do not form a range that code can loop
    ''' over by index.
    ''' </summary>
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label

#End Region

End Class
