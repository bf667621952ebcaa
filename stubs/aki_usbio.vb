''' <summary>
''' Stand-in for the AKI USB-IO board and the DDS kit behind its port 1, which cannot be had here.
''' The file named by the environment variable AKI_USBIO stands for the plugged-in board. Writes to
''' port 1 are read as the LSI reads its lines (value 1 data, 2 clock, 4 strobe), and each frame
''' closed by the strobe is appended to the file as one line: addr, cmd and data.
''' </summary>
Module aki_usbio
    Private port_file As IO.StreamWriter
    Private last_value As Byte
    Private shift_reg As String

    Public Function openDevice() As Boolean
        Dim path As String = Environment.GetEnvironmentVariable("AKI_USBIO")
        If String.IsNullOrEmpty(path) Then Return False
        Try
            port_file = New IO.StreamWriter(path, True)
        Catch ex As Exception
            Return False
        End Try
        port_file.AutoFlush = True
        last_value = 0
        shift_reg = New String("0"c, 33)
        Return True
    End Function

    Public Sub closeDevice()
        port_file.Close()
        port_file = Nothing
    End Sub

    ''' <summary>
    ''' Command 32 writes inp_buf(2) to port inp_buf(1). A rising clock shifts the data bit in at the
    ''' left, so the register reads data, command and address with their strings' first characters
    ''' first. A falling strobe latches the frame.
    ''' </summary>
    Public Sub SendRecv(inp_buf() As Byte, out_buf() As Byte)
        If inp_buf(0) <> 32 OrElse inp_buf(1) <> 1 Then Return
        Dim value As Byte = inp_buf(2)
        If (value And 2) <> 0 AndAlso (last_value And 2) = 0 Then
            shift_reg = Left((value And 1) & shift_reg, 33)
        End If
        If (value And 4) = 0 AndAlso (last_value And 4) <> 0 Then
            port_file.WriteLine("addr " & Mid(shift_reg, 31, 3) & " cmd " & Mid(shift_reg, 27, 4) &
                                " data " & Convert.ToInt32(Left(shift_reg, 26), 2))
        End If
        last_value = value
    End Sub
End Module
