' Edits ten numeric values and ten text labels held in shared configuration state, using one of
' two language-specific blocks. ReadValue fills the boxes from IndataConfig and the
' Config_string_SPN arrays, and WriteValue stores them back, splitting each value into two 16-bit
' words. Loading reads, closing writes, and a change of Enabled reads or writes according to
' Define.ReadWriteFlag. Key handlers limit value boxes to digits with a numeric cap, and label
' boxes are passed through Str_sd and trimmed to a byte limit.
Imports System.Text
Public Class Frm_SPN
    Private Sub Frm_Module_EnabledChanged(sender As Object, e As System.EventArgs) Handles Me.EnabledChanged
        ' A flag of 1 refreshes the boxes from the configuration and 2 commits them. Any other
        ' value does nothing.
        If Define.ReadWriteFlag = 1 Then
            ReadValue()
        ElseIf Define.ReadWriteFlag = 2 Then
            WriteValue()
        End If
        ' The flag is cleared so that a later Enabled toggle does nothing unless a caller sets it
        ' again.
        Define.ReadWriteFlag = 0
    End Sub

    Private Sub Frm_Module_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Module_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Linguister()
        TextBox1.ImeMode = Windows.Forms.ImeMode.Disable
        ReadValue()
    End Sub
    Private Sub Linguister()
        If InitValue(1) = 0 Then   ' 中文
        ElseIf InitValue(1) = 2 Then ' 英文
        End If
    End Sub
    Public Sub ReadValue()
        Try
            ' Value box i is paired with label box i. WriteValue builds the same two arrays in the
            ' same order, so both lists must be kept identical.
            Dim TextBoxAlertVal() As TextBox = {TextBox1, TextBox4, TextBox6, TextBox8, TextBox10, TextBox12, TextBox14, TextBox16, TextBox18, TextBox20}
            Dim TextBoxAlertStr() As TextBox = {TextBox2, TextBox3, TextBox5, TextBox7, TextBox9, TextBox11, TextBox13, TextBox15, TextBox17, TextBox19}
            Dim vari As String = ""
            For i As Integer = 0 To TextBoxAlertVal.Length - 1
                If InitValue(1) = 0 Then   ' 中文
                    ' Labels use string indices 2 to 11. Values use words 640 to 659 when
                    ' InitValue(1) is 0, or words 760 to 779 otherwise. For example, i = 3 reads
                    ' its low word at 646 and its high word at 647.
                    vari = Config_string_SPN_CN(i + 2)
                    ' The odd index is passed first because it holds the high word.
                    TextBoxAlertVal(i).Text = CU16toUInt32(IndataConfig(640 + i * 2 + 1), IndataConfig(640 + i * 2))
                Else    ' 英文
                    vari = Config_string_SPN_US(i + 2)
                    TextBoxAlertVal(i).Text = CU16toUInt32(IndataConfig(760 + i * 2 + 1), IndataConfig(760 + i * 2))
                End If
                TextBoxAlertStr(i).Text = Trim(vari)
            Next
        Catch ex As Exception
            ' On any failure the remaining boxes keep their old text.
            MsgBox(Me.Text & "   " & Info(info_Text.读取配置数据错误))
            Exit Sub
        End Try
    End Sub
    Public Function CU16toUInt32(ByVal H16 As UInt16, ByVal L16 As UInt16) As UInt32
        ' H16 is widened with CUInt before the shift so its bits are kept. For example, H16 = 1
        ' and L16 = 2 give 65538.
        Return (CUInt(H16) << 16) + L16
    End Function

    Public Sub WriteValue()
        Try
            Dim TextBoxAlertVal() As TextBox = {TextBox1, TextBox4, TextBox6, TextBox8, TextBox10, TextBox12, TextBox14, TextBox16, TextBox18, TextBox20}
            Dim TextBoxAlertStr() As TextBox = {TextBox2, TextBox3, TextBox5, TextBox7, TextBox9, TextBox11, TextBox13, TextBox15, TextBox17, TextBox19}
            For i As Integer = 0 To TextBoxAlertVal.Length - 1
                If InitValue(1) = 0 Then   ' 中文
                    Config_string_SPN_CN(i + 2) = TextBoxAlertStr(i).Text
                    ' An empty box stores zero in both words. Non-numeric text makes CLng throw,
                    ' and entries written before that point stay changed.
                    If TextBoxAlertVal(i).Text.Trim.Length > 0 Then
                        ' For example, 524287 splits into a low word of 65535 and a high word of
                        ' 7.
                        IndataConfig(640 + i * 2) = CLng(TextBoxAlertVal(i).Text) And &HFFFF
                        IndataConfig(640 + i * 2 + 1) = CLng(TextBoxAlertVal(i).Text) >> 16
                    Else
                        IndataConfig(640 + i * 2) = 0
                        IndataConfig(640 + i * 2 + 1) = 0
                    End If
                Else    ' 英文
                    Config_string_SPN_US(i + 2) = TextBoxAlertStr(i).Text
                    If TextBoxAlertVal(i).Text.Trim.Length > 0 Then
                        IndataConfig(760 + i * 2) = CLng(TextBoxAlertVal(i).Text) And &HFFFF
                        IndataConfig(760 + i * 2 + 1) = CLng(TextBoxAlertVal(i).Text) >> 16
                    Else
                        IndataConfig(760 + i * 2) = 0
                        IndataConfig(760 + i * 2 + 1) = 0
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
    End Sub
    Const charSet As String = "0123456789"

    Private Sub TextBox_passwordSet_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp, TextBox4.KeyUp, TextBox6.KeyUp, TextBox8.KeyUp, TextBox10.KeyUp, TextBox12.KeyUp, TextBox14.KeyUp, TextBox16.KeyUp, TextBox18.KeyUp, TextBox20.KeyUp
        Dim tmp As TextBox = sender
        ' Only six-character entries can exceed 2^19 - 1 = 524287, because five digits reach at
        ' most 99999. Larger six-digit values are clamped to that limit.
        If Len(tmp.Text) = 6 Then
            If Val(tmp.Text) > 2 ^ 19 - 1 Then
                tmp.Text = "524287"
            End If
            tmp.Focus()
        End If
    End Sub

    Private Sub TextBox_passwordSet_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress, TextBox4.KeyPress, TextBox6.KeyPress, TextBox8.KeyPress, TextBox10.KeyPress, TextBox12.KeyPress, TextBox14.KeyPress, TextBox16.KeyPress, TextBox18.KeyPress, TextBox20.KeyPress
        ' Any key other than a digit or backspace is discarded before it reaches the box.
        If (charSet.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack) Or e.KeyChar = "%"c Or e.KeyChar = "'"c Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox2_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox19.KeyUp, TextBox17.KeyUp, TextBox15.KeyUp, TextBox13.KeyUp, TextBox11.KeyUp, TextBox9.KeyUp, TextBox7.KeyUp, TextBox5.KeyUp, TextBox3.KeyUp, TextBox2.KeyUp
        Dim tmp As TextBox = sender
        ' The text is replaced by the result of Str_sd on every key release and mouse release.
        tmp.Text = Str_sd(tmp.Text, True)
    End Sub

    Private Sub TextBox2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox19.MouseUp, TextBox17.MouseUp, TextBox15.MouseUp, TextBox13.MouseUp, TextBox11.MouseUp, TextBox9.MouseUp, TextBox7.MouseUp, TextBox5.MouseUp, TextBox3.MouseUp, TextBox2.MouseUp
        Dim tmp As TextBox = sender
        tmp.Text = Str_sd(tmp.Text, True)
    End Sub

    Public Sub ChkTxtMaxByte(sender As Object, Optional ByVal MaxByte As Integer = 20)
        ' The byte count uses the system default encoding, so a multibyte character counts for
        ' more than one byte.
        Dim CS = Encoding.Default.GetBytes(sender.Text).Length
        Dim Longeur As Integer = Int(MaxByte / 2)
        If CS > MaxByte Then
            ' Prefixes are tried from half the limit upward. The first prefix whose byte count
            ' equals the limit is kept. If a prefix overshoots, for example when a two-byte
            ' character straddles the limit, the text is cut one character shorter. With a limit
            ' of 20, eleven two-byte characters (22 bytes) are cut to ten.
            For Z = Longeur To MaxByte
                Dim CrtLen = System.Text.Encoding.Default.GetBytes(Microsoft.VisualBasic.Left(sender.Text, Z)).Length
                '按单位提取的字节数
                If CrtLen = MaxByte Then
                    '当提取的字节数等于允许的最大字节数时,则设置修改后的值并退出
                    sender.Text = Microsoft.VisualBasic.Left(sender.Text, Z)
                    Exit Sub
                ElseIf CrtLen > MaxByte Then
                    '当按逐步按单位提取字节大于允许的最大字节时，则再缩小一位再设置值后退出。
                    sender.Text = Microsoft.VisualBasic.Left(sender.Text, Z - 1)
                    Exit Sub
                End If
            Next
        End If
        ' This line runs only when no trimming took place.
        sender.SelectionStart = sender.Text.Length '设置光标的位置让用户删除更方便。
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox19.TextChanged, TextBox17.TextChanged, TextBox15.TextChanged, TextBox13.TextChanged, TextBox11.TextChanged, TextBox9.TextChanged, TextBox7.TextChanged, TextBox5.TextChanged, TextBox3.TextChanged, TextBox2.TextChanged
        Dim tmp As TextBox = sender
        ' The default limit of 20 bytes applies.
        ChkTxtMaxByte(tmp)
    End Sub
End Class
