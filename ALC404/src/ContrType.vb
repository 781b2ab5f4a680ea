''' <summary>
''' Pairs each controller model's numeric code with its display name as shared constants.
''' </summary>
Public Class ContrType
    Public Const ALC404 As UInt16 = 404
    Public Const ALC404_Str As String = "ALC404"
    Public Const ALC704 As UInt16 = 704
    Public Const ALC704_Str As String = "ALC704"
    Public Const ALC708 As UInt16 = 708
    Public Const ALC708_Str As String = "ALC708"
End Class
