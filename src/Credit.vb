Public Class Credit

    Private Sub contactbutt_Click(sender As Object, e As EventArgs) Handles contactbutt.Click
        ContactUs.Show()
    End Sub

    ''' <summary>
    ''' Handles Click, not CheckedChanged, so only user clicks run this; setting Checked from code
    ''' leaves the setting and registry untouched.
    ''' </summary>
    Private Sub run_startupcheck_Click(sender As Object, e As EventArgs) Handles run_startupcheck.Click
        If run_startupcheck.Checked = "True" Then
            Try
                ' Writing under LocalMachine needs admin rights; the setting turns on only once the
                ' entry is written, else the box is cleared again and the user is told.
                Using run = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                    run.SetValue(Application.ProductName, Application.ExecutablePath)
                End Using
                My.Settings.startup = "True"
                'if user checks the box to run at startup
            Catch ex As Exception
                run_startupcheck.Checked = False
                MsgBox("Sorry! Measurements could not be set to run at Windows startup. Please try again as an administrator.", MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "LorriTec")
            End Try
        Else
            My.Settings.startup = "False"
            Try
                ' DeleteValue throws when no entry exists; that is swallowed.
                Using run = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                    run.DeleteValue(Application.ProductName) 'if user chooses not to run startup automatically
                End Using
            Catch ex As Exception

            End Try
        End If
        My.Settings.Save()
    End Sub

    Private Sub updatecheck_Click(sender As Object, e As EventArgs) Handles updatecheck.Click
        If updatecheck.Checked = "True" Then
            My.Settings.auto_update = "True"
        Else
            My.Settings.auto_update = "False"
        End If
        My.Settings.Save()
    End Sub

    Private Sub checkupdatebutt_Click(sender As Object, e As EventArgs) Handles checkupdatebutt.Click
        updater.trigger.Text = "forced" 'force update check if user chooses to
        updater.ShowDialog()
    End Sub
End Class
