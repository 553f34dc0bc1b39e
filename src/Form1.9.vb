' Declares part of the Form1 window's controls: three loose labels, a group box, nine numbered
' plan labels and several series of text boxes under a P3 prefix, each series numbered from 9
' downward. Every field is Friend and WithEvents. Friend lets other code in the same assembly read
' and set them. WithEvents lets any method with a Handles clause on these fields receive their
' events. The fields only hold references, and each stays Nothing until a control instance is
' assigned to it.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows 窗體設計工具產生的程式碼 "

    ''' <summary>
    ''' These three labels carry only numeric names, so find their purpose through the properties
    ''' and text assigned to them, not through their names.
    ''' </summary>
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox field only reserves a reference. Which controls appear inside the box depends on
    ''' which of them are added to its Controls collection.
    ''' </summary>
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    ''' <summary>
    ''' The plan labels are declared from 9 down to 1. Declaration order has no effect on on-screen
    ''' position, tab order or z-order, which come from properties and the order controls are added.
    ''' </summary>
    Friend WithEvents lblPlan3P9 As System.Windows.Forms.Label
    Friend WithEvents lblPlan3P8 As System.Windows.Forms.Label
    Friend WithEvents lblPlan3P7 As System.Windows.Forms.Label
    Friend WithEvents lblPlan3P6 As System.Windows.Forms.Label
    Friend WithEvents lblPlan3P5 As System.Windows.Forms.Label
    Friend WithEvents lblPlan3P4 As System.Windows.Forms.Label
    Friend WithEvents lblPlan3P3 As System.Windows.Forms.Label
    Friend WithEvents lblPlan3P2 As System.Windows.Forms.Label
    Friend WithEvents lblPlan3P1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each series is nine separate fields, not an array. Code that treats a series uniformly must
    ''' name every field or look the controls up by their Name.
    ''' </summary>
    Friend WithEvents txtP3Ra9 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ra8 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ra7 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ra6 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ra5 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ra4 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ra3 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ra2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ra1 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3LL9 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3LL8 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3LL7 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3LL6 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3LL5 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3LL4 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3LL3 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3LL2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3LL1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Assigning a different TextBox instance to a WithEvents field moves its Handles-based
    ''' handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents txtP3SL9 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3SL8 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3SL7 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3SL6 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3SL5 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3SL4 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3SL3 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3SL2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3SL1 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ga9 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ga8 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ga7 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ga6 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ga5 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ga4 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ga3 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ga2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ga1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Renaming any of these fields also breaks every Handles clause and direct reference that uses
    ''' the old name.
    ''' </summary>
    Friend WithEvents txtP3In9 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3In8 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3In7 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3In6 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3In5 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3In4 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3In3 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3In2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3In1 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ab9 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ab8 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ab7 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ab6 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ab5 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ab4 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ab3 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ab2 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3Ab1 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3GS9 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3GS8 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3GS7 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3GS6 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3GS5 As System.Windows.Forms.TextBox
    Friend WithEvents txtP3GS4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TextBox's Text is a String, so code that wants numbers from these boxes has to parse that
    ''' text.
    ''' </summary>
    Friend WithEvents txtP3GS3 As System.Windows.Forms.TextBox
#End Region

End Class
