Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user does. Each test runs on a thread of its own, and My.Forms
''' keeps its default instances per thread, so every test meets fresh pages.
''' </summary>
Module UI

    ReadOnly Property Pages As LorriTec.My.MyProject.MyForms
        Get
            Return LorriTec.My.MyProject.Forms
        End Get
    End Property

    ReadOnly Property Settings As LorriTec.My.MySettings
        Get
            Return LorriTec.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' Application.ProductName and ProductVersion as the program's code reads them: Mono answers
    ''' them from the calling assembly while the test host has no entry assembly.
    ''' </summary>
    ReadOnly Property ProgramName As String = GetType(LorriTec.Form1).Assembly.GetCustomAttribute(Of AssemblyProductAttribute)().Product
    ReadOnly Property ProgramVersion As String = GetType(LorriTec.Form1).Assembly.GetCustomAttribute(Of AssemblyInformationalVersionAttribute)().InformationalVersion

    Sub OnOwnThread(body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             open.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Throw New TargetInvocationException(failure)
    End Sub

    ''' <summary>Raises Click as a user's click does; a check box toggles first.</summary>
    Sub Click(target As Control)
        Clicker.Click(target)
    End Sub

    ''' <summary>Types text into the box and presses Enter.</summary>
    Sub Type(box As TextBox, text As String)
        box.Text = text
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>Lets the thread's messages run until done() holds or ten seconds pass.</summary>
    Sub PumpUntil(done As Func(Of Boolean))
        Dim giveUp = DateTime.Now.AddSeconds(10)
        Do Until done() OrElse DateTime.Now > giveUp
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Closes each message box with this title as it opens, answering no, and notes its buttons:
    ''' "No Yes" for a question, "OK" for the others.
    ''' </summary>
    Function AnswerBoxes(title As String) As List(Of String)
        Dim seen As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim closer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text = title AndAlso answered.Add(f)).ToList()
                    seen.Add(String.Join(" ", box.Controls.OfType(Of Button).Select(Function(b) b.Text.Replace("&", "")).OrderBy(Function(t) t)))
                    box.Close()
                Next
            End Sub
        closer.Start()
        Return seen
    End Function

    Private Class Clicker
        Inherits Control

        Shared Shadows Sub Click(target As Control)
            Call New Clicker().InvokeOnClick(target, EventArgs.Empty)
        End Sub
    End Class
End Module
