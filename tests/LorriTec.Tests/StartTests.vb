Imports System.Reflection

Public Class StartTests

    <Fact>
    Sub MainFormIsForm1AndEachButtonShowsItsPage()
        OnOwnThread(
            Sub()
                ' Off, so Form1_Load does not open the updater during this test.
                Settings.auto_update = "False"
                Dim app = LorriTec.My.MyProject.Application
                Dim hidden = BindingFlags.NonPublic Or BindingFlags.Instance
                ' OnCreateMainForm is the application framework's protected hook that sets
                ' MainForm. Invoking it by reflection checks the start form without running the
                ' application.
                app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
                Dim main = Pages.Form1
                Assert.Same(main, app.GetType().GetProperty("MainForm", hidden).GetValue(app))
                main.Show()
                ' Form1's Load hosts only the Calculator.
                Assert.Same(Pages.Calculator, main.pagepanel.Controls.Cast(Of Control).Single())

                Dim buttons As New Dictionary(Of Button, Form) From {
                    {main.areabutt, Pages.AreaForm}, {main.volbutt, Pages.CapacityVolumeForm},
                    {main.databutt, Pages.DataForm}, {main.lengthbutt, Pages.DistanceLengthForm},
                    {main.massbutt, Pages.MassWeightForm}, {main.tempbutt, Pages.TemperatureForm},
                    {main.timebutt, Pages.TimeForm}, {main.creditbutt, Pages.Credit},
                    {main.calcbutt, Pages.Calculator}}
                ' showpage clears pagepanel first, so after each click exactly one page, the
                ' button's own, is hosted and visible.
                For Each pair In buttons
                    Click(pair.Key)
                    Dim shown = main.pagepanel.Controls.Cast(Of Control).Single()
                    Assert.Same(pair.Value, shown)
                    Assert.True(shown.Visible)
                Next
                ' TemperatureForm's Load ran when its button showed it, leaving its default
                ' result.
                Assert.Equal("32", Pages.TemperatureForm.temptext2.Text)
            End Sub)
    End Sub
End Class
