' Holds the program-wide shared state that other code reads and sets: the chosen UI language that
' SharedFun uses to pick strings, form and status-bar references, communication flags, a shared
' command record, and a byte buffer sized for a 132 by 64 picture. It also keeps a running CRC, so
' callers must seed the shared CRCL/CRCH pair, pass each byte through Calc_CRC in order, and then
' read both halves. Its instance members are overridable hooks that do nothing until a subclass
' replaces them, and its file functions return False by default.
Imports System
Imports System.Windows.Forms
Imports System.Drawing
Imports System.IO.Ports

Public Class Common

    Public Enum CurveType
        温度 = 0
        压力 = 1
        液位 = 2
    End Enum


    ''' <summary>
    ''' Groups the XML nodes of one curve with its curve kind and point list, and one shared copy of
    ''' it is kept in selectCurve.
    ''' </summary>
    Public Structure CurveInfo

        Public CurveTypeNode As Xml.XmlNode
        Public CurveNode As Xml.XmlNode
        Public CurveNameNode As Xml.XmlNode
        Public CurvePointNode As Xml.XmlNode
        Public CurveType As CurveType
        Public PointXY() As Drawing.Point
    End Structure

    ''' <summary>
    ''' Const members are implicitly shared, so InitType is the only per-instance field in this
    ''' structure.
    ''' </summary>
    Public Structure ContrType
        Public Const HGM6100N As String = "HGM6100N"
        Public Const HGM6110N_Str As String = "HGM6110N/NC/CAN"
        Public Const HGM6120N_Str As String = "HGM6120N/NC/CAN"
        Public Const HGM6100CAN As String = "HGM6100CAN"

        Public Const HGM400N As String = "HGM400N"
        Public Const HGM410N_Str As String = "HGM410N"
        Public Const HGM420N_Str As String = "HGM420N"
        Public Const HGM1790N As String = "HGM1790N"

        Public Const HGM4000N As String = "HGM4000N"
        Public Const HGM4010N As String = "HGM4010N"
        Public Const HGM4020N As String = "HGM4020N"

        Public Const MGC120 As String = "MGC120"
        Public Const ALC404 As String = "ALC404"

        Public InitType As String
    End Structure

    ''' <summary>
    ''' A set of request flags and codes kept in the one shared ComCmd, so every part of the program
    ''' sees the same pending requests.
    ''' </summary>
    Public Structure Cmd
        Public RConfig As Boolean
        Public WConfig As Boolean
        Public RemoteControl As Byte
        Public RData As Byte
        Public RModeConfig As Boolean
        Public RLCDDisPlay As Boolean
        Public ClrEventLog As Boolean
        Public ReadEventLog As Boolean
        Public ReadJZData As Boolean
        Public WriteJZData As UInt32
        Public ReadMonitorData As Boolean
        Public WritePicture As Boolean
        Public WriteSunrise_setData As Boolean
    End Structure

    Public Enum _ComType
        COM = 0
        USB = 1
        TCP_IP = 2
    End Enum


    Public Enum _Language
        简体中文 = 0
        英文 = 1
        繁体中文 = 2
    End Enum

    Public Enum _AlarmType
        报警停机 = 0
        跳闸停机 = 1
        不停机 = 2
        警告 = 3
        指示 = 4
        无报警 = 5
    End Enum

    Public Shared Language As _Language = _Language.简体中文

    Public Shared fr As New Form
    Public Shared Frm_MDI As Form
    Public Shared TopLable As Label

    Public Shared ProgressBar As ToolStripProgressBar

    Public Shared CancelFlag As Boolean = False

    Public Shared CommOk As Boolean = False
    Public Shared ModAddr As Byte

    '********************************************************************
    ' 标准定义
    '********************************************************************
    Public Const picWidth As Int32 = 132 '图片宽度
    Public Const picHeight As Int32 = 64  '图片高度
    ''' <summary>
    ''' Sized 8 by 132 bytes (64 \ 8 rows by 132 columns), which is 1056 bytes, enough to pack the
    ''' 132 × 64 image at eight pixels per byte.
    ''' </summary>
    Public Shared PicData(picHeight \ 8 - 1, picWidth - 1) As Byte '数据数组
    Public Shared warnFrm As Form '警告窗体
    Public Shared warnFrmShow As Boolean = False '警告窗体是否在显示
    Public Shared AlarmType As _AlarmType = _AlarmType.无报警

    Public Shared userPagePic As Bitmap
    Public Shared FrmSelectCurve As Form, selectCurve As CurveInfo


    ''' <summary>
    ''' The default does nothing; subclasses override these hooks.
    ''' </summary>
    Public Overridable Sub LoadTree(ByRef TV As System.Windows.Forms.TreeView)

    End Sub

    Public Overridable Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)

    End Sub

    Public Overridable Sub Main_Cycle()

    End Sub

    Public Overridable Function SaveFile(ByVal FileName As String) As Boolean

    End Function

    Public Overridable Function LoadFile(ByVal FileName As String) As Boolean

    End Function

    Public Overridable Function ConvertConfigFile(ByVal Filename As String, ByVal tempStr As String) As Boolean

    End Function

    Public Shared ComCmd As Cmd

    Public Shared ComType As _ComType

    Public Shared Tmr_Rxd_Flag As Boolean

    Public Shared Com_Hold As Boolean
    ''' <summary>
    ''' Starts True, so the link reads as broken until other code clears it, and ComData_Err starts
    ''' the same way.
    ''' </summary>
    Public Shared Com_Err As Boolean = True '是否通信仍然连接
    Public Shared Com_Refresh As Boolean = False '是否正在刷新
    Public Shared COM As SerialPort

    Public Shared ComData_Err As Boolean = True    '是否通信数据出错
    Public Shared CRCL, CRCH As Byte
    Public Shared USB_Com As Boolean
    Public Shared YzCode As Byte
    Public Shared InData() As UInt16
    ''' <summary>
    ''' Folds one byte into the CRC in CRCL/CRCH by XORing it into the low half. For each of eight
    ''' bits it then shifts the 16-bit pair right, and if the bit shifted out was 1 it XORs with
    ''' &amp;HA001 (&amp;HA0 into CRCH, &amp;H01 into CRCL). Because the state is shared, two
    ''' messages cannot be summed at the same time.
    ''' </summary>
    Public Shared Sub Calc_CRC(ByVal Va As Byte)
        CRCL = CRCL Xor Va
        For i As Integer = 0 To 7
            If (CRCL And 1) = 1 Then
                ShiftR(CRCH, CRCL)
                CRCH = CRCH Xor &HA0
                CRCL = CRCL Xor 1
            Else
                ShiftR(CRCH, CRCL)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shifts VH:VL right one bit as a single 16-bit value and carries VH's low bit into bit 7 of
    ''' VL. VL must be shifted before VH, or that bit is lost. Example: VH = &amp;H01, VL = &amp;H02
    ''' gives VH = &amp;H00, VL = &amp;H81.
    ''' </summary>
    Public Shared Sub ShiftR(ByRef VH As Byte, ByRef VL As Byte)
        VL = VL \ 2
        If (VH And 1) = 1 Then VL = VL Or &H80
        VH = VH \ 2
    End Sub

    Public Shared CurrentDiffName As String
    Public Shared ContrConfigName As String
    ''' <summary>
    ''' Unlike the fields around them, these two are per-instance, so each object holds its own
    ''' value.
    ''' </summary>
    Public ContrMonitorName As String
    Public ContrVer As String
    Public Shared ReadContrName As Boolean = False

End Class
