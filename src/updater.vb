Imports System.Net

Public Class updater

    Private Sub updater_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The update check does not run here in Load; it runs on the timer's first tick.
        delayer1.Start()
    End Sub

    Private Sub delayer_Tick(sender As Object, e As EventArgs) Handles delayer1.Tick
        ' The timer is stopped first so the check runs only once each time the form loads.
        delayer1.Stop()
        ' The text of trigger picks the mode. Any value other than "auto" or "forced" leaves the
        ' form open and no check runs.
        If trigger.Text = "auto" Then
            CheckForUpdatesAuto()
            ' MsgBox is modal, so the form closes only after the user dismisses any prompt.
            Close()
        ElseIf trigger.Text = "forced" Then
            CheckForUpdatesForced()
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Silent mode: the user sees a prompt only when a newer version exists. No network or any
    ''' failure produces no message.
    ''' </summary>
    Sub CheckForUpdatesAuto()
        'Check for updates (works through checking the .txt document).
        If My.Computer.Network.IsAvailable Then
            Try
                Dim wfile As HttpWebResponse = CType(HttpWebRequest.Create(My.Settings.update_url).GetResponse(), HttpWebResponse)
                Dim stream As New System.IO.StreamReader(wfile.GetResponseStream)
                Dim NuVersion As String
                ' The response is expected to be a bare version string. Trim removes surrounding
                ' whitespace such as a trailing newline before it is parsed.
                NuVersion = stream.ReadToEnd().Trim()
                Dim CurVersion = Application.ProductVersion
                stream.Close()
                ' The fetched version is shown on Form1 before the comparison, even when it is not
                ' newer.
                Form1.version.Text = NuVersion
                ' Version compares each part as a number, so "1.10.0" is newer than "1.9.0". Text
                ' that cannot be parsed throws and is caught below.
                If New Version(NuVersion) > New Version(CurVersion) Then
                    If MsgBox("The newest version of Measurements is already available. Do you want to update now?", MsgBoxStyle.YesNo + MsgBoxStyle.ApplicationModal, "LorriTec Updater") = vbYes Then
                        System.Diagnostics.Process.Start("http://www.blog.example/p/measurements.html")
                    End If
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Forced mode also reports when the version is current and when no network is available.
    ''' </summary>
    Sub CheckForUpdatesForced()
        If My.Computer.Network.IsAvailable Then
            ' Errors from the request or from parsing are swallowed, so a failed check shows no
            ' message.
            Try
                Dim wfile As HttpWebResponse = CType(HttpWebRequest.Create(My.Settings.update_url).GetResponse(), HttpWebResponse)
                Dim stream As New System.IO.StreamReader(wfile.GetResponseStream)
                Dim NuVersion As String
                NuVersion = stream.ReadToEnd().Trim()
                Dim CurVersion = Application.ProductVersion
                stream.Close()
                Form1.version.Text = NuVersion
                If New Version(NuVersion) > New Version(CurVersion) Then
                    If MsgBox("The newest version of Measurements is already available. Do you want to update now?", MsgBoxStyle.YesNo + MsgBoxStyle.ApplicationModal, "LorriTec Updater") = vbYes Then
                        System.Diagnostics.Process.Start("http://www.blog.example/p/measurements.html")
                    End If
                Else
                    ' This message also appears when the two versions are equal.
                    MsgBox("You already use the latest version of Measurements now, thank you for keeping up-to-date!", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "LorriTec Updater")
                End If
            Catch ex As Exception
            End Try
        Else
            MsgBox("Sorry! Your internet connection is unavailable. Please connect to the internet before checking for updates.", MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "LorriTec Updater")
        End If
    End Sub


End Class
