' Declares text box fields for the Form1 window, each a System.Windows.Forms.TextBox reference
' marked WithEvents so that handlers written with a Handles clause can bind to it. The fields come
' in families that share a prefix and end in a number, and none of them is given a value here.
' Option Strict Off allows late binding and implicit narrowing conversions, so code in this class
' can assign a text box's Text to a numeric variable without an explicit conversion.
Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    ''' <summary>
    ''' Assigning a new TextBox to a WithEvents field detaches Handles-bound handlers from the old
    ''' instance and attaches them to the new one. Friend lets code anywhere in the same assembly
    ''' read or replace these fields.
    ''' </summary>
    Friend WithEvents txtMSLaser5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLLaser5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRaketen5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSLaser4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLLaser4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRaketen4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSLaser3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLLaser3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRaketen3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSLaser2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLLaser2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRaketen2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSLaser1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLLaser1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRaketen1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Jgr and Trans families above and below run up to 9, while the SLaser, LLaser and Raketen
    ''' families shown above stop at 5.
    ''' </summary>
    Friend WithEvents txtMSJgr9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLJgr9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGTrans9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKTrans9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSJgr8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLJgr8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGTrans8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKTrans8 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Members of a family are not declared in numeric order, for example 6, 7, then 5. Code
    ''' reaches each field by its name, so moving these lines does not change how any field is used.
    ''' </summary>
    Friend WithEvents txtMSJgr6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSJgr7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSJgr5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLJgr6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLJgr7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLJgr5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGTrans6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGTrans7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGTrans5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKTrans6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKTrans7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKTrans5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSJgr4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLJgr4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGTrans4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKTrans4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSJgr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSJgr3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSJgr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLJgr2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLJgr3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLJgr1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGTrans2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGTrans3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGTrans1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKTrans2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKTrans3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKTrans1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A new family member needs the same As System.Windows.Forms.TextBox type and WithEvents
    ''' keyword, or Handles clauses that name it will not compile.
    ''' </summary>
    Friend WithEvents txtMSpio9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRec9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKolos9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRip9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMZerst9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSchlacht9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKreuz9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSpio8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRec8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKolos8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSpio6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSpio7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSpio5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRec6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRec7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRec5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKolos6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKolos7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKolos5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRip8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMZerst8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSchlacht8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKreuz8 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Like every field in this region, this one has no initializer, so it is Nothing until it is
    ''' assigned. Reading its Text before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents txtMRip6 As System.Windows.Forms.TextBox
#End Region

End Class
