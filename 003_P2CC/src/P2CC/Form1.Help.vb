' Handles the form's help-menu actions: two items open help pages in the default browser, and one
' checks for an update. The check downloads a text from the address kept in the application
' settings and looks for the running program's product version inside it. It then either reports
' that the version is current or offers a fixed download address. The wait cursor is shown while
' the request blocks and is reset on both exit paths.
Imports System.IO
Imports System.Net

Namespace P2CC
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private Sub WhyIsItCrashingQAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WhyIsItCrashingQAToolStripMenuItem.Click
        ' Process.Start passes the address to the shell, which opens it in the default browser.
        Process.Start("http://pikmintkb.shoutwiki.com/wiki/Pikmin_2_Cave_Creator#Frequently_Asked_Questions")
    End Sub

    Private Sub ChangelogToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangelogToolStripMenuItem.Click
        Process.Start("http://pikmintkb.shoutwiki.com/wiki/Pikmin_2_Cave_Creator#Changelog")
    End Sub

    Private Sub CheckForUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckForUpdateToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        Dim Vers As String
        Try
            Dim HttpReq As HttpWebRequest = WebRequest.Create(My.Settings.UpdateAddress)
            Using HttpRes As HttpWebResponse = HttpReq.GetResponse()
                Using SReader As New StreamReader(HttpRes.GetResponseStream())
                    ' The whole response body is kept as one string, with no parsing.
                    Vers = SReader.ReadToEnd
                End Using
            End Using
        Catch ex As Exception
            ' No connection, or an error from the server: the check ends here.
            Cursor = Cursors.Default
            MsgBox("Couldn't check for an update. Make sure you have an internet connection, then try again.")
            Exit Sub
        End Try
        Dim CurrVers As String = Application.ProductVersion
        Dim answer As Integer
        If Vers.Contains(CurrVers) Then
            MsgBox("You currently have the latest version of Cave Creator.")
        Else
            ' Button2 is the default, so pressing Enter answers No.
            answer = MessageBox.Show("There is a new version available. Would you like to download it now?", "P2CC - Check for Update",
                                  MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If answer = System.Windows.Forms.DialogResult.Yes Then
                Process.Start("https://drive.google.com/uc?export=download&id=DOWNLOAD_FILE_ID")
            End If
        End If
        Cursor = Cursors.Default
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is false, managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base disposal run even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
