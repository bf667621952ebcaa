Imports Xunit

''' <summary>
''' Drives frmMain as a user does, with AKI_USBIO pointing the aki_usbio stand-in at a temporary file.
''' One class, so that xunit runs the forms one after another.
''' </summary>
Public Class FrmMainTests
    Implements IDisposable

    ''' <summary>
    ''' GetTempFileName creates an empty file, so Frames later sees only the frames the stub appends
    ''' during this test.
    ''' </summary>
    Private ReadOnly port_path As String = IO.Path.GetTempFileName()
    ''' <summary>
    ''' xunit makes a new class instance for each test, so every test starts from a freshly created
    ''' form.
    ''' </summary>
    Private ReadOnly f As New frmMain()

    Public Sub New()
        ' The variable is process-wide and read when connecting, so it is set before anything can
        ' connect; a test that clears it cannot affect the next one.
        Environment.SetEnvironmentVariable("AKI_USBIO", port_path)
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A "切断" caption means still connected, so clicking disconnects first and lets the stub's
        ' writer close its file before it is deleted.
        If f.btnCom.Text = "切断" Then f.btnCom.PerformClick()
        f.Dispose()
        IO.File.Delete(port_path)
    End Sub

    ''' <summary>Runs the form's message loop until cond holds, or for ms when cond is Nothing.</summary>
    Private Sub Pump(cond As Func(Of Boolean), Optional ms As Integer = 5000)
        Dim until As Date = Now.AddMilliseconds(ms)
        ' DoEvents lets queued messages and form timers run while waiting; with cond Nothing this
        ' is a plain wait of ms.
        Do While Now < until AndAlso (cond Is Nothing OrElse Not cond())
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        ' Fails the test when the deadline passed before cond held.
        If cond IsNot Nothing Then Assert.True(cond(), "condition not met")
    End Sub

    Private Function Digits() As String
        ' Reads most significant digit first, so a frequency of 12 shows as "00000012".
        Return f.l8.Text & f.l7.Text & f.l6.Text & f.l5.Text & f.l4.Text & f.l3.Text & f.l2.Text & f.l1.Text
    End Function

    Private Sub ShowsFreq(freq As Integer)
        Pump(Function() Digits() = freq.ToString("00000000"))
    End Sub

    Private Function Frames() As String()
        Return IO.File.ReadAllLines(port_path)
    End Function

    <Fact>
    Public Sub Opens_showing_one_hertz()
        ShowsFreq(1)
    End Sub

    <Fact>
    Public Sub Connect_enables_the_controls_and_disconnect_disables_them()
        ' Every one of these is expected enabled only while connected.
        Dim controls As Control() = {f.btnOut, f.U1, f.U2, f.U3, f.U4, f.U5, f.U6, f.U7, f.U8,
                                     f.D1, f.D2, f.D3, f.D4, f.D5, f.D6, f.D7, f.D8,
                                     f.l1, f.l2, f.l3, f.l4, f.l5, f.l6, f.l7, f.l8}
        f.btnCom.PerformClick()
        Assert.Equal("切断", f.btnCom.Text)
        Assert.All(controls, Sub(c) Assert.True(c.Enabled, c.Name))
        f.btnCom.PerformClick()
        Assert.Equal("接続", f.btnCom.Text)
        Assert.All(controls, Sub(c) Assert.False(c.Enabled, c.Name))
    End Sub

    <Fact>
    Public Sub Connect_without_the_board_shows_the_message_and_stays_disconnected()
        ' With the path empty, the stub's openDevice returns False, so connecting must fail.
        Environment.SetEnvironmentVariable("AKI_USBIO", Nothing)
        Dim shown As String = Nothing
        ' PerformClick blocks while the error window is modal; the timer still ticks on the UI
        ' thread inside that loop, finds the window by caption and closes it so the click returns.
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    For Each w As Form In Application.OpenForms
                        If w.Text = "接続エラー" Then shown = w.Text : w.Close() : Exit For
                    Next
                End Sub
            closer.Start()
            f.btnCom.PerformClick()
        End Using
        Assert.Equal("接続エラー", shown)
        Assert.Equal("接続", f.btnCom.Text)
        Assert.False(f.btnOut.Enabled)
    End Sub

    <Fact>
    Public Sub Plus_and_minus_step_each_digit_and_stop_at_the_limits()
        f.btnCom.PerformClick()
        Dim ups As Button() = {f.U1, f.U2, f.U3, f.U4, f.U5, f.U6, f.U7, f.U8}
        Dim downs As Button() = {f.D1, f.D2, f.D3, f.D4, f.D5, f.D6, f.D7, f.D8}
        Dim freq As Integer = 1
        For n As Integer = 0 To 7
            ups(n).PerformClick()
            ' Each up adds 10^n, so after all eight the display reads 1 + 11111111 = 11111112, and
            ' the downs walk it back to 1.
            freq += CInt(10 ^ n)
            ShowsFreq(freq)
        Next
        For n As Integer = 0 To 7
            downs(n).PerformClick()
            freq -= CInt(10 ^ n)
            ShowsFreq(freq)
        Next
        ' Seven more steps of the top digit would pass the settings' limits, so the display is
        ' expected to stop at FREQENCY_MAX and then FREQENCY_MIN.
        For i As Integer = 1 To 7
            f.U8.PerformClick()
        Next
        ShowsFreq(WELLink.My.Settings.FREQENCY_MAX)
        For i As Integer = 1 To 7
            f.D8.PerformClick()
        Next
        ShowsFreq(WELLink.My.Settings.FREQENCY_MIN)
    End Sub

    <Fact>
    Public Sub Output_sends_the_frequency_once_per_change_while_on()
        f.btnCom.PerformClick()
        f.U1.PerformClick()
        f.btnOut.PerformClick()
        ' The button turning LightGreen is taken as output being on.
        Pump(Function() f.btnOut.BackColor = Drawing.Color.LightGreen)
        f.U2.PerformClick()
        ShowsFreq(12)
        ' Gives a pending send time to reach the port before output is turned off.
        Pump(Nothing, 300)
        f.btnOut.PerformClick()
        f.U1.PerformClick()
        ShowsFreq(13)
        f.btnCom.PerformClick()
        ' Turning on sends cmd 0001 then the current frequency 2; the change to 12 sends once
        ' more, and 13, made while off, sends nothing.
        Assert.Equal({"addr 000 cmd 0001 data 0", "addr 000 cmd 1100 data 2", "addr 000 cmd 1100 data 12"}, Frames())
    End Sub

    <Fact>
    Public Sub Reconnecting_after_disconnect_with_output_on_starts_off_and_sends_again()
        f.btnCom.PerformClick()
        f.btnOut.PerformClick()
        Pump(Function() f.btnOut.BackColor = Drawing.Color.LightGreen)
        f.btnCom.PerformClick()
        f.btnCom.PerformClick()
        Pump(Nothing, 300)
        ' After reconnecting, output must be off again even though it was on at disconnect.
        Assert.Equal(Drawing.Color.Gainsboro, f.btnOut.BackColor)
        f.btnOut.PerformClick()
        Pump(Function() f.btnOut.BackColor = Drawing.Color.LightGreen)
        f.btnCom.PerformClick()
        Assert.Equal({"addr 000 cmd 0001 data 0", "addr 000 cmd 1100 data 1",
                      "addr 000 cmd 0001 data 0", "addr 000 cmd 1100 data 1"}, Frames())
    End Sub

    <Fact>
    Public Sub Guide_link_opens_the_guide()
        Dim link As LinkLabel = f.LinkLabel1
        ' OnLinkClicked is protected, so reflection raises the click as a user would on the first
        ' link.
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Assert.True(WELLink.My.MyProject.Forms.frmGuid.Visible)
        ' Closes the guide so it does not stay open.
        WELLink.My.MyProject.Forms.frmGuid.Close()
    End Sub
End Class
