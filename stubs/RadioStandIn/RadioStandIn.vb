' STAND-IN for the radio (a device this machine lacks): it holds the master side of a
' pseudo-terminal, links its slave as a serial port name (default /dev/ttyUSB9) and answers the
' program's frames from a 32 KB memory kept in radio_memory.zalridor, which it makes from
' default_data.zalridor on first start. Reads return its memory with a checksum, writes are
' checksum-checked and stored (NAK on a bad one) and saved to the file at the finish frame, and
' the band reply carries Bit5 / Bit6 of byte 15 when its read / write password (&H40 / &H50,
' 16 bytes) is set. Replies to frames heard while nobody has the port open are dropped, as a
' real line loses them.

Public Class Radio
    Private Declare Function posix_openpt Lib "libc" (ByVal flags As Integer) As Integer
    Private Declare Function grantpt Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function unlockpt Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function ptsname Lib "libc" (ByVal fd As Integer) As IntPtr
    Private Declare Function read Lib "libc" (ByVal fd As Integer, ByVal buf As Byte(), ByVal count As IntPtr) As IntPtr
    Private Declare Function write Lib "libc" (ByVal fd As Integer, ByVal buf As Byte(), ByVal count As IntPtr) As IntPtr
    Private Declare Function symlink Lib "libc" (ByVal target As String, ByVal path As String) As Integer
    Private Declare Function unlink Lib "libc" (ByVal path As String) As Integer
    Private Declare Function poll Lib "libc" (ByVal fds As Integer(), ByVal count As IntPtr, ByVal timeout As Integer) As Integer
    Private Declare Function close Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function tcgetattr Lib "libc" (ByVal fd As Integer, ByVal termios As Byte()) As Integer
    Private Declare Sub cfmakeraw Lib "libc" (ByVal termios As Byte())
    Private Declare Function tcsetattr Lib "libc" (ByVal fd As Integer, ByVal action As Integer, ByVal termios As Byte()) As Integer

    Public ReadOnly Memory(32767) As Byte
    ''' <summary>A silent radio hears the frames and answers none, like a radio that is switched off.</summary>
    Public Silent As Boolean
    Public ReadOnly MemoryFile As String
    Private ReadOnly Fd As Integer
    Private ReadOnly Link As String
    Private Server As Thread
    Private Stopping As Boolean
    ''' <summary>Which password this session's password frame matched; the connect frame starts a session.</summary>
    Private ReadGiven, WriteGiven, PasswordGiven As Boolean

    Public Sub New(ByVal link As String, ByVal memoryFile As String, ByVal defaultFile As String)
        Me.Link = link
        Me.MemoryFile = memoryFile
        Dim lines() As String = File.ReadAllLines(If(File.Exists(memoryFile), memoryFile, defaultFile))
        For i As Integer = 0 To 32767
            Memory(i) = CByte("&h" & lines(i))
        Next
        Save()
        Fd = posix_openpt(2 Or &H100)
        grantpt(Fd)
        unlockpt(Fd)
        ' Raw line discipline, so every byte passes both ways unchanged.
        Dim termios(127) As Byte
        tcgetattr(Fd, termios)
        cfmakeraw(termios)
        tcsetattr(Fd, 0, termios)
        ' A link left by an earlier run may point at a pty that no longer exists or is another's.
        unlink(link)
        symlink(Marshal.PtrToStringAnsi(ptsname(Fd)), link)
        Server = New Thread(AddressOf Serve) With {.IsBackground = True}
        Server.Start()
    End Sub

    Public Sub Save()
        File.WriteAllLines(MemoryFile, Memory.Select(Function(b) b.ToString("X2")).ToArray())
    End Sub

    Private Function PasswordSet(ByVal address As Integer) As Boolean
        For i As Integer = 0 To 15
            If Memory(address + i) <> &H20 And Memory(address + i) <> &HFF Then Return True
        Next
        Return False
    End Function

    Private Shared ReadOnly Ack() As Byte = {&H2, &H41, &H43, &H4B, &H3}
    Private Shared ReadOnly Nak() As Byte = {&H2, &H4E, &H41, &H4B, &H3}

    ''' <summary>The checksum of the program's Get_CRC_Data: (sum of bytes 4 .. 6 + LEN) − 25, mod 256.</summary>
    Public Shared Function Checksum(ByVal frame As List(Of Byte)) As Byte
        Dim sum As Integer = 0
        For i As Integer = 4 To 6 + frame(6)
            sum += frame(i)
        Next
        Return CByte((sum - 25) And &HFF)
    End Function

    ''' <summary>True while the program has the port open: poll reports no hang-up (POLLHUP, &amp;H10) on the master.</summary>
    Private Function PortOpen() As Boolean
        Dim fds() As Integer = {Fd, 0}
        poll(fds, New IntPtr(1), 0)
        Return (fds(1) >> 16 And &H10) = 0
    End Function

    Private Sub Send(ByVal bytes As IEnumerable(Of Byte))
        Dim b() As Byte = bytes.ToArray()
        If PortOpen() Then write(Fd, b, New IntPtr(b.Length))
    End Sub

    ''' <summary>A block is served when its password is not set, or was given in this session; the
    ''' password blocks (&amp;H0000–&amp;H007F) also to a session that sent no password frame, as the
    ''' program's password change reads and writes them.</summary>
    Private Function Serves(ByVal address As Integer, ByVal password As Integer, ByVal given As Boolean) As Boolean
        Return Not PasswordSet(password) OrElse given OrElse (address < &H80 AndAlso Not PasswordGiven)
    End Function

    Private Sub Serve()
        Dim buf(511) As Byte
        Dim pending As New List(Of Byte)
        Do Until Stopping
            Dim n As Integer = read(Fd, buf, New IntPtr(buf.Length)).ToInt32()
            If n <= 0 Then
                ' Nobody has the port open: what was heard before is not answered.
                pending.Clear()
                Thread.Sleep(20)
                Continue Do
            End If
            pending.AddRange(buf.Take(n))
            If Silent Then pending.Clear()
            Do While Answer(pending)
            Loop
        Loop
    End Sub

    ''' <summary>Answers the first whole frame in pending and removes it; False when none is whole yet.</summary>
    Private Function Answer(ByVal pending As List(Of Byte)) As Boolean
        Do While pending.Count > 0 AndAlso pending(0) <> &H2
            pending.RemoveAt(0)
        Loop
        If pending.Count < 4 Then Return False
        Dim length As Integer
        Select Case pending(2)
            Case &HE3 : length = 21
            Case &HE5 : length = 8
            Case &HE6 : length = If(pending.Count < 7, Integer.MaxValue, 7 + pending(6) + 2)
            Case Else : length = 5
        End Select
        If pending.Count < length Then Return False
        Dim frame As List(Of Byte) = pending.GetRange(0, length)
        pending.RemoveRange(0, length)
        Dim address As Integer = If(length >= 7, frame(4) * 256 + frame(5), 0)
        Select Case frame(2)
            Case &HE0
                ReadGiven = False : WriteGiven = False : PasswordGiven = False
                Send(Ack)
            Case &HE7
                Save()
                Send(Ack)
            Case &HE1
                Dim reply(20) As Byte
                reply(0) = &H2 : reply(1) = &H23 : reply(2) = &HE2 : reply(3) = &HF9 : reply(20) = &H3
                If PasswordSet(&H40) Then reply(15) = reply(15) Or &H20
                If PasswordSet(&H50) Then reply(15) = reply(15) Or &H40
                Send(reply)
            Case &HE3
                Dim given As List(Of Byte) = frame.GetRange(4, 16)
                PasswordGiven = True
                ReadGiven = PasswordSet(&H40) AndAlso given.SequenceEqual(Memory.Skip(&H40).Take(16))
                WriteGiven = PasswordSet(&H50) AndAlso given.SequenceEqual(Memory.Skip(&H50).Take(16))
                Send(If(ReadGiven Or WriteGiven, Ack, Nak))
            Case &HE5
                If Not Serves(address, &H40, ReadGiven) Then Return True
                Dim reply As New List(Of Byte)(frame.Take(7))
                reply.AddRange(Memory.Skip(address).Take(frame(6)))
                reply.Add(Checksum(reply))
                reply.Add(&H3)
                Send(reply)
            Case &HE6
                If Not Serves(address, &H50, WriteGiven) Then Return True
                If Checksum(frame) = frame(7 + frame(6)) Then
                    frame.GetRange(7, frame(6)).CopyTo(Memory, address)
                    Send(Ack)
                Else
                    Send(Nak)
                End If
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Ends the serving thread before it closes the pseudo-terminal (a file opened later may get
    ''' the same descriptor), and removes the link, so no later run reaches another pty through it.
    ''' </summary>
    Public Sub Stop_()
        Stopping = True
        Server.Join(1000)
        close(Fd)
        unlink(Link)
    End Sub
End Class

Module RadioStandIn
    ''' <summary>RadioStandIn [port link] [memory file] [default data file]</summary>
    Sub Main(ByVal args() As String)
        Dim here As String = AppDomain.CurrentDomain.BaseDirectory
        Dim radio As New Radio(If(args.Length > 0, args(0), "/dev/ttyUSB9"),
                               If(args.Length > 1, args(1), Path.Combine(here, "radio_memory.zalridor")),
                               If(args.Length > 2, args(2), Path.Combine(here, "default_data.zalridor")))
        Console.WriteLine("Radio stand-in answering on " & If(args.Length > 0, args(0), "/dev/ttyUSB9") & "; memory in " & radio.MemoryFile)
        Mono.Unix.UnixSignal.WaitAny({New Mono.Unix.UnixSignal(Mono.Unix.Native.Signum.SIGTERM), New Mono.Unix.UnixSignal(Mono.Unix.Native.Signum.SIGINT)})
        radio.Stop_()
    End Sub
End Module
