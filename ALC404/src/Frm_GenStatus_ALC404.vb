' Partial form class that declares its screen controls, string arrays and lists, and releases
' designer components on disposal; the control fields stay Nothing until the constructor runs
' InitializeComponent, and WithEvents lets handlers bind to them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_GenStatus_ALC404
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB array bounds are inclusive, so this holds five strings, indexes 0 to 4.
    ''' </summary>
    Dim InputStr(4) As String
    ''' <summary>
    ''' Seven slots, indexes 0 to 6.
    ''' </summary>
    Dim OutputStr(6) As String

    ''' <summary>
    ''' Created with the form, so it starts empty rather than Nothing.
    ''' </summary>
    Dim ShutDownList As New List(Of String)
    Dim AlarmList As New List(Of String)
    Dim LabelShutdown As String
    Dim LabelAlarm As String
    Dim MainsACSystem As UInt16
    Dim GensACSystem As UInt16
    ''' <summary>
    ''' Public 5 by 51 array, indexes 0 to 4 by 0 to 50, open to code outside the form.
    ''' </summary>
    Public ActionStr(4, 50) As String

    ''' <summary>
    ''' Controls must be built here before any handler or other member touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base form is disposed even if disposing the components throws.
        Try
            ' Managed components are released only on an explicit Dispose, not from the finalizer
            ' path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means reassigning a field detaches its Handles-bound handlers from the old
    ''' control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Button_remoteNoOutput7 As System.Windows.Forms.Button
    Friend WithEvents Button_remoteOutput7 As System.Windows.Forms.Button
    Friend WithEvents Button_remoteNoOutput6 As System.Windows.Forms.Button
    Friend WithEvents Button_remoteOutput6 As System.Windows.Forms.Button
    Friend WithEvents Button_remoteNoOutput5 As System.Windows.Forms.Button
    Friend WithEvents Button_remoteOutput5 As System.Windows.Forms.Button
    Friend WithEvents Button_remoteNoOutput4 As System.Windows.Forms.Button
    Friend WithEvents Button_remoteOutput4 As System.Windows.Forms.Button
    Friend WithEvents Button_remoteNoOutput3 As System.Windows.Forms.Button
    Friend WithEvents Button_remoteOutput3 As System.Windows.Forms.Button
    Friend WithEvents Button_remoteNoOutput2 As System.Windows.Forms.Button
    Friend WithEvents Button_remoteOutput2 As System.Windows.Forms.Button
    Friend WithEvents Button_remoteNoOutput1 As System.Windows.Forms.Button
    Friend WithEvents Button_remoteOutput1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox_key_reset As System.Windows.Forms.PictureBox
    Friend WithEvents Label_value_oilPressure As System.Windows.Forms.Label
    Friend WithEvents Label_value_collantTemperature As System.Windows.Forms.Label
    Friend WithEvents Label_name_collantTemperature As System.Windows.Forms.Label
    Friend WithEvents Label_name_oilPressure As System.Windows.Forms.Label
End Class
