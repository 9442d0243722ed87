<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the editor's Form1 as the program does: the default instance that My.Forms creates,
''' shown so that its Load runs, in a working folder of its own.
''' </summary>
Public Module Editor
    Public Function Start(Optional settingsText As String = Nothing) As Global.P2CC.Form1
        Global.My.MyProject.Forms.Form1 = Nothing
        Global.My.MyProject.Forms.AddEnemy = Nothing
        Global.My.MyProject.Forms.SublevelProperties = Nothing
        Dim folder As String = Path.Combine(Path.GetTempPath(), "p2cc-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        If settingsText IsNot Nothing Then File.WriteAllText("settings.txt", settingsText)
        Dim form As Global.P2CC.Form1 = Global.My.MyProject.Forms.Form1
        form.Show()
        Pump()
        Return form
    End Function

    ''' <summary>Presses a shortcut on the form, as the keyboard does.</summary>
    Public Sub Press(form As Form, keys As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, {New KeyEventArgs(keys)})
        Pump()
    End Sub

    Public Function Field(form As Object, name As String) As Object
        Return form.GetType().GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(form)
    End Function

    ''' <summary>Waits until the fade of the AddEnemy window or of Sublevel Properties is over.</summary>
    Public Function WaitUntil(condition As Func(Of Boolean), Optional seconds As Integer = 10) As Boolean
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until condition() OrElse Now > until
            Pump(50)
        Loop
        Return condition()
    End Function

    Public Sub Pump(Optional milliseconds As Integer = 300)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub
End Module
