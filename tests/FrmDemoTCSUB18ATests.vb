Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The form's jobs, run against the simulated module of stubs/ (one module per process, so the
''' tests run one at a time). Each test closes its form, and with it the module.
''' </summary>
Public Class FrmDemoTCSUB18ATests
    Implements IDisposable

    ''' <summary>
    ''' The simulated module reads this serial from the TCUSB18A_SERIAL environment variable; the
    ''' failing-open theory below overrides it, even with Nothing, to plug in a different module or
    ''' none.
    ''' </summary>
    Private Const Serial As String = "1234"
    Private form As FrmDemoTCSUB18A

    Public Sub New()
        ' xUnit builds a new instance for each test, so every test starts with the default module
        ' plugged in.
        Environment.SetEnvironmentVariable("TCUSB18A_SERIAL", Serial)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing the form also closes the module, which frees it for the next test's OpenN.
        If form IsNot Nothing AndAlso Not form.IsDisposed Then form.Close()
    End Sub

    Private Function Find(Of T As Control)(ByVal name As String) As T
        ' Searches nested containers too; a misspelt name throws on the (0) index instead of
        ' returning Nothing.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Shows the form, types the serial number and presses Open!.</summary>
    Private Sub OpenForm(ByVal typed As String)
        form = New FrmDemoTCSUB18A()
        form.Show()
        Find(Of TextBox)("Txt_serie").Text = typed
        Find(Of Button)("ButtonOpen").PerformClick()
    End Sub

    ''' <summary>Lets the form's timer poll the module for a while.</summary>
    Private Shared Sub Pump(ByVal milliseconds As Integer)
        ' The tests run on the form's own thread, so the polling timer only ticks while DoEvents
        ' is being called; the Sleep keeps the loop from spinning.
        Dim stopAt As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < stopAt
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Private Sub Click(ByVal name As String)
        Find(Of Button)(name).PerformClick()
        ' Waits 300 ms so the timer can poll again and show the new output states on the input
        ' buttons.
        Pump(300)
    End Sub

    <Fact>
    Public Sub TheBuiltProgramStartsAndStaysUp()
        ' The assembly path is quoted so that a path with spaces stays a single argument to mono.
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(FrmDemoTCSUB18A).Assembly.Location & """") With {.UseShellExecute = False})
        Try
            ' WaitForExit returns False when the process is still running after 5 s, which is the
            ' passing case.
            Assert.False(program.WaitForExit(5000), "the program ended on its own")
        Finally
            ' Kills the program so that no process is left holding the module.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub OpenShowsTheSerialAndVersionsAndGreysOpen()
        OpenForm(Serial)
        ' The serial is shown zero-padded to eight digits: 1234 becomes 00001234.
        Assert.Equal("SN: 00001234", Find(Of Label)("LabelSN").Text)
        Assert.Equal("Version DLL: 1 Version Firmware: 2", Find(Of Label)("LabelVersion").Text)
        Assert.False(Find(Of Button)("ButtonOpen").Enabled)
    End Sub

    <Theory>
    <InlineData("1234", "99", "Numero de serie incorrect", True)>
    <InlineData(Nothing, "1234", "Pas de module TC/USB-18A détecté", True)>
    <InlineData("1234", "", "Numero de serie incorrect", False)>
    Public Sub OpenThatFailsShowsWhy(ByVal plugged As String, ByVal typed As String, ByVal expected As String, ByVal closesTheWindow As Boolean)
        Environment.SetEnvironmentVariable("TCUSB18A_SERIAL", plugged)
        Dim shown As String = Nothing
        ' The message box is modal, so OpenForm blocks inside it; this timer ticks within the
        ' box's message loop, copies its private msgbox_text and closes it so that OpenForm can
        ' return.
        Dim dismiss As New Timer With {.Interval = 200}
        AddHandler dismiss.Tick,
            Sub()
                ' The loop runs backwards because closing a form removes it from OpenForms.
                For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                    Dim box As Form = Application.OpenForms(i)
                    If box.GetType().Name = "MessageBoxForm" Then
                        dismiss.Stop()
                        shown = CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                        box.Close()
                    End If
                Next
            End Sub
        dismiss.Start()
        OpenForm(typed)
        ' Stops the timer from ticking in later tests.
        dismiss.Dispose()
        Assert.Equal(expected, shown)
        ' Only an empty serial leaves the window open; a wrong serial or a missing module also
        ' closes it.
        Assert.Equal(closesTheWindow, form.IsDisposed)
    End Sub

    <Fact>
    Public Sub EachOutputButtonFlipsOnlyItsOwnOutput()
        OpenForm(Serial)
        ' S1 is pressed twice, so it ends off (Green), while S3 is left on (Lime); on the
        ' simulated module, S3 lights inputs E3 and E7.
        Click("Btn_S1")
        Click("Btn_S3")
        Click("Btn_S1")
        Assert.Equal(Color.Green, Find(Of Button)("Btn_S1").BackColor)
        Assert.Equal(Color.Lime, Find(Of Button)("Btn_S3").BackColor)
        Assert.Equal(Color.Green, Find(Of Button)("Btn_E1").BackColor)
        Assert.Equal(Color.Lime, Find(Of Button)("Btn_E3").BackColor)
        Assert.Equal(Color.Lime, Find(Of Button)("Btn_E7").BackColor)
    End Sub

    <Fact>
    Public Sub PollingLightsTheInputsAndShowsTheirCounters()
        OpenForm(Serial)
        ' Three presses leave S2 on, off, on: two rising edges, so the counters of E2 and E6 both
        ' read 2.
        Click("Btn_S2")
        Click("Btn_S2")
        Click("Btn_S2")
        Assert.Equal(Color.Lime, Find(Of Button)("Btn_E2").BackColor)
        Assert.Equal(Color.Lime, Find(Of Button)("Btn_E6").BackColor)
        Assert.Equal(Color.Green, Find(Of Button)("Btn_E1").BackColor)
        Assert.Equal("2", Find(Of TextBox)("Txt_E2").Text)
        Assert.Equal("2", Find(Of TextBox)("Txt_E6").Text)
        Assert.Equal("0", Find(Of TextBox)("Txt_E1").Text)
    End Sub

    <Fact>
    Public Sub AnalogOutputsComeBackOnTheWiredAnalogInputs()
        OpenForm(Serial)
        ' Analog outputs 1 and 2 are read back on analog inputs 3 and 4.
        Find(Of NumericUpDown)("Btn_Ana1").Value = 2.5D
        Find(Of NumericUpDown)("Btn_Ana2").Value = -1.2D
        Pump(300)
        Assert.Equal(2.5.ToString("0.00"), Find(Of Label)("LabelTxt_Ana1").Text)
        Assert.Equal((-1.2).ToString("0.00"), Find(Of Label)("LabelTxt_Ana2").Text)
        Assert.Equal(2.5.ToString("0.00"), Find(Of Label)("LabelTxt_Ana3").Text)
        Assert.Equal((-1.2).ToString("0.00"), Find(Of Label)("LabelTxt_Ana4").Text)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowClosesTheModuleOnlyWhenItOpenedIt()
        OpenForm(Serial)
        form.Close()
        ' A second Close must fail, which shows that closing the form already closed the module.
        Assert.Equal(4, TCUSB18A.TCUSB18A_Close(1))

        ' Here the module is opened by the test and not by the form, so closing the form must
        ' leave it open and this Close returns 0.
        Assert.Equal(0, TCUSB18A.TCUSB18A_OpenN(1, CUInt(Serial)))
        form = New FrmDemoTCSUB18A()
        form.Show()
        form.Close()
        Assert.Equal(0, TCUSB18A.TCUSB18A_Close(1))
    End Sub

End Class
