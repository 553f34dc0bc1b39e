' Every test drives its own Form1 on one thread; WinForms under Mono does not share forms
' between test threads.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs Form1 as a German user does: it starts and shows the form as Sub Main would, so
''' Form1_Load has run and buttons click, and reaches the Friend controls and the Private
''' arrays and handlers by name.
''' </summary>
Module Programm
    Private Const Mitglieder As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Function Starten() As Form1
        ' The program's defaults ("2,5" for the metal ratio) are written for a German culture.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Dim f As New Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>A control, a control array or a field of Form1.</summary>
    Function Teil(ByVal f As Form1, ByVal name As String) As Object
        Dim p As PropertyInfo = GetType(Form1).GetProperty(name, Mitglieder)
        If p IsNot Nothing Then Return p.GetValue(f, Nothing)
        Return GetType(Form1).GetField(name, Mitglieder).GetValue(f)
    End Function

    Function Text(ByVal f As Form1, ByVal name As String) As String
        Return Teil(f, name).Text
    End Function

    Sub Setze(ByVal f As Form1, ByVal ParamArray namenUndWerte() As String)
        For i As Integer = 0 To namenUndWerte.Length - 1 Step 2
            Teil(f, namenUndWerte(i)).Text = namenUndWerte(i + 1)
        Next
    End Sub

    ''' <summary>A click on a button or menu item, as the user makes it: on its tab.</summary>
    Sub Klick(ByVal f As Form1, ByVal name As String)
        Dim c As Object = Teil(f, name)
        If TypeOf c Is Control Then
            Dim seite As Control = c
            While Not TypeOf seite Is TabPage
                seite = seite.Parent
            End While
            Teil(f, "TabControl1").SelectedTab = seite
        End If
        c.PerformClick()
    End Sub

    ''' <summary>A Private method of Form1, such as a handler of a list or a label.</summary>
    Function Rufe(ByVal f As Form1, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return GetType(Form1).GetMethod(name, Mitglieder).Invoke(f, args)
    End Function

    Sub Waehle(ByVal f As Form1, ByVal liste As String, ByVal eintrag As String, Optional ByVal handler As String = Nothing)
        Teil(f, liste).SelectedItem = eintrag
        If handler IsNot Nothing Then Rufe(f, handler, f, EventArgs.Empty)
    End Sub

    Private Declare Function dup Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (ByVal fd As Integer, ByVal fd2 As Integer) As Integer

    ''' <summary>What native code writes to standard error while the action runs.</summary>
    Function Fehlerausgabe(ByVal aktion As Action) As String
        Dim datei As String = IO.Path.GetTempFileName()
        Dim alt As Integer = dup(2)
        Using fs As New IO.FileStream(datei, IO.FileMode.Create)
            dup2(fs.SafeFileHandle.DangerousGetHandle().ToInt32(), 2)
            Try
                aktion()
            Finally
                dup2(alt, 2)
            End Try
        End Using
        Return IO.File.ReadAllText(datei)
    End Function
End Module
