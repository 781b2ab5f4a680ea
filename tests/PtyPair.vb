Imports System.IO.Ports

''' <summary>
''' A socat pseudo-terminal pair: the program opens Port through its own OpenCom, and the test plays
''' the device on the other end with replies it writes itself.
''' </summary>
Public Class PtyPair
    Implements IDisposable

    Public ReadOnly Port As String, Far As String
    Public ReadOnly Device As SerialPort
    Private ReadOnly socat As Process

    ''' <summary>
    ''' Without openFar the far end is left to another program, such as the device stand-in.
    ''' </summary>
    Public Sub New(ByVal name As String, Optional ByVal openFar As Boolean = True)
        Port = "/tmp/" & name & Process.GetCurrentProcess().Id & "-prog"
        Far = "/tmp/" & name & Process.GetCurrentProcess().Id & "-dev"
        IO.File.Delete(Port)
        IO.File.Delete(Far)
        socat = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=" & Port & " pty,raw,echo=0,link=" & far) With {.UseShellExecute = False})
        Dim until As Date = Now.AddSeconds(5)
        Do Until (IO.File.Exists(Port) And IO.File.Exists(Far)) Or Now > until
            Threading.Thread.Sleep(20)
        Loop
        If openFar Then
            Device = New SerialPort(Far)
            Device.ReadTimeout = 3000
            Device.Open()
        End If
    End Sub

    ''' <summary>
    ''' Points the program's serial link at this pair through OpenCom.
    ''' </summary>
    Public Sub Connect()
        Define.InitValue(2) = Port
        Define.Com_Err = False
        Assert.True(ALC404.Common.OpenCom())
    End Sub

    Public Function ReadFrame(ByVal length As Integer) As Byte()
        Dim frame(length - 1) As Byte
        Dim n As Integer = 0
        Do While n < length
            n += Device.Read(frame, n, length - n)
        Loop
        Return frame
    End Function

    ''' <summary>
    ''' Sends the bytes with their Modbus CRC appended, low byte first; a wrong CRC on request.
    ''' </summary>
    Public Sub Reply(ByVal bytes() As Byte, Optional ByVal badCrc As Boolean = False)
        NorleNix.Common.CRCH = &HFF
        NorleNix.Common.CRCL = &HFF
        For Each b As Byte In bytes
            NorleNix.Common.Calc_CRC(b)
        Next
        Dim frame As New List(Of Byte)(bytes)
        frame.Add(NorleNix.Common.CRCL Xor If(badCrc, &H55, 0))
        frame.Add(NorleNix.Common.CRCH)
        Device.Write(frame.ToArray(), 0, frame.Count)
    End Sub

    ''' <summary>
    ''' Answers each function 3 request in the background with register values equal to their
    ''' address, function 1 with the given coil bytes, and each function 6 request with its echo,
    ''' after delayMs; every request is logged.
    ''' </summary>
    Public Function Serve(ByVal log As List(Of Byte()), Optional ByVal delayMs As Integer = 0, Optional ByVal coils() As Byte = Nothing) As Threading.Thread
        Dim t As New Threading.Thread(
            Sub()
                Try
                    Do
                        Dim req = ReadFrame(8)
                        SyncLock log
                            log.Add(req)
                        End SyncLock
                        Dim start As Integer = req(2) * 256 + req(3), count As Integer = req(4) * 256 + req(5)
                        Threading.Thread.Sleep(delayMs)
                        If req(1) = 1 Then
                            Reply(New Byte() {req(0), 1, CByte(coils.Length)}.Concat(coils).ToArray())
                        ElseIf req(1) = 3 Then
                            Dim r As New List(Of Byte) From {req(0), 3, CByte(count * 2)}
                            For k = 0 To count - 1
                                r.Add(CByte(((start + k) >> 8) And &HFF))
                                r.Add(CByte((start + k) And &HFF))
                            Next
                            Reply(r.ToArray())
                        Else
                            Reply(req.Take(6).ToArray())
                        End If
                    Loop
                Catch
                End Try
            End Sub)
        t.IsBackground = True
        t.Start()
        Return t
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Define.COM.IsOpen Then Define.COM.Close()
        If Device IsNot Nothing Then Device.Close()
        If Not socat.HasExited Then socat.Kill()
    End Sub
End Class
