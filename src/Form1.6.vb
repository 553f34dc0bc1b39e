' Declares one part of the partial Form1 window class, which derives from the Windows Forms Form:
' the label, text box and list box fields that every part of Form1 shares. Each field is Friend,
' so any code in the same assembly can reach the control. Each is also WithEvents, so handlers on
' the form that use a Handles clause bind to whatever control the field currently holds.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    ''' <summary>
    ''' The labels here come in sets that share a numeric suffix across the prefixes lblFMet,
    ''' lblFKrist, lblFDeut and lblFSinn. Renaming one field in a set breaks that naming pattern.
    ''' Until a Label instance is assigned, each field is Nothing, and reading a property through it
    ''' throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents lblFKrist12 As System.Windows.Forms.Label
    Friend WithEvents lblFMet12 As System.Windows.Forms.Label
    Friend WithEvents lblFSinn11 As System.Windows.Forms.Label
    Friend WithEvents lblFDeut11 As System.Windows.Forms.Label
    Friend WithEvents lblFKrist11 As System.Windows.Forms.Label
    Friend WithEvents lblFMet11 As System.Windows.Forms.Label
    Friend WithEvents lblFSinn10 As System.Windows.Forms.Label
    Friend WithEvents lblFDeut10 As System.Windows.Forms.Label
    Friend WithEvents lblFKrist10 As System.Windows.Forms.Label
    Friend WithEvents lblFMet10 As System.Windows.Forms.Label
    Friend WithEvents lblFSinn9 As System.Windows.Forms.Label
    Friend WithEvents lblFDeut9 As System.Windows.Forms.Label
    Friend WithEvents lblFKrist9 As System.Windows.Forms.Label
    Friend WithEvents lblFMet9 As System.Windows.Forms.Label
    Friend WithEvents lblFSinn6 As System.Windows.Forms.Label
    Friend WithEvents lblFDeut6 As System.Windows.Forms.Label
    Friend WithEvents lblFKrist6 As System.Windows.Forms.Label
    Friend WithEvents lblFMet6 As System.Windows.Forms.Label
    Friend WithEvents lblFSinn5 As System.Windows.Forms.Label
    Friend WithEvents lblFDeut5 As System.Windows.Forms.Label
    Friend WithEvents lblFKrist5 As System.Windows.Forms.Label
    Friend WithEvents lblFMet5 As System.Windows.Forms.Label
    Friend WithEvents lblFSinn4 As System.Windows.Forms.Label
    Friend WithEvents lblFDeut4 As System.Windows.Forms.Label
    Friend WithEvents lblFKrist4 As System.Windows.Forms.Label
    Friend WithEvents lblFMet4 As System.Windows.Forms.Label
    Friend WithEvents lblFSinn3 As System.Windows.Forms.Label
    Friend WithEvents lblFDeut3 As System.Windows.Forms.Label
    Friend WithEvents lblFKrist3 As System.Windows.Forms.Label
    Friend WithEvents lblFMet3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Plain designer-numbered labels like this one sit among the suffixed sets. Their numbers
    ''' carry no link to those suffixes.
    ''' </summary>
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents lblFSinn2 As System.Windows.Forms.Label
    Friend WithEvents lblFDeut2 As System.Windows.Forms.Label
    Friend WithEvents lblFKrist2 As System.Windows.Forms.Label
    Friend WithEvents lblFMet2 As System.Windows.Forms.Label
    Friend WithEvents lblFSinn8 As System.Windows.Forms.Label
    Friend WithEvents lblFDeut8 As System.Windows.Forms.Label
    Friend WithEvents lblFKrist8 As System.Windows.Forms.Label
    Friend WithEvents lblFMet8 As System.Windows.Forms.Label
    ''' <summary>
    ''' These four generic labels keep the designer's default numbering. They are referenced only by
    ''' these exact field names.
    ''' </summary>
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents lblFSinn1 As System.Windows.Forms.Label
    Friend WithEvents lblFDeut1 As System.Windows.Forms.Label
    Friend WithEvents lblFKrist1 As System.Windows.Forms.Label
    Friend WithEvents lblFMet1 As System.Windows.Forms.Label
    ''' <summary>
    ''' This run of generic labels, numbered from 95 down to 78, follows the same designer default
    ''' naming as the labels above.
    ''' </summary>
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    ''' <summary>
    ''' There are thirteen text boxes, suffixed 1 to 13. When a new TextBox is assigned to one of
    ''' these WithEvents fields, handlers bound through Handles are detached from the old box and
    ''' attached to the new one. The Text of each box is always a string, so any numeric use needs a
    ''' parse that copes with empty or non-numeric input.
    ''' </summary>
    Friend WithEvents txtFStufe13 As System.Windows.Forms.TextBox
    Friend WithEvents txtFStufe12 As System.Windows.Forms.TextBox
    Friend WithEvents txtFStufe11 As System.Windows.Forms.TextBox
    Friend WithEvents txtFStufe10 As System.Windows.Forms.TextBox
    Friend WithEvents txtFStufe9 As System.Windows.Forms.TextBox
    Friend WithEvents txtFStufe8 As System.Windows.Forms.TextBox
    Friend WithEvents txtFStufe7 As System.Windows.Forms.TextBox
    Friend WithEvents txtFStufe6 As System.Windows.Forms.TextBox
    Friend WithEvents txtFStufe5 As System.Windows.Forms.TextBox
    Friend WithEvents txtFStufe4 As System.Windows.Forms.TextBox
    Friend WithEvents txtFStufe3 As System.Windows.Forms.TextBox
    Friend WithEvents txtFStufe2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFStufe1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' When nothing is selected in this list box, SelectedIndex is -1 and SelectedItem is Nothing.
    ''' Code that reads the selection has to allow for that case.
    ''' </summary>
    Friend WithEvents lstSAusw As System.Windows.Forms.ListBox
    ''' <summary>
    ''' This label keeps its designer default name, like the other numbered labels.
    ''' </summary>
    Friend WithEvents Label147 As System.Windows.Forms.Label

#End Region

End Class
