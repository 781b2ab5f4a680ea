''' <summary>
''' 模块密码输入框: ReadModulePassword opens it when the password read from register 5123
''' (ModPassword) differs from ContrPassword. Only OK with the module password closes it with
''' DialogResult.OK; Cancel (or closing it) gives DialogResult.Cancel, which the caller counts as
''' a wrong password.
''' </summary>
Public Class InPW

    Private Sub InPW_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
    End Sub

    Private Sub Linguister()
        If InitValue(1) = 0 Then
            Me.Text = "模块密码"
            Label_PW.Text = "请输入模块密码"
            Button_OK.Text = "确定"
            Button_Cancel.Text = "取消"
        ElseIf InitValue(1) = 2 Then
            Me.Text = "模塊密碼"
            Label_PW.Text = "請輸入模塊密碼"
            Button_OK.Text = "確定"
            Button_Cancel.Text = "取消"
        Else
            Me.Text = "Module Password"
            Label_PW.Text = "Input the module password"
            Button_OK.Text = "OK"
            Button_Cancel.Text = "Cancel"
        End If
    End Sub

    ''' <summary>
    ''' True only when pwStr is the module password (leading zeros allowed). ContrPassword then
    ''' takes it, so the same module is not asked again.
    ''' </summary>
    Public Function CheckPW(ByVal pwStr As String) As Boolean
        Dim pw As UInt16
        If UInt16.TryParse(Trim(pwStr), pw) AndAlso pw = ModPassword Then
            ContrPassword = ModPassword
            Return True
        End If
        Return False
    End Function

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        If CheckPW(TextBox_PW.Text) Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            ' 密码错误: the dialog stays open for another try.
            MsgBox(Info(ParaSet.info_Text.密码错误或无权操作), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
            TextBox_PW.SelectAll()
            TextBox_PW.Focus()
        End If
    End Sub
End Class
