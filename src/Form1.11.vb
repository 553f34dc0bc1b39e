' Holds part of the Form1 window's controls as fields: labels, menu items, text boxes, tab pages
' and group boxes. Each field is Friend WithEvents, so code anywhere in the assembly can reach the
' control, and Handles clauses in Form1 attach to its events. Every field starts as Nothing, so
' any code that reads a control or relies on its handlers must run after an instance has been
' assigned to that field.
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The lblGesFl labels are declared from 6 down to 1, but declaration order has no effect on
    ''' where they appear; that depends on the properties and parent set on each instance.
    ''' </summary>
    Friend WithEvents lblGesFl6 As System.Windows.Forms.Label
	Friend WithEvents lblGesFl5 As System.Windows.Forms.Label
	Friend WithEvents lblGesFl4 As System.Windows.Forms.Label
	Friend WithEvents lblGesFl3 As System.Windows.Forms.Label
	Friend WithEvents lblGesFl2 As System.Windows.Forms.Label
	Friend WithEvents lblGesFl1 As System.Windows.Forms.Label
	''' <summary>
	''' Because these fields are WithEvents, assigning a new MenuItem to one moves its Handles-bound
	''' Click handlers from the old item to the new one.
	''' </summary>
	Friend WithEvents mitSpeichernunter As System.Windows.Forms.MenuItem
	Friend WithEvents mitSpeichern As System.Windows.Forms.MenuItem
	Friend WithEvents mitAllgemein As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents lblKRentab As System.Windows.Forms.Label
    Friend WithEvents lblRentab As System.Windows.Forms.Label
    ''' <summary>
    ''' The lblPSchnitt labels are separate fields, not an array, so code that picks one by number
    ''' must name the field directly.
    ''' </summary>
    Friend WithEvents lblPSchnitt8 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt7 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt6 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt5 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt4 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt3 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt2 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt14 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt13 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt12 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt11 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt10 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt9 As System.Windows.Forms.Label
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents mitHilfe As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The Text of each of these text boxes is a String, so numeric use needs a conversion that can
    ''' fail on empty or non-numeric input.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents txtCh As System.Windows.Forms.TextBox
    Friend WithEvents txtCsec As System.Windows.Forms.TextBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TabPage shows nothing on its own and appears only once it is added to a TabControl's
    ''' TabPages collection.
    ''' </summary>
    Friend WithEvents Monddaten As System.Windows.Forms.TabPage
    Friend WithEvents MondVerteid As System.Windows.Forms.TabPage
    Friend WithEvents MondFlotte As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Declaring labels after a group box does not place them inside it; only adding them to its
    ''' Controls collection does, and disposing the group box then disposes them too.
    ''' </summary>
    Friend WithEvents GroupBox56 As System.Windows.Forms.GroupBox
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents Label329 As System.Windows.Forms.Label
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents Label331 As System.Windows.Forms.Label
    Friend WithEvents Label332 As System.Windows.Forms.Label
    Friend WithEvents Label333 As System.Windows.Forms.Label
    Friend WithEvents Label334 As System.Windows.Forms.Label
    Friend WithEvents Label335 As System.Windows.Forms.Label
    Friend WithEvents Label345 As System.Windows.Forms.Label
    ''' <summary>
    ''' A handler meant for all of these labels must list every field in its Handles clause or be
    ''' attached with AddHandler.
    ''' </summary>
    Friend WithEvents GroupBox58 As System.Windows.Forms.GroupBox
    Friend WithEvents Label353 As System.Windows.Forms.Label
    Friend WithEvents Label354 As System.Windows.Forms.Label
    Friend WithEvents Label355 As System.Windows.Forms.Label
    Friend WithEvents Label356 As System.Windows.Forms.Label
    Friend WithEvents Label357 As System.Windows.Forms.Label
    Friend WithEvents Label358 As System.Windows.Forms.Label
    Friend WithEvents Label359 As System.Windows.Forms.Label
    Friend WithEvents Label360 As System.Windows.Forms.Label
    Friend WithEvents Label361 As System.Windows.Forms.Label
    Friend WithEvents Label362 As System.Windows.Forms.Label
End Class
