' Stand-in for the Windows USB HID link class USB_HID_4000N, whose HID device cannot be had here.
' It keeps the two calls the program makes (WriteReport / ReadReport, see ReadWriteData in
' Common.vb) and carries the same 8-byte RTU frames over TCP to the controller stand-in
' (stubs/controller.py, USB port 127.0.0.1:5020; environment variable CONTROLLER_USB_PORT
' overrides the port). The connection is made lazily and remade after a failure.
Public Class USB_HID_4000N
    Private Shared sock As System.Net.Sockets.Socket
    Private Shared rx As New System.Collections.Generic.List(Of Byte)

    ''' <summary>Sends one request frame. Returns the number of bytes sent, 0 when the write failed.</summary>
    Public Shared Function WriteReport(ByVal buf() As Byte) As Integer
        Try
            If Not EnsureConnected() Then Return 0
            ' Bytes of an earlier reply nobody read are dropped, as the serial path discards its
            ' input buffer before each request.
            Drain()
            rx.Clear()
            Return sock.Send(buf)
        Catch
            Drop()
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Non-blocking. Returns True once a whole reply (buf.Length bytes, or a 5-byte exception reply
    ''' whose function byte has bit &H80) has arrived and been copied into buf.
    ''' </summary>
    Public Shared Function ReadReport(ByVal buf() As Byte) As Boolean
        Try
            If sock Is Nothing Then Return False
            Drain()
            Dim want As Integer = buf.Length
            If rx.Count >= 2 AndAlso (rx(1) And &H80) <> 0 Then want = System.Math.Min(5, buf.Length)
            If rx.Count < want Then Return False
            System.Array.Clear(buf, 0, buf.Length)
            rx.CopyTo(0, buf, 0, want)
            rx.RemoveRange(0, want)
            Return True
        Catch
            Drop()
            Return False
        End Try
    End Function

    ' Moves whatever the socket holds into rx.
    Private Shared Sub Drain()
        Do While sock.Available > 0
            Dim tmp(sock.Available - 1) As Byte
            Dim n As Integer = sock.Receive(tmp)
            For i As Integer = 0 To n - 1
                rx.Add(tmp(i))
            Next
        Loop
    End Sub

    Private Shared Function EnsureConnected() As Boolean
        ' A socket that is readable with nothing to read has been closed by the other end.
        If sock IsNot Nothing AndAlso sock.Poll(0, System.Net.Sockets.SelectMode.SelectRead) AndAlso sock.Available = 0 Then Drop()
        If sock IsNot Nothing Then Return True
        Dim port As Integer = 5020
        Dim env As String = System.Environment.GetEnvironmentVariable("CONTROLLER_USB_PORT")
        If Not String.IsNullOrEmpty(env) Then port = CInt(env)
        Dim s As New System.Net.Sockets.Socket(System.Net.Sockets.AddressFamily.InterNetwork, System.Net.Sockets.SocketType.Stream, System.Net.Sockets.ProtocolType.Tcp)
        Try
            s.NoDelay = True
            s.Connect(System.Net.IPAddress.Loopback, port)
        Catch
            s.Close()
            Return False
        End Try
        sock = s
        rx.Clear()
        Return True
    End Function

    Private Shared Sub Drop()
        If sock IsNot Nothing Then
            Try
                sock.Close()
            Catch
            End Try
        End If
        sock = Nothing
        rx.Clear()
    End Sub
End Class
