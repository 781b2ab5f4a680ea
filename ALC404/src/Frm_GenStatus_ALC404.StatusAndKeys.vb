' Turns polled controller readings into localized status text on this form and handles the
' on-screen control keys. engineStatusAndDelay reads the shared RealTimeData and RealTimeByteData
' arrays, picks a text table through GetLanString and fills the engine, remote-start,
' low-battery-start and mains labels. Bit 2 of RealTimeByteData(28) decides whether the boost-stop
' text replaces the engine label or the mains label. The key PictureBoxes share mouse handlers
' that tint them and set tooltips. A click only stores RemoteContorlFlag and a command code in
' ComCmd.RemoteControl; nothing in this file sends them.
Imports NorleNix.SharedFun

Partial Public Class Frm_GenStatus_ALC404
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Labels are written in a fixed order, so a later block can overwrite an earlier one: the
    ''' engine text set first is replaced by boost-stop text whenever bit 2 of RealTimeByteData(28)
    ''' is clear and RealTimeData(131) is 1 or 2. Each block passes the raw state value straight
    ''' into GetLanString as the table index.
    ''' </summary>
    Private Sub engineStatusAndDelay()
        Label_value_engineStatus.Visible = True
        ' States 0, 2, 8, 9 and 14 show the state text alone. Any other state also appends the
        ' delay from RealTimeData(98) when that delay is nonzero.
        Select Case RealTimeData(97)
            Case 0 '待机
                Label_value_engineStatus.Text = GetLanString(RealTimeData(97), GensStatus_C, GensStatus_TW, GensStatus_E)
            Case 2 '停机
                Label_value_engineStatus.Text = GetLanString(RealTimeData(97), GensStatus_C, GensStatus_TW, GensStatus_E)
            Case 8 '运转
                Label_value_engineStatus.Text = GetLanString(RealTimeData(97), GensStatus_C, GensStatus_TW, GensStatus_E)
            Case 9 '减载冷却
                Label_value_engineStatus.Text = GetLanString(RealTimeData(97), GensStatus_C, GensStatus_TW, GensStatus_E)
            Case 14 '停机失败
                Label_value_engineStatus.Text = GetLanString(RealTimeData(97), GensStatus_C, GensStatus_TW, GensStatus_E)
            Case Else
                ' The numeric value is used as a Boolean, so any nonzero delay counts as true and
                ' zero shows no countdown. For example, state 5 with 98 = 12 gives "<text>   12s".
                If RealTimeData(98) Then
                    Label_value_engineStatus.Text = GetLanString(RealTimeData(97), GensStatus_C, GensStatus_TW, GensStatus_E) + "   " + CStr(RealTimeData(98)) + "s"
                Else
                    Label_value_engineStatus.Text = GetLanString(RealTimeData(97), GensStatus_C, GensStatus_TW, GensStatus_E)
                End If
        End Select
        '-------------------------------------升压停机
        If Not BitByteN(RealTimeByteData(28), 2) Then
            ' This block runs only when the mains row is not in use, so the boost-stop state
            ' borrows the engine label. The same logic is repeated further down for the mains
            ' label.
            If BitByteN(RealTimeByteData(2), 2) Then '手动升压停机
                ' RealTimeData(131) is one-based here: 1 maps to Case 0 and 2 to Case 1. A value
                ' of 0 or 3 and above matches neither case, so the engine text above stays.
                ' GetLanString still receives the unshifted value.
                Select Case (RealTimeData(131) - 1)
                    Case 0 '升压停机关闭
                        If RealTimeData(132) = 0 Then
                            Label_value_engineStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E)
                        Else
                            ' In the manual branch the second part of the text comes from the
                            ' manual tables. No seconds are appended, even though
                            ' RealTimeData(132) is nonzero.
                            Label_value_engineStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E) + "   " + GetLanString(RealTimeData(133), LightOnStatusManul_C, LightOnStatusManul_TW, LightOnStatusManul_E)
                        End If
                    Case 1 '升压停机打开
                        If RealTimeData(132) = 0 Then
                            Label_value_engineStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E)
                        Else
                            Label_value_engineStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E) + "   " + GetLanString(RealTimeData(133), LightOffStatusManul_C, LightOffStatusManul_TW, LightOffStatusManul_E)
                        End If
                End Select
            Else
                ' In the non-manual branch, the On or Off tables are followed by a countdown built
                ' from RealTimeData(132).
                Select Case (RealTimeData(131) - 1)
                    Case 0 '升压停机关闭
                        If RealTimeData(132) = 0 Then
                            Label_value_engineStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E)
                        Else
                            ' The countdown is RealTimeData(132) integer-divided by 10, plus 1.
                            ' For example, 25 gives 25\10 = 2, plus 1, so "3s"; 9 gives "1s". A
                            ' zero value shows the status text alone, with no countdown.
                            Label_value_engineStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E) + "   " + GetLanString(RealTimeData(133), LightOnStatus_C, LightOnStatus_TW, LightOnStatus_E) + "   " + CType(RealTimeData(132) \ 10 + 1, String) + "s"
                        End If
                    Case 1 '升压停机打开
                        If RealTimeData(132) = 0 Then
                            Label_value_engineStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E)
                        Else
                            Label_value_engineStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E) + "   " + GetLanString(RealTimeData(133), LightOffStatus_C, LightOffStatus_TW, LightOffStatus_E) + "   " + CType(RealTimeData(132) \ 10 + 1, String) + "s"
                        End If
                End Select
            End If
        End If
        '-------------------------------------远程开机状态
        Select Case RealTimeData(99)
            ' States 0 and 3 show plain text. States 1 and 2 add the RealTimeData(100) seconds
            ' when nonzero. Every other value hides the label.
            Case 0 '远程开机  远程开机信号输入
                Label_value_remoteStartStatus.Visible = True
                Label_value_remoteStartStatus.Text = GetLanString(RealTimeData(99), RemoteStartStatus_C, RemoteStartStatus_TW, RemoteStartStatus_E)
            Case 1, 2 '远程开机 远程开机信号有效
                Label_value_remoteStartStatus.Visible = True
                If RealTimeData(100) = 0 Then
                    Label_value_remoteStartStatus.Text = GetLanString(RealTimeData(99), RemoteStartStatus_C, RemoteStartStatus_TW, RemoteStartStatus_E)
                Else
                    Label_value_remoteStartStatus.Text = GetLanString(RealTimeData(99), RemoteStartStatus_C, RemoteStartStatus_TW, RemoteStartStatus_E) + "   " + CStr(RealTimeData(100)) + "s"
                End If
            Case 3 '远程开机 开机
                Label_value_remoteStartStatus.Visible = True
                Label_value_remoteStartStatus.Text = GetLanString(RealTimeData(99), RemoteStartStatus_C, RemoteStartStatus_TW, RemoteStartStatus_E)
            Case Else
                ' The label stays hidden until a later call sees a state from 0 to 3, because each
                ' of those cases sets Visible back to True.
                Label_value_remoteStartStatus.Visible = False
        End Select
        '-------------------------------------
        Label_value_lowBatVoltStart.Visible = True
        ' States 0, 2, 3 and 6 show plain text, and states 1 and 5 append RealTimeData(136) as
        ' seconds. Any other value appends the same field as minutes, for example state 4 with 136
        ' = 12 gives "<text>   12min". Unlike the other rows, a zero value is still appended here.
        Select Case RealTimeData(135)
            Case 0 '欠压启动 未启用
                Label_value_lowBatVoltStart.Text = GetLanString(RealTimeData(135), LowBatStartStatus_C, LowBatStartStatus_TW, LowBatStartStatus_E)
            Case 2, 3, 6 '欠压启动 到时间启动
                Label_value_lowBatVoltStart.Text = GetLanString(RealTimeData(135), LowBatStartStatus_C, LowBatStartStatus_TW, LowBatStartStatus_E)
            Case 1, 5 '欠压启动 监视为能
                Label_value_lowBatVoltStart.Text = GetLanString(RealTimeData(135), LowBatStartStatus_C, LowBatStartStatus_TW, LowBatStartStatus_E) + "   " + CStr(RealTimeData(136)) + "s"
            Case Else
                Label_value_lowBatVoltStart.Text = GetLanString(RealTimeData(135), LowBatStartStatus_C, LowBatStartStatus_TW, LowBatStartStatus_E) + "   " + CStr(RealTimeData(136)) + "min"
        End Select
        '-------------------------------------市电
        If BitByteN(RealTimeByteData(28), 2) Then
            ' The mains row is shown only while bit 2 of RealTimeByteData(28) is set. Mains states
            ' 0, 2 and 4 show plain text, and other states add RealTimeData(104) seconds when
            ' nonzero.
            Label_name_mainsStatus.Visible = True
            Label_value_mainsStatus.Visible = True
            Select Case RealTimeData(103)
                Case 0 '市电 声明有效
                    Label_value_mainsStatus.Text = GetLanString(RealTimeData(103), MainsState_C, MainsState_TW, MainsState_E)
                Case 2 '市电 常闭
                    Label_value_mainsStatus.Text = GetLanString(RealTimeData(103), MainsState_C, MainsState_TW, MainsState_E)
                Case 4 '市电 常开
                    Label_value_mainsStatus.Text = GetLanString(RealTimeData(103), MainsState_C, MainsState_TW, MainsState_E)
                Case Else
                    If RealTimeData(104) Then
                        Label_value_mainsStatus.Text = GetLanString(RealTimeData(103), MainsState_C, MainsState_TW, MainsState_E) + "   " + CStr(RealTimeData(104)) + "s"
                    Else
                        Label_value_mainsStatus.Text = GetLanString(RealTimeData(103), MainsState_C, MainsState_TW, MainsState_E)
                    End If

            End Select
            ' This mirrors the engine-label boost-stop logic, including the one-based 131 value
            ' and the (132 \ 10 + 1) seconds. When 131 is 1 or 2 it overwrites the mains text just
            ' set, so the boost-stop display moves between the two labels as the bit changes.
            If BitByteN(RealTimeByteData(2), 2) Then '手动升压停机
                Select Case (RealTimeData(131) - 1)
                    Case 0 '升压停机关闭
                        If RealTimeData(132) = 0 Then
                            Label_value_mainsStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E)
                        Else
                            Label_value_mainsStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E) + "   " + GetLanString(RealTimeData(133), LightOnStatusManul_C, LightOnStatusManul_TW, LightOnStatusManul_E)
                        End If
                    Case 1 '升压停机打开
                        If RealTimeData(132) = 0 Then
                            Label_value_mainsStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E)
                        Else
                            Label_value_mainsStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E) + "   " + GetLanString(RealTimeData(133), LightOffStatusManul_C, LightOffStatusManul_TW, LightOffStatusManul_E)
                        End If
                End Select
            Else
                Select Case (RealTimeData(131) - 1)
                    Case 0 '升压停机关闭
                        If RealTimeData(132) = 0 Then
                            Label_value_mainsStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E)
                        Else
                            Label_value_mainsStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E) + "   " + GetLanString(RealTimeData(133), LightOnStatus_C, LightOnStatus_TW, LightOnStatus_E) + "   " + CType(RealTimeData(132) \ 10 + 1, String) + "s"
                        End If
                    Case 1 '升压停机打开
                        If RealTimeData(132) = 0 Then
                            Label_value_mainsStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E)
                        Else
                            Label_value_mainsStatus.Text = GetLanString(RealTimeData(131), LightStatus_C, LightStatus_TW, LightStatus_E) + "   " + GetLanString(RealTimeData(133), LightOffStatus_C, LightOffStatus_TW, LightOffStatus_E) + "   " + CType(RealTimeData(132) \ 10 + 1, String) + "s"
                        End If
                End Select
            End If

        Else
            ' With the bit clear, both the name and value labels of the mains row are hidden. The
            ' boost-stop text was already placed on the engine label above.
            Label_name_mainsStatus.Visible = False
            Label_value_mainsStatus.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Puts the same "- - -" placeholder into each of the twelve engine-sensor value labels, so
    ''' none of them keeps an earlier reading.
    ''' </summary>
    Private Sub SetInitEngineStrongInfo()
        Label_value_collantTemperature.Text = "- - -"
        Label_value_oilPressure.Text = "- - -"
        Label_value_CoolantPress.Text = "- - -"
        Label_value_fuelPress.Text = "- - -"
        Label_value_TurboPress.Text = "- - -"
        Label_value_InletTemp.Text = "- - -"
        Label_value_ExhaustTemp.Text = "- - -"
        Label_value_CoolantLevel.Text = "- - -"
        Label_value_fuelTemp.Text = "- - -"
        Label_value_oilTemp.Text = "- - -"
        Label_value_FuelConsume.Text = "- - -"
        Label_value_totalFuelConsume.Text = "- - -"
    End Sub

    ''' <summary>
    ''' Pressing a key gives a stronger tint (alpha 100) than hovering (alpha 50). The reset key is
    ''' not in this list or in the MouseUp list, so it only ever shows the hover tint.
    ''' </summary>
    Private Sub PictureBoxNum_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        PictureBox_key_stop.MouseDown,
        PictureBox_key_remoteStart.MouseDown,
        PictureBox_key_start.MouseDown,
        PictureBox_key_ScheduledStart.MouseDown,
        PictureBox_key_Sunset.MouseDown,
        PictureBox_key_manu.MouseDown,
        PictureBox_key_lightOn.MouseDown,
        PictureBox_key_lightOff.MouseDown
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.BackColor = Color.FromArgb(100, 172, 0, 247)
    End Sub

    ''' <summary>
    ''' Hovering applies the light tint, a hand cursor and a tooltip text in three languages. The
    ''' key is identified by comparing its Name with each control's Name, so two keys sharing a Name
    ''' would resolve to the first matching case.
    ''' </summary>
    Private Sub PictureBoxNum_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PictureBox_key_stop.MouseEnter,
                PictureBox_key_remoteStart.MouseEnter,
                PictureBox_key_start.MouseEnter,
                PictureBox_key_ScheduledStart.MouseEnter,
                PictureBox_key_Sunset.MouseEnter,
                PictureBox_key_manu.MouseEnter,
                PictureBox_key_lightOn.MouseEnter,
                PictureBox_key_lightOff.MouseEnter,
                PictureBox_key_reset.MouseEnter

        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.BackColor = Color.FromArgb(50, 172, 0, 247)
        pic.Cursor = Cursors.Hand

        Select Case (pic.Name)
            Case PictureBox_key_stop.Name
                SetTip(pic, "停机", "停機", "Stop")
            Case PictureBox_key_remoteStart.Name
                SetTip(pic, "远程开机", "远程开机", "Remote Start")
            Case PictureBox_key_ScheduledStart.Name
                SetTip(pic, "定时开机", "定时开机", "Scheduled Start")
            Case PictureBox_key_Sunset.Name
                SetTip(pic, "日出日落开机", "日出日落开机", "Sunrise/set Start")
            Case PictureBox_key_manu.Name
                SetTip(pic, "手动", "手動", "Manual")
            Case PictureBox_key_lightOn.Name
                SetTip(pic, "开灯", "开灯", "Light On")
            Case PictureBox_key_lightOff.Name
                SetTip(pic, "关灯", "关灯", "Light Off")
            Case PictureBox_key_start.Name
                SetTip(pic, "开机", "開機", "Start")
            Case PictureBox_key_reset.Name
                SetTip(pic, "报警复位", "報警復位", "Reset Alarm")
        End Select
    End Sub

    ''' <summary>
    ''' Leaving a key clears any hover or pressed tint by making the background fully transparent.
    ''' </summary>
    Private Sub PictureBoxNum_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PictureBox_key_stop.MouseLeave,
                PictureBox_key_remoteStart.MouseLeave,
                PictureBox_key_start.MouseLeave,
                PictureBox_key_ScheduledStart.MouseLeave,
                PictureBox_key_Sunset.MouseLeave,
                PictureBox_key_manu.MouseLeave,
                PictureBox_key_lightOn.MouseLeave,
                PictureBox_key_lightOff.MouseLeave,
                PictureBox_key_reset.MouseLeave
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Releasing the mouse drops back to the hover tint rather than clearing it, because the
    ''' pointer is normally still over the key.
    ''' </summary>
    Private Sub PictureBoxNum_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        PictureBox_key_stop.MouseUp,
        PictureBox_key_remoteStart.MouseUp,
        PictureBox_key_start.MouseUp,
        PictureBox_key_ScheduledStart.MouseUp,
        PictureBox_key_Sunset.MouseUp,
        PictureBox_key_manu.MouseUp,
        PictureBox_key_lightOn.MouseUp,
        PictureBox_key_lightOff.MouseUp
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.BackColor = Color.FromArgb(50, 172, 0, 247)
    End Sub

    ''' <summary>
    ''' Shows one of two switch images depending on whether bit N of the byte Bit is set: the closed
    ''' image when set, the open image when clear.
    ''' </summary>
    Private Sub SetInputPic(ByVal Bit As Byte, ByVal N As Byte, ByVal Pbox As PictureBox)
        If BitByteN(Bit, N) Then
            Pbox.Image = My.Resources.开关_合
        Else
            Pbox.Image = My.Resources.开关_断
        End If
    End Sub

    ''' <summary>
    ''' The same bit test as SetInputPic, shown as an LED image: the lit image when the bit is set,
    ''' the unlit green image when clear.
    ''' </summary>
    Private Sub SetOutputPic(ByVal Bit As Byte, ByVal N As Byte, ByVal Pbox As PictureBox)
        If BitByteN(Bit, N) Then
            Pbox.Image = My.Resources.LED亮
        Else
            Pbox.Image = My.Resources.Green_Ulight
        End If
    End Sub

    ''' <summary>
    ''' Each key sets RemoteContorlFlag to 1 and stores one command byte. The codes are stop 2,
    ''' remote start 3, start 1, scheduled start 15, sunrise/sunset start 16, manual 5, light on 13,
    ''' light off 14 and alarm reset 8. A second click replaces the pending code with its own.
    ''' </summary>
    Private Sub PictureBoxNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PictureBox_key_stop.Click,
        PictureBox_key_remoteStart.Click,
        PictureBox_key_start.Click,
        PictureBox_key_ScheduledStart.Click,
        PictureBox_key_Sunset.Click,
        PictureBox_key_manu.Click,
        PictureBox_key_lightOn.Click,
        PictureBox_key_lightOff.Click,
        PictureBox_key_reset.Click
        Dim pic As PictureBox = CType(sender, PictureBox)
        ' Clicking reapplies the hover tint and hand cursor. This covers the reset key, which has
        ' no MouseDown or MouseUp handling.
        pic.BackColor = Color.FromArgb(50, 172, 0, 247)
        pic.Cursor = Cursors.Hand

        Select Case (pic.Name)
            Case PictureBox_key_stop.Name '对所有汽油机停机 
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = CType(2, Byte) '停机   
            Case PictureBox_key_remoteStart.Name '远程开机有效
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = CType(3, Byte) '远程开机 
            Case PictureBox_key_start.Name '开机
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = CType(1, Byte) '开机 
            Case PictureBox_key_ScheduledStart.Name '定时开机
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = CType(15, Byte)
            Case PictureBox_key_Sunset.Name '日出日落开机
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = CType(16, Byte)
            Case PictureBox_key_manu.Name '手动
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = CType(5, Byte)
            Case PictureBox_key_lightOn.Name '灯开
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = CType(13, Byte)
            Case PictureBox_key_lightOff.Name '灯关
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = CType(14, Byte)
            Case PictureBox_key_reset.Name '故障复位
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = CType(8, Byte)
        End Select
    End Sub
End Class
