''' <summary>
''' 写配置前的警告: FrmMain builds one instance (tempWarnfr) and shows it with ShowDialog before
''' every configuration write; only OK requests the write. The texts follow Common.Language each
''' time the form is shown, because the form is built before the language is known.
''' </summary>
Public Class FrmWarning

    Private Const Warn_C As String = "确认将配置写入模块?非专业人员请勿操作!"
    Private Const Warn_E As String = "You make sure config to write in the module? " & vbCrLf & _
                                     "The not professional personnel pleases not the operation!"

    Private Sub FrmWarning_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Not Me.Visible Then Exit Sub
        If Common.Language = Common._Language.简体中文 Or Common.Language = Common._Language.繁体中文 Then
            Me.Text = "警告"
            Label_warn.Text = Warn_C
            Button_OK.Text = "确定"
            Button_Cancel.Text = "取消"
        Else
            Me.Text = "Warn"
            Label_warn.Text = Warn_E
            Button_OK.Text = "OK"
            Button_Cancel.Text = "Cancel"
        End If
    End Sub
End Class
