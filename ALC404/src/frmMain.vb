' Holds the designer half of the main window: toolbar, status bar, menu and timer controls as
' WithEvents fields, plus login, layout, warning-form and printing state used elsewhere in the
' form. The constructor only runs InitializeComponent, and Dispose releases the component
' container before the base form.
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports System.IO
Imports System

Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Despite the TextBox in its name, this is a combo box, so code reading it must use
    ''' ToolStripComboBox members.
    ''' </summary>
    Friend WithEvents ToolStripTextBox_moduleAddress As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel_port As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSplitButton_port As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton_refreshPort As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel_name_configFile As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox_configFileAddress As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel_name_commuStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel_alarm As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 语言LToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 中文ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 英文ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALC404ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALC404ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALC404ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TmrAlarm As System.Windows.Forms.Timer

#Region "Define the variables"
    Private LFlag As Boolean = False         '第一次登录

    Private PNodeIndex, ChildIndex As Integer

    Private NetErr As Boolean = False
    Private tools_bool As Boolean = True         '打开或关闭工具栏
    Private Panel1_With As Integer = 194         '左边panel1长度

    ''' <summary>
    ''' Field initializers run before the constructor body, so this warning form exists before
    ''' InitializeComponent is called.
    ''' </summary>
    Private tempWarnfr As New NorleNix.FrmWarning
    ''' <summary>
    ''' Because the field is WithEvents, any handler declared with Handles fr.* is wired to the new
    ''' Form as soon as it is created, and rewired if fr is reassigned.
    ''' </summary>
    Public WithEvents fr As New Form

    '打印时的变量
    Private sumCount As Integer
    Private printFont As Font
    Private streamToPrintTemp, streamToPrint As StreamReader
    Private PageNum As Integer
#End Region

    ''' <summary>
    ''' Run InitializeComponent before any other code here, because the designer control fields stay
    ''' Nothing until it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are disposed only on an explicit Dispose, not from the finalizer,
            ' and components may be Nothing when no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The call sits in Finally so the base form is still disposed if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
