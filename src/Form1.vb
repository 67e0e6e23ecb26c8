Public Class Form1

    ''' <summary>
    ''' Shows Credit's check boxes as saved (their handlers answer Click only, so nothing is saved
    ''' again here), opens the Calculator, and runs the silent update check when it is on.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Credit.run_startupcheck.Checked = My.Settings.startup
        Credit.updatecheck.Checked = My.Settings.auto_update
        showpage(Calculator)
        If My.Settings.auto_update = "True" Then updater.Show()
    End Sub

    ''' <summary>
    ''' Hosts the borderless page in pagepanel in place of the one shown before.
    ''' </summary>
    Sub showpage(ByVal page As Form)
        pagepanel.Controls.Clear()
        page.TopLevel = False
        pagepanel.Controls.Add(page)
        page.Show()
    End Sub

    Private Sub pagebutt_Click(sender As Object, e As EventArgs) Handles calcbutt.Click, areabutt.Click, volbutt.Click, databutt.Click, lengthbutt.Click, massbutt.Click, tempbutt.Click, timebutt.Click, creditbutt.Click
        If sender Is calcbutt Then showpage(Calculator)
        If sender Is areabutt Then showpage(AreaForm)
        If sender Is volbutt Then showpage(CapacityVolumeForm)
        If sender Is databutt Then showpage(DataForm)
        If sender Is lengthbutt Then showpage(DistanceLengthForm)
        If sender Is massbutt Then showpage(MassWeightForm)
        If sender Is tempbutt Then showpage(TemperatureForm)
        If sender Is timebutt Then showpage(TimeForm)
        If sender Is creditbutt Then showpage(Credit)
    End Sub
End Class
