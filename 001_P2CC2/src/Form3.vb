' On load, any CaveCreatorUnits folder or zip left in the application directory is deleted. Once
' shown, the archive at My.Settings.UnitsArchiveAddress is downloaded, extracted into that folder,
' the zip is deleted and the form closes. Clearing both paths first matters because
' ZipFile.ExtractToDirectory throws if a file it extracts already exists. Only after a successful
' extraction is SublevelProperties.Button1 clicked.
Imports System.IO.Compression
Imports System.Net
Imports System.Windows.Forms.Cursors

Public Class Form3
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If IO.Directory.Exists(AppDomain.CurrentDomain.BaseDirectory & "CaveCreatorUnits") Then
            IO.Directory.Delete(AppDomain.CurrentDomain.BaseDirectory & "CaveCreatorUnits", True)
        End If
        If IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory & "CaveCreatorUnits.zip") Then
            IO.File.Delete(AppDomain.CurrentDomain.BaseDirectory & "CaveCreatorUnits.zip")
        End If
    End Sub
    Private Sub Form3_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' This Try only catches errors raised while starting the download, such as an invalid or
        ' empty address in the setting; errors during the transfer arrive in the handler instead.
        Try
            Dim wc As New WebClient
            wc.DownloadFileAsync(
             New Uri(My.Settings.UnitsArchiveAddress),
             AppDomain.CurrentDomain.BaseDirectory & "CaveCreatorUnits.zip")
            AddHandler wc.DownloadFileCompleted,
                Sub(s As Object, args As System.ComponentModel.AsyncCompletedEventArgs)
                    ' A failed download is reported through args.Error rather than thrown, so it
                    ' is checked here.
                    If args.Error IsNot Nothing Then
                        MsgBox("An error occured. Make sure you have an internet connection!")
                        Me.Close()
                        Return
                    End If
                    ' After an extraction error the zip is still deleted and the dialog still
                    ' closes, but the rooms are not shown.
                    Dim extracted As Boolean = True
                    Try
                        ZipFile.ExtractToDirectory(AppDomain.CurrentDomain.BaseDirectory & "CaveCreatorUnits.zip",
                                               AppDomain.CurrentDomain.BaseDirectory & "CaveCreatorUnits")
                    Catch ex As Exception
                        extracted = False
                        MsgBox("An error occured while unpacking the units.")
                    End Try
                    Try
                        ' A failed delete is ignored, since Form3_Load removes the zip on the next
                        ' opening.
                        IO.File.Delete(AppDomain.CurrentDomain.BaseDirectory & "CaveCreatorUnits.zip")
                    Catch ex As Exception

                    End Try

                    Me.Close()
                    If extracted Then SublevelProperties.Button1.PerformClick()
                End Sub

        Catch ex As Exception
            MsgBox("An error occured. Make sure you have an internet connection!")
            Me.Close()
        End Try
    End Sub
End Class
