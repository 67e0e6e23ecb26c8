Imports Microsoft.Win32

''' <summary>
''' Drives the Credit page's check boxes and contact button. Settings.Reload drops in-memory values
''' and rereads what was saved, so each assert sees only what a click actually saved.
''' </summary>
Public Class SettingsPageTests

    ''' <summary>
    ''' Run key under HKLM. The program's entry there is named after the product and holds its
    ''' executable path.
    ''' </summary>
    Const RunKey = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"

    <Fact>
    Sub RunAtStartupSavesAndWritesTheRunValue()
        ' A fresh Mono registry has no Run key, so writing the entry fails as it does without admin rights.
        Registry.LocalMachine.DeleteSubKeyTree(RunKey, False)
        Settings.startup = "False"
        OnOwnThread(
            Sub()
                ' Answering boxes is set up before any click. The single box raised when the
                ' registry write fails is closed and recorded as "OK".
                Dim boxes = AnswerBoxes("LorriTec")
                Dim page = Pages.Credit
                page.Show()
                ' The failed write leaves the box unticked, and "False" stays saved.
                Click(page.run_startupcheck)
                Assert.False(page.run_startupcheck.Checked)
                Settings.Reload()
                Assert.Equal("False", Settings.startup)
                Assert.Equal({"OK"}, boxes)

                ' Windows always has the Run key; here the host's state is made.
                Registry.LocalMachine.CreateSubKey(RunKey).Dispose()
                ' With the key present, ticking saves "True" and writes ExecutablePath under
                ' ProgramName.
                Click(page.run_startupcheck)
                Assert.True(page.run_startupcheck.Checked)
                Settings.Reload()
                Assert.Equal("True", Settings.startup)
                Using key = Registry.LocalMachine.OpenSubKey(RunKey)
                    Assert.Equal(Application.ExecutablePath, key.GetValue(ProgramName))
                End Using

                ' Unticking saves "False" and removes the value again.
                Click(page.run_startupcheck)
                Settings.Reload()
                Assert.Equal("False", Settings.startup)
                Using key = Registry.LocalMachine.OpenSubKey(RunKey)
                    Assert.Null(key.GetValue(ProgramName))
                End Using
            End Sub)
    End Sub

    <Fact>
    Sub AutomaticCheckIsSavedAndANewStartShowsBothBoxes()
        ' As on a first start: nothing saved yet, so every setting reads its default. Reading one
        ' setting loads them all.
        Assert.NotNull(Settings.auto_update)
        ' Clearing each loaded SerializedValue makes every setting read its default, and
        ' auto_update's default ticks updatecheck.
        For Each value As Configuration.SettingsPropertyValue In Settings.PropertyValues
            value.SerializedValue = Nothing
        Next
        OnOwnThread(
            Sub()
                Dim page = Pages.Credit
                page.Show()
                Assert.True(page.updatecheck.Checked)
                ' One click saves all settings. startup and update_url must come back as their
                ' defaults, not as empty values.
                Click(page.updatecheck)
                Settings.Reload()
                Assert.Equal({"False", "False"}, {Settings.auto_update, Settings.startup})
                Assert.Equal("https://downloads.example/measurements_updater.txt", Settings.update_url)
            End Sub)
        ' A new thread means a new Form1, whose Load reads the saved settings: startup ticked,
        ' automatic check off, so no updater opens.
        Settings.startup = "True"
        Settings.Save()
        OnOwnThread(
            Sub()
                Pages.Form1.Show()
                Assert.True(Pages.Credit.run_startupcheck.Checked)
                Assert.False(Pages.Credit.updatecheck.Checked)
                Assert.Empty(Application.OpenForms.OfType(Of LorriTec.updater))
            End Sub)
    End Sub

    <Fact>
    Sub ContactButtonOpensContactUs()
        OnOwnThread(
            Sub()
                Dim page = Pages.Credit
                page.Show()
                ' The contact button opens exactly one ContactUs, and its label carries the
                ' program's version.
                Click(page.contactbutt)
                Dim about = Application.OpenForms.OfType(Of LorriTec.ContactUs).Single()
                Assert.True(about.Visible)
                Assert.Equal("Version " & ProgramVersion, about.versionlab.Text)
            End Sub)
    End Sub
End Class
