Imports System.IO.Ports

Partial Public Class DUL24X_V2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Load handler first works out the poll period and send delay from com_baud. It then
    ''' labels and shows channels by select_phase_mode and flay_v_i, and resets all statistics and
    ''' counters. Last, it closes, reconfigures and reopens SerialPort1 from the com_* settings and
    ''' starts Timer1. The port is configured before it is opened, and the timer is enabled last.
    ''' </summary>
    Private Sub DUL24X_V2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim temptime As Integer

        temptime = 20 + 60
        ' The poll period shrinks as the baud rate rises: temptime (80) times 110, divided by
        ' com_baud, then scaled by 200 on the next line. At 9600 baud the result is under 300, so
        ' the floor below sets the period. At 4800 baud it is roughly 370 to 400 ms and stays as
        ' computed. com_baud must be set and nonzero before this form loads.
        autosend_time = temptime * 110 / com_baud
        autosend_time = autosend_time * 200
        ' The 300 ms floor also keeps Timer1.Interval at 1 or more. A Windows Forms timer rejects
        ' a smaller interval with an exception.
        If autosend_time < 300 Then autosend_time = 300

        TextBox_fbl.Text = vi_range
        TextBox_vrange.Text = select_v_range
        TextBox_irange.Text = select_I_range
        ' The timer and the displayed send time are set from the same clamped value, so the text
        ' box shows the period actually in use.
        Timer1.Interval = autosend_time
        TextBox_sendtime.Text = autosend_time

        ' The send delay uses the same quotient but 100 times larger and without the ×200 scaling:
        ' 80 × 11000 / com_baud. At 9600 baud it is about 92 and is left alone. At 2400 baud it is
        ' about 367, and the next line lowers it to about 317.
        send_delay_time = temptime * 11000 / com_baud
        ' The 50 is taken off only above 100, so the result jumps: a raw 100 stays 100, while a
        ' raw 101 becomes 51. A value reduced here never ends up below 50.
        If send_delay_time > 100 Then send_delay_time = send_delay_time - 50


        ' Only label text depends on select_phase_mode; which channels are visible depends on
        ' flay_v_i alone. For example, mode 2 with count 24 still shows channels 17 to 24, under
        ' whatever text they already carry.
        If select_phase_mode < 2 Then
            ' Modes below 2 number all 24 channels plainly, 1 to 24.
            Label_vi1.Text = "1:"
            Label_vi2.Text = "2:"
            Label_vi3.Text = "3:"
            Label_vi4.Text = "4:"
            Label_vi5.Text = "5:"
            Label_vi6.Text = "6:"
            Label_vi7.Text = "7:"
            Label_vi8.Text = "8:"
            Label_vi9.Text = "9:"
            Label_vi10.Text = "10:"
            Label_vi11.Text = "11:"
            Label_vi12.Text = "12:"
            Label_vi13.Text = "13:"
            Label_vi14.Text = "14:"
            Label_vi15.Text = "15:"
            Label_vi16.Text = "16:"
            Label_vi17.Text = "17:"
            Label_vi18.Text = "18:"
            Label_vi19.Text = "19:"
            Label_vi20.Text = "20:"
            Label_vi21.Text = "21:"
            Label_vi22.Text = "22:"
            Label_vi23.Text = "23:"
            Label_vi24.Text = "24:"
        ElseIf select_phase_mode = 2 Then
            Label_vi1.Text = "Vab1"
            Label_vi2.Text = "Vbc1"
            Label_vi3.Text = "Vab2"
            Label_vi4.Text = "Vbc2"
            Label_vi5.Text = "Vab3"
            Label_vi6.Text = "Vbc3"
            Label_vi7.Text = "Vab4"
            Label_vi8.Text = "Vbc4"
            Label_vi9.Text = "Vab5"
            Label_vi10.Text = "Vbc5"
            Label_vi11.Text = "Vab6"
            Label_vi12.Text = "Vbc6"
            Label_vi13.Text = "Vab7"
            Label_vi14.Text = "Vbc7"
            Label_vi15.Text = "Vab8"
            Label_vi16.Text = "Vbc8"
        Else
            ' Every mode above 2 lands here: three phase voltages per group over eight groups fill
            ' all 24 labels.
            Label_vi1.Text = "Va1"
            Label_vi2.Text = "Vb1"
            Label_vi3.Text = "Vc1"
            Label_vi4.Text = "Va2"
            Label_vi5.Text = "Vb2"
            Label_vi6.Text = "Vc2"
            Label_vi7.Text = "Va3"
            Label_vi8.Text = "Vb3"
            Label_vi9.Text = "Vc3"
            Label_vi10.Text = "Va4"
            Label_vi11.Text = "Vb4"
            Label_vi12.Text = "Vc4"
            Label_vi13.Text = "Va5"
            Label_vi14.Text = "Vb5"
            Label_vi15.Text = "Vc5"
            Label_vi16.Text = "Va6"
            Label_vi17.Text = "Vb6"
            Label_vi18.Text = "Vc6"
            Label_vi19.Text = "Va7"
            Label_vi20.Text = "Vb7"
            Label_vi21.Text = "Vc7"
            Label_vi22.Text = "Va8"
            Label_vi23.Text = "Vb8"
            Label_vi24.Text = "Vc8"
        End If
        ' Every channel is hidden first, and the branch below then reveals only the first flay_v_i
        ' of them. Whatever the designer or an earlier load left visible is cleared before the
        ' count is applied.
        Label_vi1.Visible = False
        TextBox_VI1.Visible = False
        Label_vi2.Visible = False
        TextBox_VI2.Visible = False
        Label_vi3.Visible = False
        TextBox_VI3.Visible = False
        Label_vi4.Visible = False
        TextBox_vi4.Visible = False
        Label_vi5.Visible = False
        TextBox_vi5.Visible = False
        Label_vi6.Visible = False
        TextBox_Vi6.Visible = False
        Label_vi7.Visible = False
        TextBox_Vi7.Visible = False
        Label_vi8.Visible = False
        TextBox_Vi8.Visible = False
        Label_vi9.Visible = False
        TextBox_vi9.Visible = False
        Label_vi10.Visible = False
        TextBox_vi10.Visible = False
        Label_vi11.Visible = False
        TextBox_vi11.Visible = False
        Label_vi12.Visible = False
        TextBox_vi12.Visible = False
        Label_vi1.Visible = False
        TextBox_VI1.Visible = False
        Label_vi13.Visible = False
        TextBox_vi13.Visible = False
        Label_vi14.Visible = False
        TextBox_vi14.Visible = False
        Label_vi15.Visible = False
        TextBox_vi15.Visible = False
        Label_vi16.Visible = False
        TextBox_vi16.Visible = False
        Label_vi17.Visible = False
        TextBox_vi17.Visible = False
        Label_vi18.Visible = False
        TextBox_vi18.Visible = False
        Label_vi19.Visible = False
        TextBox_vi19.Visible = False
        Label_vi20.Visible = False
        TextBox_vi20.Visible = False
        Label_vi21.Visible = False
        TextBox_vi21.Visible = False
        Label_vi22.Visible = False
        TextBox_vi22.Visible = False
        Label_vi23.Visible = False
        TextBox_vi23.Visible = False
        Label_vi24.Visible = False
        TextBox_vi24.Visible = False
        Label_F1.Visible = False
        TextBox_F1.Visible = False
        Label_F2.Visible = False
        TextBox_F2.Visible = False
        Label_F3.Visible = False
        TextBox_F3.Visible = False
        Label_F4.Visible = False
        TextBox_F4.Visible = False
        Label_F5.Visible = False
        TextBox_F5.Visible = False
        Label_F6.Visible = False
        TextBox_F6.Visible = False
        Label_F7.Visible = False
        TextBox_F7.Visible = False
        Label_F8.Visible = False
        TextBox_F8.Visible = False
        Label_F9.Visible = False
        TextBox_F9.Visible = False
        Label_F10.Visible = False
        TextBox_F10.Visible = False
        Label_F11.Visible = False
        TextBox_F11.Visible = False
        Label_F12.Visible = False
        TextBox_F12.Visible = False
        Label_F13.Visible = False
        TextBox_F13.Visible = False
        Label_F14.Visible = False
        TextBox_F14.Visible = False
        Label_F15.Visible = False
        TextBox_F15.Visible = False
        Label_F16.Visible = False
        TextBox_F16.Visible = False
        Label_F17.Visible = False
        TextBox_F17.Visible = False
        Label_F18.Visible = False
        TextBox_F18.Visible = False
        Label_F19.Visible = False
        TextBox_F19.Visible = False
        Label_F20.Visible = False
        TextBox_F20.Visible = False
        Label_F21.Visible = False
        TextBox_F21.Visible = False
        Label_F22.Visible = False
        TextBox_F22.Visible = False
        Label_F23.Visible = False
        TextBox_F23.Visible = False
        Label_F24.Visible = False
        TextBox_F24.Visible = False

        ' Counts 0 to 24 have a branch; the odd counts from 7 to 23 share the last one. Any other
        ' value, such as 25 or a negative number, matches nothing and leaves every channel hidden.
        ' Count 0 shows voltage channel 1 alone, with no frequency field. Any other handled count n
        ' shows voltage channels 1 to n, each with the frequency field of the same number.
        If flay_v_i = 0 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
        ElseIf flay_v_i = 1 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
        ElseIf flay_v_i = 2 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
        ElseIf flay_v_i = 3 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
            Label_F3.Visible = True
            TextBox_F3.Visible = True
        ElseIf flay_v_i = 4 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
            Label_F3.Visible = True
            TextBox_F3.Visible = True
            Label_F4.Visible = True
            TextBox_F4.Visible = True
        ElseIf flay_v_i = 5 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
            Label_F3.Visible = True
            TextBox_F3.Visible = True
            Label_F4.Visible = True
            TextBox_F4.Visible = True
            Label_F5.Visible = True
            TextBox_F5.Visible = True
        ElseIf flay_v_i = 6 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
            Label_F3.Visible = True
            TextBox_F3.Visible = True
            Label_F4.Visible = True
            TextBox_F4.Visible = True
            Label_F5.Visible = True
            TextBox_F5.Visible = True
            Label_F6.Visible = True
            TextBox_F6.Visible = True
        ElseIf flay_v_i = 8 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
            Label_F3.Visible = True
            TextBox_F3.Visible = True
            Label_F4.Visible = True
            TextBox_F4.Visible = True
            Label_F5.Visible = True
            TextBox_F5.Visible = True
            Label_F6.Visible = True
            TextBox_F6.Visible = True
            Label_F7.Visible = True
            TextBox_F7.Visible = True
            Label_F8.Visible = True
            TextBox_F8.Visible = True
        ElseIf flay_v_i = 10 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
            Label_F3.Visible = True
            TextBox_F3.Visible = True
            Label_F4.Visible = True
            TextBox_F4.Visible = True
            Label_F5.Visible = True
            TextBox_F5.Visible = True
            Label_F6.Visible = True
            TextBox_F6.Visible = True
            Label_F7.Visible = True
            TextBox_F7.Visible = True
            Label_F8.Visible = True
            TextBox_F8.Visible = True
            Label_F9.Visible = True
            TextBox_F9.Visible = True
            Label_F10.Visible = True
            TextBox_F10.Visible = True
        ElseIf flay_v_i = 12 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
            Label_F3.Visible = True
            TextBox_F3.Visible = True
            Label_F4.Visible = True
            TextBox_F4.Visible = True
            Label_F5.Visible = True
            TextBox_F5.Visible = True
            Label_F6.Visible = True
            TextBox_F6.Visible = True
            Label_F7.Visible = True
            TextBox_F7.Visible = True
            Label_F8.Visible = True
            TextBox_F8.Visible = True
            Label_F9.Visible = True
            TextBox_F9.Visible = True
            Label_F10.Visible = True
            TextBox_F10.Visible = True
            Label_F11.Visible = True
            TextBox_F11.Visible = True
            Label_F12.Visible = True
            TextBox_F12.Visible = True

        ElseIf flay_v_i = 14 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
            Label_F3.Visible = True
            TextBox_F3.Visible = True
            Label_F4.Visible = True
            TextBox_F4.Visible = True
            Label_F5.Visible = True
            TextBox_F5.Visible = True
            Label_F6.Visible = True
            TextBox_F6.Visible = True
            Label_F7.Visible = True
            TextBox_F7.Visible = True
            Label_F8.Visible = True
            TextBox_F8.Visible = True
            Label_F9.Visible = True
            TextBox_F9.Visible = True
            Label_F10.Visible = True
            TextBox_F10.Visible = True
            Label_F11.Visible = True
            TextBox_F11.Visible = True
            Label_F12.Visible = True
            TextBox_F12.Visible = True
            Label_F13.Visible = True
            TextBox_F13.Visible = True
            Label_F14.Visible = True
            TextBox_F14.Visible = True
        ElseIf flay_v_i = 16 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
            Label_F3.Visible = True
            TextBox_F3.Visible = True
            Label_F4.Visible = True
            TextBox_F4.Visible = True
            Label_F5.Visible = True
            TextBox_F5.Visible = True
            Label_F6.Visible = True
            TextBox_F6.Visible = True
            Label_F7.Visible = True
            TextBox_F7.Visible = True
            Label_F8.Visible = True
            TextBox_F8.Visible = True
            Label_F9.Visible = True
            TextBox_F9.Visible = True
            Label_F10.Visible = True
            TextBox_F10.Visible = True
            Label_F11.Visible = True
            TextBox_F11.Visible = True
            Label_F12.Visible = True
            TextBox_F12.Visible = True
            Label_F13.Visible = True
            TextBox_F13.Visible = True
            Label_F14.Visible = True
            TextBox_F14.Visible = True
            Label_F15.Visible = True
            TextBox_F15.Visible = True
            Label_F16.Visible = True
            TextBox_F16.Visible = True
        ElseIf flay_v_i = 18 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
            Label_vi17.Visible = True
            TextBox_vi17.Visible = True
            Label_vi18.Visible = True
            TextBox_vi18.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
            Label_F3.Visible = True
            TextBox_F3.Visible = True
            Label_F4.Visible = True
            TextBox_F4.Visible = True
            Label_F5.Visible = True
            TextBox_F5.Visible = True
            Label_F6.Visible = True
            TextBox_F6.Visible = True
            Label_F7.Visible = True
            TextBox_F7.Visible = True
            Label_F8.Visible = True
            TextBox_F8.Visible = True
            Label_F9.Visible = True
            TextBox_F9.Visible = True
            Label_F10.Visible = True
            TextBox_F10.Visible = True
            Label_F11.Visible = True
            TextBox_F11.Visible = True
            Label_F12.Visible = True
            TextBox_F12.Visible = True
            Label_F13.Visible = True
            TextBox_F13.Visible = True
            Label_F14.Visible = True
            TextBox_F14.Visible = True
            Label_F15.Visible = True
            TextBox_F15.Visible = True
            Label_F16.Visible = True
            TextBox_F16.Visible = True
            Label_F17.Visible = True
            TextBox_F17.Visible = True
            Label_F18.Visible = True
            TextBox_F18.Visible = True
        ElseIf flay_v_i = 20 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
            Label_vi17.Visible = True
            TextBox_vi17.Visible = True
            Label_vi18.Visible = True
            TextBox_vi18.Visible = True
            Label_vi19.Visible = True
            TextBox_vi19.Visible = True
            Label_vi20.Visible = True
            TextBox_vi20.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
            Label_F3.Visible = True
            TextBox_F3.Visible = True
            Label_F4.Visible = True
            TextBox_F4.Visible = True
            Label_F5.Visible = True
            TextBox_F5.Visible = True
            Label_F6.Visible = True
            TextBox_F6.Visible = True
            Label_F7.Visible = True
            TextBox_F7.Visible = True
            Label_F8.Visible = True
            TextBox_F8.Visible = True
            Label_F9.Visible = True
            TextBox_F9.Visible = True
            Label_F10.Visible = True
            TextBox_F10.Visible = True
            Label_F11.Visible = True
            TextBox_F11.Visible = True
            Label_F12.Visible = True
            TextBox_F12.Visible = True
            Label_F13.Visible = True
            TextBox_F13.Visible = True
            Label_F14.Visible = True
            TextBox_F14.Visible = True
            Label_F15.Visible = True
            TextBox_F15.Visible = True
            Label_F16.Visible = True
            TextBox_F16.Visible = True
            Label_F17.Visible = True
            TextBox_F17.Visible = True
            Label_F18.Visible = True
            TextBox_F18.Visible = True
            Label_F19.Visible = True
            TextBox_F19.Visible = True
            Label_F20.Visible = True
            TextBox_F20.Visible = True
        ElseIf flay_v_i = 22 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
            Label_vi17.Visible = True
            TextBox_vi17.Visible = True
            Label_vi18.Visible = True
            TextBox_vi18.Visible = True
            Label_vi19.Visible = True
            TextBox_vi19.Visible = True
            Label_vi20.Visible = True
            TextBox_vi20.Visible = True
            Label_vi21.Visible = True
            TextBox_vi21.Visible = True
            Label_vi22.Visible = True
            TextBox_vi22.Visible = True
            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
            Label_F3.Visible = True
            TextBox_F3.Visible = True
            Label_F4.Visible = True
            TextBox_F4.Visible = True
            Label_F5.Visible = True
            TextBox_F5.Visible = True
            Label_F6.Visible = True
            TextBox_F6.Visible = True
            Label_F7.Visible = True
            TextBox_F7.Visible = True
            Label_F8.Visible = True
            TextBox_F8.Visible = True
            Label_F9.Visible = True
            TextBox_F9.Visible = True
            Label_F10.Visible = True
            TextBox_F10.Visible = True
            Label_F11.Visible = True
            TextBox_F11.Visible = True
            Label_F12.Visible = True
            TextBox_F12.Visible = True
            Label_F13.Visible = True
            TextBox_F13.Visible = True
            Label_F14.Visible = True
            TextBox_F14.Visible = True
            Label_F15.Visible = True
            TextBox_F15.Visible = True
            Label_F16.Visible = True
            TextBox_F16.Visible = True
            Label_F17.Visible = True
            TextBox_F17.Visible = True
            Label_F18.Visible = True
            TextBox_F18.Visible = True
            Label_F19.Visible = True
            TextBox_F19.Visible = True
            Label_F20.Visible = True
            TextBox_F20.Visible = True
            Label_F21.Visible = True
            TextBox_F21.Visible = True
            Label_F22.Visible = True
            TextBox_F22.Visible = True
        ElseIf flay_v_i = 24 Then
            Label_vi1.Visible = True
            TextBox_VI1.Visible = True
            Label_vi2.Visible = True
            TextBox_VI2.Visible = True
            Label_vi3.Visible = True
            TextBox_VI3.Visible = True
            Label_vi4.Visible = True
            TextBox_vi4.Visible = True
            Label_vi5.Visible = True
            TextBox_vi5.Visible = True
            Label_vi6.Visible = True
            TextBox_Vi6.Visible = True
            Label_vi7.Visible = True
            TextBox_Vi7.Visible = True
            Label_vi8.Visible = True
            TextBox_Vi8.Visible = True
            Label_vi9.Visible = True
            TextBox_vi9.Visible = True
            Label_vi10.Visible = True
            TextBox_vi10.Visible = True
            Label_vi11.Visible = True
            TextBox_vi11.Visible = True
            Label_vi12.Visible = True
            TextBox_vi12.Visible = True
            Label_vi13.Visible = True
            TextBox_vi13.Visible = True
            Label_vi14.Visible = True
            TextBox_vi14.Visible = True
            Label_vi15.Visible = True
            TextBox_vi15.Visible = True
            Label_vi16.Visible = True
            TextBox_vi16.Visible = True
            Label_vi17.Visible = True
            TextBox_vi17.Visible = True
            Label_vi18.Visible = True
            TextBox_vi18.Visible = True
            Label_vi19.Visible = True
            TextBox_vi19.Visible = True
            Label_vi20.Visible = True
            TextBox_vi20.Visible = True
            Label_vi21.Visible = True
            TextBox_vi21.Visible = True
            Label_vi22.Visible = True
            TextBox_vi22.Visible = True
            Label_vi23.Visible = True
            TextBox_vi23.Visible = True
            Label_vi24.Visible = True
            TextBox_vi24.Visible = True


            Label_F1.Visible = True
            TextBox_F1.Visible = True
            Label_F2.Visible = True
            TextBox_F2.Visible = True
            Label_F3.Visible = True
            TextBox_F3.Visible = True
            Label_F4.Visible = True
            TextBox_F4.Visible = True
            Label_F5.Visible = True
            TextBox_F5.Visible = True
            Label_F6.Visible = True
            TextBox_F6.Visible = True
            Label_F7.Visible = True
            TextBox_F7.Visible = True
            Label_F8.Visible = True
            TextBox_F8.Visible = True
            Label_F9.Visible = True
            TextBox_F9.Visible = True
            Label_F10.Visible = True
            TextBox_F10.Visible = True
            Label_F11.Visible = True
            TextBox_F11.Visible = True
            Label_F12.Visible = True
            TextBox_F12.Visible = True
            Label_F13.Visible = True
            TextBox_F13.Visible = True
            Label_F14.Visible = True
            TextBox_F14.Visible = True
            Label_F15.Visible = True
            TextBox_F15.Visible = True
            Label_F16.Visible = True
            TextBox_F16.Visible = True
            Label_F17.Visible = True
            TextBox_F17.Visible = True
            Label_F18.Visible = True
            TextBox_F18.Visible = True
            Label_F19.Visible = True
            TextBox_F19.Visible = True
            Label_F20.Visible = True
            TextBox_F20.Visible = True
            Label_F21.Visible = True
            TextBox_F21.Visible = True
            Label_F22.Visible = True
            TextBox_F22.Visible = True
            Label_F23.Visible = True
            TextBox_F23.Visible = True
            Label_F24.Visible = True
            TextBox_F24.Visible = True
        ElseIf flay_v_i > 6 And flay_v_i < 24 Then
            For k As Integer = 1 To flay_v_i
                Controls.Find("Label_vi" & k, True)(0).Visible = True
                Controls.Find("TextBox_VI" & k, True)(0).Visible = True
                Controls.Find("Label_F" & k, True)(0).Visible = True
                Controls.Find("TextBox_F" & k, True)(0).Visible = True
            Next
        End If
        ' Each maximum starts at the bottom of its range and each minimum at the top, so the first
        ' sample replaces both. Current and voltage maxima start at 0, so a negative reading of
        ' those never becomes the maximum.
        max_ia_value = 0
        min_ia_value = 32767
        avg_ia_value = 0
        all_ia_value = 0
        max_ib_value = 0
        min_ib_value = 32767
        avg_ib_value = 0
        all_ib_value = 0
        max_ic_value = 0
        min_ic_value = 32767
        avg_ic_value = 0
        all_ic_value = 0

        max_va_value = 0
        min_va_value = 32767
        avg_va_value = 0
        all_va_value = 0
        max_vb_value = 0
        min_vb_value = 32767
        avg_vb_value = 0
        all_vb_value = 0
        max_vc_value = 0
        min_vc_value = 32767
        avg_vc_value = 0
        all_vc_value = 0

        ' Per-phase active and reactive power maxima start at -32767 rather than 0, so negative
        ' readings can register as the maximum. ±32767 is the full range of a signed 16-bit value.
        max_pa_value = -32767
        min_pa_value = 32767
        avg_pa_value = 0
        all_pa_value = 0
        max_pb_value = -32767
        min_pb_value = 32767
        avg_pb_value = 0
        all_pb_value = 0
        max_pc_value = -32767
        min_pc_value = 32767
        avg_pc_value = 0
        all_pc_value = 0

        max_qa_value = -32767
        min_qa_value = 32767
        avg_qa_value = 0
        all_qa_value = 0
        max_qb_value = -32767
        min_qb_value = 32767
        avg_qb_value = 0
        all_qb_value = 0
        max_qc_value = -32767
        min_qc_value = 32767
        avg_qc_value = 0
        all_qc_value = 0

        ' The total-power statistics use a range ten times wider, ±327670.
        max_p_value = -327670
        min_p_value = 327670
        avg_p_value = 0
        all_p_value = 0

        max_q_value = -327670
        min_q_value = 32767
        avg_q_value = 0
        all_q_value = 0

        max_s_value = 0
        min_s_value = 327670
        avg_s_value = 0
        all_s_value = 0
        ' The power factor is seeded at ±10000, and the frequency minimum at 500000. A reading
        ' beyond a seed never replaces it.
        max_pf_value = -10000
        min_pf_value = 10000
        avg_pf_value = 0
        all_pf_value = 0
        max_f_value = 0
        min_f_value = 500000
        avg_f_value = 0
        all_f_value = 0
        ' calt_count restarts at 0 and calt_all_count is set back to 11 on every load.
        calt_count = 0
        calt_all_count = 11

        ' The internal counters and their text boxes are reset together, so the displayed counts
        ' match from the first exchange. The integer 0 assigned to Text appears as "0".
        send_data_count = 0
        receive_data_count = 0
        RichTextBox_receive.Text = ""
        TextBox_send_count.Text = 0
        TextBox_receive_count.Text = 0
        TextBox_error_count.Text = 0
        ' The receive area starts in state 0, and the button reads "显示接收区" to match that state.
        Button_display_receive.Text = "显示接收区"
        flay_receive_arer = 0
        ' Saving is disabled at load, with RichTextBox_receive just emptied above.
        Button_save_receive.Enabled = False
        ' When flay_clat_static is False, Button1 keeps whatever visibility it already had.
        If flay_clat_static = True Then
            Button1.Visible = False
        End If
        Me.Width = 931
        Me.Height = 358
        TabControl1.Height = 328
        TextBox_vrange.Focus()

        TabControl1.SelectTab(TabPage_show)



        ' SerialPort does not allow PortName to be changed while the port is open, so an open port
        ' is closed first. This also lets a form that is loaded again pick up changed com_*
        ' settings.
        If (SerialPort1.IsOpen) Then
            SerialPort1.Close()
        End If

        SerialPort1.PortName = com_partname
        SerialPort1.BaudRate = com_baud
        SerialPort1.Parity = com_Parity
        SerialPort1.DataBits = com_databit
        SerialPort1.StopBits = com_stopbit


        ' Open throws if the port name does not exist or another program holds the port. In that
        ' case the message is shown and the rest of this method still runs.
        Try
            SerialPort1.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' Timer1 is started only when the port is open, so the first tick finds the port open with
        ' the settings above.
        Timer1.Enabled = SerialPort1.IsOpen
        flay_receive_static = 0
        flay_receive_arer = 0
        Me.StartPosition = FormStartPosition.CenterScreen
        RadioButton_jt.Checked = True
        flay_display_static = 0

    End Sub

End Class
