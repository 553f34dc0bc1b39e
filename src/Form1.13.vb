' Declares one part of the Form1 window: a block of text-box fields in numbered sets, indexes 1 to
' 9, one set per name stem such as Sprungt, phala, GSchild, Plasma, KSchild, Ionen, Gauss, SLaser,
' LLaser and Raketen. Partial merges these declarations with Form1's other parts into one class,
' so any base class named in another part must agree with Form. The fields only hold references
' and stay Nothing until code assigns a TextBox to each; reading one before that raises a
' NullReferenceException. Being Friend, they are reachable from anywhere in the same assembly.
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    ''' <summary>
    ''' WithEvents lets a method in Form1 subscribe to this field's events with a Handles clause.
    ''' When a new TextBox is assigned to the field, those handlers are unhooked from the old
    ''' control and hooked to the new one. Renaming a field therefore means updating every Handles
    ''' clause that names it.
    ''' </summary>
    Friend WithEvents txtMSprungt9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSprungt8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSprungt7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSprungt6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSprungt5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSprungt4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSprungt3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSprungt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSprungt1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The digit suffix is the only link between fields of the same index in different sets, since
    ''' no array groups them here. Code that works on, for example, index 5 across all sets has to
    ''' name each of those fields separately.
    ''' </summary>
    Friend WithEvents txtMphala9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMphala8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMphala7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMphala6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMphala5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMphala4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMphala3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMphala2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMphala1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The GSchild set follows the same pattern, declared from 9 down to 1. Adding a tenth index
    ''' would need a new field in every set to keep the sets aligned.
    ''' </summary>
    Friend WithEvents txtMGSchild9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGSchild8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGSchild7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGSchild6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGSchild5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGSchild4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGSchild3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGSchild2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGSchild1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' From here the Plasma, KSchild and Ionen fields are interleaved per index rather than grouped
    ''' by set. Declaration order does not affect placement on screen or tab order, which come from
    ''' each control's Location and TabIndex properties.
    ''' </summary>
    Friend WithEvents txtMPlasma9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKSchild9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMIonen9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMPlasma8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKSchild8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMIonen8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMPlasma7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKSchild7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMIonen7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMPlasma6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKSchild6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMIonen6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMPlasma5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKSchild5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMIonen5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMPlasma4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKSchild4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMIonen4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMPlasma3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKSchild3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMIonen3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMPlasma2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKSchild2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMIonen2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMPlasma1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMKSchild1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMIonen1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Gauss set again runs as one block from 9 down to 1.
    ''' </summary>
    Friend WithEvents txtMGauss9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGauss8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGauss7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGauss6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGauss5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGauss4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGauss3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGauss2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMGauss1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The SLaser, LLaser and Raketen fields are interleaved the same way, here for indexes 9 down
    ''' to 6.
    ''' </summary>
    Friend WithEvents txtMSLaser9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLLaser9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRaketen9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSLaser8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLLaser8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRaketen8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSLaser7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLLaser7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRaketen7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMSLaser6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMLLaser6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMRaketen6 As System.Windows.Forms.TextBox

#End Region

End Class
