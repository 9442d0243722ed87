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

    Public Sub Pump(Optional milliseconds As Integer = 300)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub
End Module
