Public Class Credit

    Private Sub contactbutt_Click(sender As Object, e As EventArgs) Handles contactbutt.Click
        ContactUs.Show()
    End Sub

    ''' <summary>
    ''' Handles Click, not CheckedChanged, so only user clicks run this; setting Checked from code
    ''' leaves the setting and registry untouched.
    ''' </summary>
    Private Sub run_startupcheck_CheckedChanged(sender As Object, e As EventArgs) Handles run_startupcheck.Click
        If run_startupcheck.Checked = "True" Then
            My.Settings.startup = "True"
            Try
                ' Writing under LocalMachine needs admin rights; any failure is swallowed, and the
                ' setting is still saved below.
                My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True).SetValue(Application.ProductName, Application.ExecutablePath)
                'if user checks the box to run at startup
            Catch ex As Exception
            End Try
        Else
            My.Settings.startup = "False"
            Try
                ' DeleteValue throws when no entry exists; that is swallowed too.
                My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True).DeleteValue(Application.ProductName) 'if user chooses not to run startup automatically
            Catch ex As Exception

            End Try
        End If
        My.Settings.Save()
    End Sub

    Private Sub updatecheck_CheckedChanged(sender As Object, e As EventArgs) Handles updatecheck.Click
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
