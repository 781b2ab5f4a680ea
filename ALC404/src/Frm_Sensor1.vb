' Windows Forms designer half of a partial form class that declares the controls of a sensor
' settings screen and handles their disposal. Settings such as upper and lower limit shutdown
' value and delay, warn speed and sensor range each get a TrackBar, usually paired with a
' NumericUpDown, plus name, value, range and unit labels. Choice settings such as display unit,
' curve type, sensor type and open action use ComboBoxes. Panels and group boxes gather related
' controls so a whole setting can be shown, hidden or moved as one. Every control field is
' declared WithEvents, so event handlers elsewhere in the class can bind to them with Handles
' clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Sensor1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The constructor must call InitializeComponent before any other code touches the control
    ''' fields, because until then every field below is Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form still releases its window handle and child
        ' controls even if disposing the component container throws.
        Try
            ' Component disposal is skipped when disposing is False, which is the finalizer path,
            ' where other managed objects may already be collected. It is also skipped when
            ' components is Nothing, which happens when the designer added no non-visual
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each numeric setting follows the same naming scheme of TrackBar, Label_name, Label_unit and,
    ''' where present, NumericUpDown, Label_value and Label_range. Code that wires one setting can
    ''' be copied for another by changing only the suffix.
    ''' </summary>
    Friend WithEvents TrackBar_lowerLimitShutdownDelay As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_lowerLimitShutdown_setVal As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_lowerLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_unit_lowerLimitShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_lowerLimitShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_lowerLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_upperLimitShutdown As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_upperLimitShutdown As System.Windows.Forms.Panel
    ''' <summary>
    ''' This NumericUpDown and the TrackBar for the same setting can both edit one value, so
    ''' handlers must keep them in step without each change setting off the other in an endless
    ''' loop.
    ''' </summary>
    Friend WithEvents NumericUpDown_upperLimitShutdownDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_upperLimitShutdown_setVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_range_upperLimitShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_value_upperLimitShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_upperLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_value_upperLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents TrackBar_upperLimitShutdownDelay As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_upperLimitShutdown_setVal As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_upperLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents Label_unit_upperLimitShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_upperLimitShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_upperLimitShutdown_setVal As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_sensorSet As System.Windows.Forms.Panel
    Friend WithEvents Panel_unit As System.Windows.Forms.Panel
    Friend WithEvents Label_name_displayUnit As System.Windows.Forms.Label
    Friend WithEvents ComboBox_displayUnit As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_warnSpeed As System.Windows.Forms.Panel
    Friend WithEvents Label_range_warnSpeed As System.Windows.Forms.Label
    Friend WithEvents Label_value_warnSpeed As System.Windows.Forms.Label
    Friend WithEvents Label_unit_warnSpeed As System.Windows.Forms.Label
    Friend WithEvents Label_name_warnSpeed As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_warnSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_warnSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents TextBox_sensorName As System.Windows.Forms.TextBox
    Friend WithEvents Panel_sensorRange As System.Windows.Forms.Panel
    Friend WithEvents TrackBar_sensorRange As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_sensorRange As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_range_sensorRange As System.Windows.Forms.Label
    Friend WithEvents Label_value_sensorRange As System.Windows.Forms.Label
    Friend WithEvents Label_unit_sensorRange As System.Windows.Forms.Label
    Friend WithEvents Label_name_sensorRange As System.Windows.Forms.Label
    Friend WithEvents Label_name_sensorName As System.Windows.Forms.Label
    Friend WithEvents Panel_curveType As System.Windows.Forms.Panel
    Friend WithEvents Button_curveSet As System.Windows.Forms.Button
    Friend WithEvents Label_name_curveType As System.Windows.Forms.Label
    Friend WithEvents ComboBox_curveType As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_sensorType As System.Windows.Forms.ComboBox
    Friend WithEvents Label_name_sensorType As System.Windows.Forms.Label
    Friend WithEvents Panel_openAction As System.Windows.Forms.Panel
    Friend WithEvents Label_name_openAction As System.Windows.Forms.Label
    Friend WithEvents ComboBox_openAction As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Dim at class level makes this a Private field, and it starts as False until code in the
    ''' class sets it.
    ''' </summary>
    Dim flagcombobox1 As Boolean
End Class
