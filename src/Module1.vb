''' <summary>
''' Program-wide values shared by every form: the open port's settings, the row selected in
''' frmmain's list, what the last search reply held, and the routines every frame uses.
''' </summary>
Module Module1
    Public com_partname As String = ""
    Public com_baud As Integer
    Public com_Parity As Integer
    Public com_databit As Integer
    Public com_stopbit As Integer
    Public com_parity_value As Integer
    ''' <summary>Parity texts, indexed by the port's Parity value (None, Odd, Even, Mark, Space).</summary>
    Public com_partname_array() As String = {"无校验", "奇校验", "偶校验", "Mark", "Space"}

    Public select_addr_value As Byte
    Public select_produce_name As String = ""
    Public select_v_range As Integer
    Public select_I_range As Integer
    Public select_v_channal As Integer
    Public select_i_channal As Integer
    Public select_phase_mode As Byte

    Public addr_value As Byte
    Public produce_name As String = ""
    Public produce_name2 As String = ""
    Public version_name As String = ""
    Public v_range As Integer
    Public i_range As Integer
    Public vi_range As Integer = 10000
    Public v_channal As Integer
    Public i_channal As Integer

    Public flay_v_i As Integer
    Public flay_set_time As Byte
    Public flay_clat_static As Boolean
    Public flay_auto_find_start As Boolean
    Public flay_g As Byte
    Public flay_pwm As Byte
    Public flay_set_range As Byte
    Public pwm_code As Integer
    Public pwm_value As Integer

    ''' <summary>
    ''' Modbus RTU CRC-16 (initial &amp;HFFFF, reflected polynomial &amp;HA001) over buf(0..lastIndex),
    ''' 0..65535; frames carry it low byte first.
    ''' </summary>
    Public Function CRC16(ByVal buf() As Byte, ByVal lastIndex As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To lastIndex
            crc = crc Xor buf(i)
            For j As Integer = 1 To 8
                If (crc And 1) = 1 Then
                    crc = (crc >> 1) Xor &HA001
                Else
                    crc = crc >> 1
                End If
            Next
        Next
        Return crc
    End Function

    ''' <summary>
    ''' Waits ms milliseconds. On the window thread it keeps the window alive meanwhile; on the
    ''' serial thread it blocks, so the whole reply is in the buffer afterwards.
    ''' </summary>
    Public Sub TimeDelay(ByVal ms As Integer)
        If Not Application.MessageLoop Then
            Threading.Thread.Sleep(ms)
            Exit Sub
        End If
        Dim t As Stopwatch = Stopwatch.StartNew()
        Do While t.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
    End Sub

    ''' <summary>
    ''' Opens a screen's port in its Load. A port that can't be opened shows its error instead of
    ''' raising it out of Load, so the screen still opens, and its timer stays off.
    ''' </summary>
    Public Sub OpenPort(ByVal port As IO.Ports.SerialPort)
        Try
            port.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes a screen's port on a thread of its own: a receive handler waiting in Invoke for the
    ''' window thread would otherwise hold Close, and the window with it. Errors are ignored.
    ''' </summary>
    Public Sub ClosePortOnItsOwnThread(ByVal port As IO.Ports.SerialPort)
        Dim closer As New Threading.Thread(AddressOf ClosePortQuietly)
        closer.Start(port)
    End Sub

    Private Sub ClosePortQuietly(ByVal port As Object)
        On Error Resume Next
        DirectCast(port, IO.Ports.SerialPort).Close()
    End Sub
End Module
