' Stand-in for the USB HID link to the ALC404 controller (USB_HID.WriteReport / ReadReport, used by
' Common.vb). It carries the same frames over the serial line named by the environment variable
' ALC404_USB_PORT, whose far end the device stand-in (stubs/ALC404Device) serves. With the
' variable unset, or the line not there, there is no link: as with no device plugged in. The line
' is opened as a file (Mono's SerialPort cannot open a pseudo terminal).
Public NotInheritable Class USB_HID

  Private Shared Line As IO.FileStream
  Private Shared ReadOnly Received As New List(Of Byte)

  ' Opens the line on first use, with a thread that collects what arrives; Nothing while there
  ' is no link.
  Private Shared Function Link() As IO.FileStream
    If Line Is Nothing Then
      Dim name As String = Environment.GetEnvironmentVariable("ALC404_USB_PORT")
      If String.IsNullOrEmpty(name) Then Return Nothing
      Try
        Line = New IO.FileStream(name, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite, 1)
      Catch ex As Exception
        Return Nothing
      End Try
      Dim reader As New Threading.Thread(AddressOf Receive) With {.IsBackground = True}
      reader.Start(Line)
    End If
    Return Line
  End Function

  Private Shared Sub Receive(ByVal lineObject As Object)
    Dim stream As IO.FileStream = lineObject
    Dim chunk(255) As Byte
    Try
      Do
        Dim n As Integer = stream.Read(chunk, 0, chunk.Length)
        If n = 0 Then Exit Do
        SyncLock Received
          Received.AddRange(chunk.Take(n))
        End SyncLock
      Loop
    Catch ex As IO.IOException
    End Try
    ' The line went away: the next call opens it again.
    stream.Dispose()
    Line = Nothing
  End Sub

  ' Sends one frame; returns the number of bytes sent, 0 without a link.
  Public Shared Function WriteReport(ByVal frame() As Byte) As Integer
    Dim stream As IO.FileStream = Link()
    If stream Is Nothing Then Return 0
    SyncLock Received
      ' A late reply to an earlier frame must not be taken for this frame's reply.
      Received.Clear()
    End SyncLock
    stream.Write(frame, 0, frame.Length)
    stream.Flush()
    Return frame.Length
  End Function

  ' True once a whole reply of the buffer's length has arrived, which then fills the buffer;
  ' otherwise False at once, so the caller's wait loop keeps pumping messages.
  Public Shared Function ReadReport(ByVal buffer() As Byte) As Boolean
    If Link() Is Nothing Then Return False
    SyncLock Received
      If Received.Count < buffer.Length Then Return False
      Received.CopyTo(0, buffer, 0, buffer.Length)
      Received.RemoveRange(0, buffer.Length)
    End SyncLock
    Return True
  End Function

End Class
