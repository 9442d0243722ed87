Imports System.Net

Public Class MenuTests
    <Fact>
    Public Sub SettingsFileMadeByTheMenuIsAppliedAtStart()
        ' The program looks for the file at its base folder followed by the name.
        Dim settings As String = AppDomain.CurrentDomain.BaseDirectory & "settings.txt"
        ' The settings file is in the base folder, not in the fresh folder Start makes, so Finally
        ' deletes it to keep later starts from reading it.
        Try
            Dim form = Editor.Start()
            ' Two dialogs are answered in order before the menu item runs: "OK" first, then the
            ' save dialog with the settings path.
            Dialogs.AnswerNext("OK")
            Dialogs.AnswerNext("Save", settings)
            form.CreateFileToolStripMenuItem.PerformClick()
            ' Switches three written values so the next start has non-default display,
            ' reset-on-add and music settings to apply.
            IO.File.WriteAllText(settings, IO.File.ReadAllText(settings).Replace("Displayed Code = selected", "Displayed Code = full").Replace("Sublevel = false", "Sublevel = true").Replace("Music Settings = normal", "Music Settings = rest"))

            ' Start clears the My.Forms default instances, so this is a new Form1 whose Load reads
            ' the changed file.
            form = Editor.Start()
            Assert.True(form.opt_fullcaveOption.Checked)
            Assert.True(form.FullCaveToolStripMenuItem.Checked)
            Assert.True(form.ResetAllWidgetsUponAddingASublevelToolStripMenuItem.Checked)
            ' The Display menu item switches the view back to the selected sublevel.
            form.DisplayToolStripMenuItem.PerformClick()
            Assert.True(form.opt_selSubOption.Checked)

            ' Reset on add clears the widgets once the sublevel is added.
            form.btn_AddTreasure.PerformClick()
            ' The music value "rest" from the file shows as "{f012} 4 2", the same value the rest
            ' option gives in PropertiesTests.
            form.btn_AddSublevel.PerformClick()
            Assert.Equal("0 Total", form.lbl_treasurecount.Text)
            Assert.Contains("{f012} 4 2", form.txt_FullCave.Text)
        Finally
            IO.File.Delete(settings)
        End Try
    End Sub

    <Fact>
    Public Sub CheckForUpdateComparesTheServedVersion()
        ' The version file: the program's own version (App.vbproj) first, then a newer one.
        Dim listener As New HttpListener()
        ' The server thread answers exactly two requests, "1.1" then "9.9", so only the first two
        ' update checks get a reply.
        listener.Prefixes.Add("http://127.0.0.1:8719/")
        listener.Start()
        Dim versions = {"1.1", "9.9"}
        Dim server As New Threading.Thread(
            Sub()
                For Each version In versions
                    Dim context = listener.GetContext()
                    Dim body = Text.Encoding.ASCII.GetBytes(version)
                    context.Response.OutputStream.Write(body, 0, body.Length)
                    context.Response.Close()
                Next
            End Sub)
        server.Start()
        Dim form = Editor.Start()
        Try
            ' Points the update check at the local listener.
            Global.My.MySettings.Default.Item("UpdateAddress") = "http://127.0.0.1:8719/version.txt"
            Dialogs.AnswerNext("OK")
            form.CheckForUpdateToolStripMenuItem.PerformClick()
            ' When the served version is the same, the last dialog seen is not the update
            ' question.
            Assert.NotEqual("P2CC - Check for Update|", Dialogs.Seen.Last())

            ' The newer "9.9" brings up the update question. Answering No must still leave Form1's
            ' cursor at Default.
            Dialogs.AnswerNext("No")
            form.CheckForUpdateToolStripMenuItem.PerformClick()
            Assert.Equal("P2CC - Check for Update|", Dialogs.Seen.Last())
            Assert.Equal(Cursors.Default, form.Cursor)

            ' Without a connection the check says so and ends.
            listener.Close()
            Dialogs.AnswerNext("OK")
            form.CheckForUpdateToolStripMenuItem.PerformClick()
            Assert.Equal(Cursors.Default, form.Cursor)
        Finally
            listener.Close()
        End Try
    End Sub
End Class
