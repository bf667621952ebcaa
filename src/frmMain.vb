''' <summary>
''' Drives a USB IO device from a form that holds a frequency value (freq), lets the user step each
''' of its eight decimal digits up or down, and shows the digits on labels l1 to l8. A timer redraws
''' the digits on every tick and, while output is on, sends freq to the device only when it differs
''' from last_freq. Each value goes out as a frame built by send_cmd: a strobe start, three zero
''' address bits, four command bits, 26 data bits and a strobe end. Each bit and strobe is a
''' separate SendRecv call on aki_usbio, so openDevice must have succeeded first, and the connect
''' button enables the digit and output controls only after it has.
''' </summary>
Public Class frmMain
    Dim out_state As Boolean = False
    Dim freq As Integer = 1
    Dim last_freq As Integer = 0
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The timer runs from load onward, even before connecting, but it only sends while
        ' out_state is True, and out_state can only be set through btnOut, which is enabled only
        ' after openDevice succeeds.
        timCom.Start()
    End Sub
    ''' <summary>
    ''' last_freq only moves while output is on, so a change made while off is sent on the first
    ''' tick after switching on. Because freq starts at 1 and last_freq at 0, the first tick with
    ''' output on always sends. 切断 switches output off and clears last_freq, so this holds again
    ''' after reconnecting.
    ''' </summary>
    Private Sub timCom_Tick(sender As Object, e As EventArgs) Handles timCom.Tick
        print_freq()
        If out_state Then
            btnOut.BackColor = Color.LightGreen
            If freq <> last_freq Then
                send_cmd("1100", freq)
            End If
            last_freq = freq
        Else
            btnOut.BackColor = Color.Gainsboro
        End If
    End Sub


    Private Sub bgRef_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgRef.DoWork
    End Sub

    '接続処理
    Private Sub btnCom_Click(sender As Object, e As EventArgs) Handles btnCom.Click
        Try
            ' The button's caption serves as the connection state, so the texts "接続" and "切断" here
            ' and in the assignments below must stay in step or toggling breaks.
            If btnCom.Text = "接続" Then
                If aki_usbio.openDevice() Then
                    btnOut.Enabled = True

                    U1.Enabled = True
                    U2.Enabled = True
                    U3.Enabled = True
                    U4.Enabled = True
                    U5.Enabled = True
                    U6.Enabled = True
                    U7.Enabled = True
                    U8.Enabled = True

                    D1.Enabled = True
                    D2.Enabled = True
                    D3.Enabled = True
                    D4.Enabled = True
                    D5.Enabled = True
                    D6.Enabled = True
                    D7.Enabled = True
                    D8.Enabled = True

                    l1.Enabled = True
                    l2.Enabled = True
                    l3.Enabled = True
                    l4.Enabled = True
                    l5.Enabled = True
                    l6.Enabled = True
                    l7.Enabled = True
                    l8.Enabled = True

                    btnCom.Text = "切断"
                    btnCom.BackColor = Color.LightGreen
                Else
                    MessageBox.Show("USB IOが見つかりませんでした", "接続エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Else
                '切断処理
                aki_usbio.closeDevice()
                ' Clearing out_state stops the timer from sending once the device is closed.
                out_state = False
                last_freq = 0
                btnOut.Enabled = False

                U1.Enabled = False
                U2.Enabled = False
                U3.Enabled = False
                U4.Enabled = False
                U5.Enabled = False
                U6.Enabled = False
                U7.Enabled = False
                U8.Enabled = False

                D1.Enabled = False
                D2.Enabled = False
                D3.Enabled = False
                D4.Enabled = False
                D5.Enabled = False
                D6.Enabled = False
                D7.Enabled = False
                D8.Enabled = False

                l1.Enabled = False
                l2.Enabled = False
                l3.Enabled = False
                l4.Enabled = False
                l5.Enabled = False
                l6.Enabled = False
                l7.Enabled = False
                l8.Enabled = False

                btnCom.Text = "接続"
                btnCom.BackColor = Color.Gainsboro
            End If
            btnOut.BackColor = Color.Gainsboro
        Catch ex As Exception
            MessageBox.Show("通信エラーが発生しました", "通信エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    
    Private Sub Up_Click(sender As Object, e As EventArgs) Handles U1.Click, U2.Click, U3.Click, U4.Click, U5.Click, U6.Click, U7.Click, U8.Click
        Dim inc As Integer = 1
        ' The second character of the sender's name picks the digit, so U1 leaves the loop empty
        ' and inc stays 1, while U3 runs it twice and inc becomes 100.
        For i As Integer = 2 To CInt(Mid(sender.Name, 2, 1))
            inc *= 10
        Next
        freq += inc
        ' The result is clamped to the FREQENCY_MAX setting rather than rejected, so a step that
        ' would pass the limit lands exactly on it.
        If freq > My.Settings.FREQENCY_MAX Then freq = My.Settings.FREQENCY_MAX
    End Sub

    Private Sub Down_Click(sender As Object, e As EventArgs) Handles D1.Click, D2.Click, D3.Click, D4.Click, D5.Click, D6.Click, D7.Click, D8.Click
        Dim inc As Integer = 1
        For i As Integer = 2 To CInt(Mid(sender.Name, 2, 1))
            inc *= 10
        Next
        freq -= inc
        If freq < My.Settings.FREQENCY_MIN Then freq = My.Settings.FREQENCY_MIN
    End Sub
    Private Sub print_freq()
        ' l1 gets the last character and l8 the first. For example, 1234 pads to "00001234",
        ' giving l1 "4", l4 "1" and l5 to l8 "0".
        Dim f As String = freq.ToString.PadLeft(8, "0")
        l1.Text = Mid(f, 8, 1)
        l2.Text = Mid(f, 7, 1)
        l3.Text = Mid(f, 6, 1)
        l4.Text = Mid(f, 5, 1)
        l5.Text = Mid(f, 4, 1)
        l6.Text = Mid(f, 3, 1)
        l7.Text = Mid(f, 2, 1)
        l8.Text = Mid(f, 1, 1)
    End Sub
    Private Sub btnOut_Click(sender As Object, e As EventArgs) Handles btnOut.Click
        out_state = Not out_state
        If out_state Then
            ' Only switching on sends anything here: command "0001" with zero data. The frequency
            ' is left to the next tick, which sends it only if freq differs from last_freq.
            send_cmd("0001", 0)
        End If
    End Sub

    Private Sub send_bit(bit As Byte)
        Dim inp_buf(63) As Byte
        Dim out_buf(63) As Byte
        inp_buf(0) = 32
        inp_buf(1) = 1
        ' The third byte takes three values in turn: bit+4, then 2 more, then 4. For bit 0 that is
        ' 4, 6, 4, and for bit 1 it is 5, 7, 4.
        inp_buf(2) = bit + 4

        inp_buf(63) = 0
        aki_usbio.SendRecv(inp_buf, out_buf)
        inp_buf(2) = 2 + bit + 4
        aki_usbio.SendRecv(inp_buf, out_buf)
        inp_buf(2) = 4
        aki_usbio.SendRecv(inp_buf, out_buf)

    End Sub
    Private Sub send_strobeStart()
        Dim inp_buf(63) As Byte
        Dim out_buf(63) As Byte
        inp_buf(0) = 32
        inp_buf(1) = 1
        inp_buf(2) = 4
        aki_usbio.SendRecv(inp_buf, out_buf)
    End Sub

    Private Sub send_strobeEnd()
        Dim inp_buf(63) As Byte
        Dim out_buf(63) As Byte
        inp_buf(0) = 32
        inp_buf(1) = 1
        inp_buf(2) = &H0
        aki_usbio.SendRecv(inp_buf, out_buf)
        inp_buf(2) = &H4
        aki_usbio.SendRecv(inp_buf, out_buf)
    End Sub

    Private Sub send_cmd(cmd As String, d As Integer)
        Dim dataStr As String
        Dim i As Integer

        ' The frame is 33 bits long: three address bits, four command bits and 26 data bits, all
        ' between the strobe start and end.
        send_strobeStart()

        'addr
        send_bit(0)
        send_bit(0)
        send_bit(0)

        cmd = cmd.PadLeft(4, "0")
        For i = 4 To 1 Step -1
            ' Characters are read from last to first, so "1100" goes out as 0, 0, 1, 1. Each
            ' one-character string is converted to Byte on the call.
            send_bit(Mid(cmd, i, 1))
        Next i

        ' PadLeft never shortens a string, and the loop below reads only the last 26 characters,
        ' so only the lowest 26 bits of d are sent. For d = 5 the string is "101" padded with
        ' zeros, and the bits go out as 1, 0, 1, then zeros.
        dataStr = Convert10to2(d).PadLeft(26, "0")

        For i = 26 To 1 Step -1
            send_bit(Mid(dataStr, i, 1))
        Next i

        send_strobeEnd()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Sends one bit with no strobe start or end around it.
        send_bit(1)
    End Sub
    Private Function Convert10to2(ByVal Value As Long) As String
        Dim i As Long
        Dim ret As String
        ret = ""
        ' The loop runs while 2^i is no larger than Value, adding one binary digit in front each
        ' time. For 5 it builds "1", "01", then "101" and stops at 8; for 0 it never runs and
        ' returns "".
        Do While (Value >= System.Math.Pow(2, i))
            If Value And System.Math.Pow(2, i) Then
                ret = "1" & ret
            Else
                ret = "0" & ret
            End If
            i += 1
        Loop
        Convert10to2 = ret
    End Function
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Sends at once whatever the state of out_state, and leaves last_freq unchanged.
        send_cmd("1100", freq)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        frmGuid.Show()
    End Sub
End Class
