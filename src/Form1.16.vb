' Declares, for one part of the partial Form1 class, WithEvents fields for labels, text boxes and
' a menu item, so handler methods can bind to their events through Handles clauses.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Math


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning a new object to any WithEvents field moves its Handles-bound handlers to that
    ''' object.
    ''' </summary>
    Friend WithEvents lblPSchnitt17 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt15 As System.Windows.Forms.Label
    Friend WithEvents lblPSchnitt16 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents lblFSinn15 As System.Windows.Forms.Label
    Friend WithEvents txtFStufe15 As System.Windows.Forms.TextBox
    Friend WithEvents lblFDeut14 As System.Windows.Forms.Label
    Friend WithEvents lblFKrist14 As System.Windows.Forms.Label
    Friend WithEvents lblFMet14 As System.Windows.Forms.Label
    Friend WithEvents lblFSinn14 As System.Windows.Forms.Label
    Friend WithEvents txtFStufe14 As System.Windows.Forms.TextBox
    Friend WithEvents lblPuFo14 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    ''' <summary>
    ''' A MenuItem belongs to the classic MainMenu and ContextMenu model, not to ToolStrip menus.
    ''' </summary>
    Friend WithEvents mitAltLaden As System.Windows.Forms.MenuItem
End Class
