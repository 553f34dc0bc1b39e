' Declares, as fields only, the labels, buttons, group boxes, tab pages and radio buttons of
' Form1, each Friend so any code in the assembly can reach it and WithEvents so that handlers with
' Handles clauses attach to whatever control the field currently holds.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Vom Windows Form Designer generierter Code"

    ''' <summary>
    ''' No field here is assigned, so each stays Nothing until set; reading a property of one before
    ''' then throws a NullReferenceException, and while a field is Nothing no Handles-clause handler
    ''' for it receives events.
    ''' </summary>
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    ''' <summary>
    ''' These twelve labels form a set whose names recur, each with an F appended, in the twelve
    ''' fields from lblSZerstF on; code that walks both sets side by side must keep them the same
    ''' length and order.
    ''' </summary>
    Friend WithEvents lblSZerst As System.Windows.Forms.Label
    Friend WithEvents lblSBomber As System.Windows.Forms.Label
    Friend WithEvents lblSSchlachter As System.Windows.Forms.Label
    Friend WithEvents lblSKreuz As System.Windows.Forms.Label
    Friend WithEvents lblSSchwJgr As System.Windows.Forms.Label
    Friend WithEvents lblSLJgr As System.Windows.Forms.Label
    Friend WithEvents lblSPlasma As System.Windows.Forms.Label
    Friend WithEvents lblSGauss As System.Windows.Forms.Label
    Friend WithEvents lblSIonen As System.Windows.Forms.Label
    Friend WithEvents lblSschwL As System.Windows.Forms.Label
    Friend WithEvents lblLLaser As System.Windows.Forms.Label
    Friend WithEvents lblSRacks As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its lbl prefix this field is typed Button, so it raises Click like any button and
    ''' offers no Label-only members; code that treats it as a Label will not compile.
    ''' </summary>
    Friend WithEvents lblSBerech As System.Windows.Forms.Button
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents lblSDeut As System.Windows.Forms.Label
    Friend WithEvents lblSKrist As System.Windows.Forms.Label
    Friend WithEvents lblSMet As System.Windows.Forms.Label
    Friend WithEvents lblSTage As System.Windows.Forms.Label
    Friend WithEvents lblSStunden As System.Windows.Forms.Label
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each field in this run matches exactly one name in the run starting at lblSZerst, with F
    ''' added, one to one and in the same order.
    ''' </summary>
    Friend WithEvents lblSZerstF As System.Windows.Forms.Label
    Friend WithEvents lblSBomberF As System.Windows.Forms.Label
    Friend WithEvents lblSSchlachterF As System.Windows.Forms.Label
    Friend WithEvents lblSKreuzF As System.Windows.Forms.Label
    Friend WithEvents lblSSchwJgrF As System.Windows.Forms.Label
    Friend WithEvents lblSLJgrF As System.Windows.Forms.Label
    Friend WithEvents lblSPlasmaF As System.Windows.Forms.Label
    Friend WithEvents lblSGaussF As System.Windows.Forms.Label
    Friend WithEvents lblSIonenF As System.Windows.Forms.Label
    Friend WithEvents lblSschwLF As System.Windows.Forms.Label
    Friend WithEvents lblLLaserF As System.Windows.Forms.Label
    Friend WithEvents lblSRacksF As System.Windows.Forms.Label
    Friend WithEvents lblStatsHelp As System.Windows.Forms.Label
    ''' <summary>
    ''' Fifteen TabPage fields are declared in all, these fourteen and Gravi further down; a page
    ''' shows only once it is added to a TabControl's TabPages collection, and its order there, not
    ''' the order of these declarations, sets the tab order.
    ''' </summary>
    Friend WithEvents Plandaten1 As System.Windows.Forms.TabPage
    Friend WithEvents Forschung As System.Windows.Forms.TabPage
    Friend WithEvents Einheitenrech As System.Windows.Forms.TabPage
    Friend WithEvents Flugzeiten As System.Windows.Forms.TabPage
    Friend WithEvents CountDown As System.Windows.Forms.TabPage
    Friend WithEvents Energie As System.Windows.Forms.TabPage
    Friend WithEvents Produktion As System.Windows.Forms.TabPage
    Friend WithEvents Mond As System.Windows.Forms.TabPage
    Friend WithEvents TauschOMat As System.Windows.Forms.TabPage
    Friend WithEvents TransenKalk As System.Windows.Forms.TabPage
    Friend WithEvents Plandaten2 As System.Windows.Forms.TabPage
    Friend WithEvents Statistik As System.Windows.Forms.TabPage
    Friend WithEvents Allgemein As System.Windows.Forms.TabPage
    Friend WithEvents Help As System.Windows.Forms.TabPage
    Friend WithEvents grbSName As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' If these three radio buttons share one container, WinForms lets only one of them be checked
    ''' at a time, so checking one clears the others automatically.
    ''' </summary>
    Friend WithEvents rdbSchiff3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbSchiff2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbSchiff1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    ''' <summary>
    ''' Gravi sits apart from the other TabPage fields, but field order has no effect at runtime, so
    ''' it behaves like the rest.
    ''' </summary>
    Friend WithEvents Gravi As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
#End Region

End Class
