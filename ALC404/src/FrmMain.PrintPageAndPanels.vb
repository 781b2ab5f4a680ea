' Prints a two-column listing read from a temporary file beside the executable, and folds or
' unfolds the side tool panel. Printing spans repeated PrintPage calls that share the PageNum
' counter and the streamToPrint reader; the file opens on the first page and closes on the last.
' The panel handlers share tools_bool, which marks folded mode, and Panel1_With, the width Panel1
' regains when it expands from its 22-pixel strip.
Imports System
Imports System.IO
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Printing
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form


    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        Dim PageCount As UInteger = 0 '当前的打印控制数目
        Dim TotalPageCount As UInteger '总打印数目
        Dim i As Integer = 0
        Dim startX As Single = ev.MarginBounds.Left  ' 设置打印起始位置
        Dim startY As Single = ev.MarginBounds.Top
        Dim y As Single = 0
        Dim lineOfText As String = Nothing

        ' PageNum is zero only before a job's first page, since it is reset when the file ends, so
        ' each job rereads the file from the start.
        If PageNum = 0 Then
            streamToPrint = New StreamReader(Application.StartupPath + "\" + "PrintConfigTemp.hgm", System.Text.Encoding.Default)
        End If

        ' The per-page line count covers both columns: a 900-unit margin height with an 18-unit
        ' font gives 50 rows per column, so PageCount is 100.
        PageCount = 2 * CInt(Int(CSng((ev.MarginBounds.Height) / printFont.GetHeight(ev.Graphics))))
        ' Negating Int of the negated quotient rounds up, so PageCount 100 gives 19; for any other
        ' InitValue(0) the total stays 0.
        If InitValue(0) = "ALC404" Then TotalPageCount = -Int(Val(-1836) / PageCount)
        PageNum += 1

        ' InitValue(1) equal to 0 selects the Chinese heading and page text, and any other value
        ' selects the English.
        If InitValue(1) = 0 Then
            If InitValue(0) = "ALC404" Then ev.Graphics.DrawString("ALC404模块配置清单", New Font("Arial", 14), Brushes.Black, startX, CSng(10), New StringFormat)
            ev.Graphics.DrawString("第" + CStr(PageNum) + "页  共" + CStr(TotalPageCount) + "页", New Font("Arial", 10), Brushes.Black, CSng(ev.MarginBounds.Width - 100), CSng(30), New StringFormat) '打印页码
        Else
            If InitValue(0) = "ALC404" Then ev.Graphics.DrawString("ALC404 Configuration", New Font("Arial", 14), Brushes.Black, startX, CSng(10), New StringFormat)
            ev.Graphics.DrawString("Page " + CStr(PageNum) + "of " + CStr(TotalPageCount), New Font("Arial", 10), Brushes.Black, CSng(ev.MarginBounds.Width - 100), CSng(30), New StringFormat) '打印页码
        End If

        While i < PageCount
            lineOfText = streamToPrint.ReadLine()
            If lineOfText Is Nothing Then
                Exit While
            Else
                ' The first half of the lines fill the left column, and the rest restart at row 0
                ' in a column shifted by half the margin width.
                If i < (PageCount / 2) Then
                    y = startY + (i * printFont.GetHeight(ev.Graphics))
                    ev.Graphics.DrawString(lineOfText, printFont, Brushes.Black, startX, y, New StringFormat)
                Else
                    y = startY + ((i - PageCount / 2) * printFont.GetHeight(ev.Graphics))
                    ev.Graphics.DrawString(lineOfText, printFont, Brushes.Black, startX + (ev.MarginBounds.Width / 2), y, New StringFormat)
                End If

            End If
            i += 1
        End While
        ' Testing EndOfStream instead of the last read avoids a blank trailing page when the file
        ' ends exactly at a page boundary.
        If Not streamToPrint.EndOfStream Then '不到结尾输出到下一页
            ev.HasMorePages = True
        Else ' 到了文件结尾，输出停止
            ev.HasMorePages = False
            PageNum = 0
            streamToPrint.Close()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_retract.Click


        ' With tools_bool False the panel is pinned open; folding saves the width first so
        ' unfolding restores that width, not 22.
        If (tools_bool = False) Then
            Panel3.Visible = False
            Splitter2.Visible = False
            Panel1_With = Panel1.Width
            Panel1.Width = 22
            Panel2.Visible = True
            Button_retract.Text = ">"
        Else
            Button_retract.Text = "<"
            Panel2.Visible = False
            Panel1.Width = Panel1_With
            Panel3.Visible = True
            Splitter2.Visible = True
        End If
        tools_bool = Not tools_bool

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_toolBox.Click
        ' Leaves tools_bool and the arrow text unchanged, so the pinned or folded mode is kept.
        If (Panel3.Visible = True) Then
            Panel3.Visible = False
            Splitter2.Visible = False
            Panel1_With = Panel1.Width
            Panel1.Width = 22
            Panel2.Visible = True
        Else
            Panel2.Visible = True
            Panel1.Width = Panel1_With
            Panel3.Visible = True
            Splitter2.Visible = True
        End If
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_toolBox.MouseEnter
        ' In folded mode, hovering the toolbox button expands the panel for a while, until a click
        ' on the strips or the title folds it again.
        If (tools_bool = True) Then
            Panel1.Width = Panel1_With
            Panel2.Visible = True
            Panel3.Visible = True
            Splitter2.Visible = True
        End If
    End Sub

    Private Sub Splitter2_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles Splitter2.SplitterMoved
        ' Keeps the dragged width so the next unfold restores it.
        Panel1_With = Panel1.Width
    End Sub

    Sub Label1_Click() Handles MenuStrip.Click, Label_windowTitle.Click, ToolStrip.Click, StatusStrip.Click

        ' Acts only in folded mode, so a pinned-open panel stays visible.
        If (tools_bool = True And Panel3.Visible = True) Then
            Panel3.Visible = False
            Splitter2.Visible = False
            Panel1_With = Panel1.Width
            Panel1.Width = 22
            Panel2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' A click on the open page folds the tool panel, as a click on the strips or the title does.
    ''' </summary>
    Private Sub FrmMain_Click_Panle(ByVal sender As Object, ByVal e As System.EventArgs)
        Label1_Click()
    End Sub
End Class
