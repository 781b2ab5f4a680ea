<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Gens
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NumericUpDown_transientDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_loadFreq As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_ratedVolt As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox_poles As System.Windows.Forms.ComboBox
    Friend WithEvents Label_range_transientDelay As System.Windows.Forms.Label
    Friend WithEvents Label_value_transientDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_loadFreq As System.Windows.Forms.Label
    Friend WithEvents Label_value_loadFreq As System.Windows.Forms.Label
    Friend WithEvents Label_range_ratedVolt As System.Windows.Forms.Label
    Friend WithEvents Label_value_ratedVolt As System.Windows.Forms.Label
    Friend WithEvents Panel_OL_Warn As System.Windows.Forms.Panel
    Friend WithEvents Label_value_OL_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_value_OL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_value_OL_Warn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_OL_WarnDelay As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_OL_WarnDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_OL_WarnReturn As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_OL_Warn As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_OL_WarnReturn As System.Windows.Forms.TrackBar
    Friend WithEvents Label_range_OL_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_OL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_range_OL_Warn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_OL_Warn As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_OL_Warn As System.Windows.Forms.Label
    Friend WithEvents Label_name_OL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_name_OL_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_OL_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_OL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_unit_OL_Warn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_transientDelay As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_OL_Warn As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar_loadFreq As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_ratedVolt As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_transientDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_loadFreq As System.Windows.Forms.Label
    Friend WithEvents Label_name_ratedVolt As System.Windows.Forms.Label
    Friend WithEvents Label_unit_transientDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_loadFreq As System.Windows.Forms.Label
    Friend WithEvents Label_unit_ratedVolt As System.Windows.Forms.Label
    Friend WithEvents CheckBox_UL_Shutdown As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_GensOpt As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_PT As System.Windows.Forms.Panel
    Friend WithEvents Label_range_PT_secondary As System.Windows.Forms.Label
    Friend WithEvents Label_value_PT_secondary As System.Windows.Forms.Label
    Friend WithEvents Label_range_PT_primary As System.Windows.Forms.Label
    Friend WithEvents Label_value_PT_primary As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_PT_secondary As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_PT_primary As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_PT_secondary As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_PT_primary As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_PT_secondary As System.Windows.Forms.Label
    Friend WithEvents Label_name_PT_primary As System.Windows.Forms.Label
    Friend WithEvents Label_unit_PT_secondary As System.Windows.Forms.Label
    Friend WithEvents Label_unit_PT_primary As System.Windows.Forms.Label
    Friend WithEvents CheckBox_PT As System.Windows.Forms.CheckBox
    Friend WithEvents Label_unit_UL_Shutdown As System.Windows.Forms.Label
    Friend WithEvents Label_unit_UL_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_value_UL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_name_UF_Shutdown As System.Windows.Forms.Label
    Friend WithEvents Label_value_UL_Warn As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_OL_Shutdown As System.Windows.Forms.Panel
    Friend WithEvents Label_value_OL_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_value_OL_Shutdown As System.Windows.Forms.Label
    Friend WithEvents Label_range_OL_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_OL_Shutdown As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_OL_ShutdownDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_OL_Shutdown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_OL_ShutdownDelay As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_OL_Shutdown As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_OL_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_name_OL_Shutdown As System.Windows.Forms.Label
    Friend WithEvents Label_unit_OL_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_OL_Shutdown As System.Windows.Forms.Label
    Friend WithEvents Panel_UnderOverLimit_Protect As System.Windows.Forms.Panel
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_UL_Shutdown As System.Windows.Forms.Panel
    Friend WithEvents Label_value_UL_Shutdown As System.Windows.Forms.Label
    Friend WithEvents Label_value_UL_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_UL_ShutdownDelay As System.Windows.Forms.TrackBar
    Friend WithEvents Label_range_UL_Shutdown As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_UL_ShutdownDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_UL_Shutdown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_range_UL_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_UL_Shutdown As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_UL_ShutdownDelay As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_UL_Warn As System.Windows.Forms.Panel
    Friend WithEvents Label_value_UL_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_range_UL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_UL_WarnDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_UL_WarnReturn As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_UL_Warn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_range_UL_Warn As System.Windows.Forms.Label
    Friend WithEvents Label_range_UL_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents TrackBar_UL_WarnDelay As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_UL_WarnReturn As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_UL_Warn As System.Windows.Forms.Label
    Friend WithEvents TrackBar_UL_Warn As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_UL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_name_UL_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_UL_WarnDelay As System.Windows.Forms.Label
    Friend WithEvents Label_unit_UL_WarnReturn As System.Windows.Forms.Label
    Friend WithEvents Label_unit_UL_Warn As System.Windows.Forms.Label
    Friend WithEvents CheckBox_UL_Warn As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown_loadVolt As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_range_loadVolt As System.Windows.Forms.Label
    Friend WithEvents Label_value_loadVolt As System.Windows.Forms.Label
    Friend WithEvents TrackBar_loadVolt As System.Windows.Forms.TrackBar
    Friend WithEvents Label_name_loadVolt As System.Windows.Forms.Label
    Friend WithEvents Label_uint_loadVolt As System.Windows.Forms.Label
    Friend WithEvents ComboBox_GensType As System.Windows.Forms.ComboBox
    Friend WithEvents Label_name_GensType As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_ratedFreq As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_range_ratedFreq As System.Windows.Forms.Label
    Friend WithEvents Label_value_ratedFreq As System.Windows.Forms.Label
    Friend WithEvents Label_name_ratedFreq As System.Windows.Forms.Label
    Friend WithEvents Label_unit_ratedFreq As System.Windows.Forms.Label
    Friend WithEvents TrackBar_ratedFreq As System.Windows.Forms.TrackBar
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel_ratedFreq As System.Windows.Forms.Panel
    Friend WithEvents Panel_loadFreq As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_OL_Shutdown As System.Windows.Forms.CheckBox
    Friend WithEvents Label_name_genPoles As System.Windows.Forms.Label
    Friend WithEvents CheckBox_DCgensetCheckACenable As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_DCgenset_AC_system As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_DC_Check_AC As System.Windows.Forms.GroupBox
End Class
