' Creates a raw-mode pseudo-terminal, links its slave at a device path, and lets the caller write
' to and poll-read from the master. Lees waits on one shared deadline and collects partial reads,
' and Wacht and Leeg build on one-byte Lees calls. Dispose removes the link and closes the master.
Imports System.Runtime.InteropServices

''' <summary>
''' The master side of a pseudo-terminal whose slave is linked at a path such as /dev/ttyUSB0,
''' where RendaVan's SerialPort opens it as it would open a serial adapter (stand-in, stubs/).
''' </summary>
Public Class Pty
    Implements IDisposable

    Private Const O_RDWR As Integer = 2
    Private Const O_NOCTTY As Integer = &H100
    Private Const POLLIN As Short = 1
    Private Const POLLHUP As Short = &H10

    <StructLayout(LayoutKind.Sequential)>
    Private Structure PollFd
        Public Fd As Integer
        Public Events As Short
        Public REvents As Short
    End Structure

    <DllImport("libc", SetLastError:=True)> Private Shared Function posix_openpt(ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc")> Private Shared Function grantpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Shared Function unlockpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Shared Function ptsname(ByVal fd As Integer) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Private Shared Function open(ByVal path As String, ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc")> Private Shared Function close(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Shared Function tcgetattr(ByVal fd As Integer, ByVal termios() As Byte) As Integer
    End Function
    <DllImport("libc")> Private Shared Function tcsetattr(ByVal fd As Integer, ByVal actions As Integer, ByVal termios() As Byte) As Integer
    End Function
    <DllImport("libc")> Private Shared Sub cfmakeraw(ByVal termios() As Byte)
    End Sub
    <DllImport("libc")> Private Shared Function symlink(ByVal target As String, ByVal link As String) As Integer
    End Function
    <DllImport("libc")> Private Shared Function unlink(ByVal path As String) As Integer
    End Function
    <DllImport("libc")> Private Shared Function poll(ByRef fds As PollFd, ByVal nfds As UInteger, ByVal timeout As Integer) As Integer
    End Function
    <DllImport("libc", EntryPoint:="read")> Private Shared Function readfd(ByVal fd As Integer, ByVal buf() As Byte, ByVal count As IntPtr) As IntPtr
    End Function
    <DllImport("libc", EntryPoint:="write")> Private Shared Function writefd(ByVal fd As Integer, ByVal buf() As Byte, ByVal count As IntPtr) As IntPtr
    End Function

    Private ReadOnly master As Integer
    Public ReadOnly SlaveName As String
    Public ReadOnly Link As String

    ''' <summary>Opens a pseudo-terminal in raw mode and links its slave at link.</summary>
    Public Sub New(ByVal link As String)
        master = posix_openpt(O_RDWR Or O_NOCTTY)
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then Throw New IO.IOException("no pseudo-terminal")
        SlaveName = Marshal.PtrToStringAnsi(ptsname(master))
        Dim slave As Integer = open(SlaveName, O_RDWR Or O_NOCTTY)
        Dim termios(255) As Byte
        tcgetattr(slave, termios)
        cfmakeraw(termios)
        tcsetattr(slave, 0, termios)
        close(slave)
        Me.Link = link
        unlink(link)
        If symlink(SlaveName, link) <> 0 Then Throw New IO.IOException("cannot link " & link)
    End Sub

    ''' <summary>True while a program holds the slave side open.</summary>
    Public Function Luistert() As Boolean
        Dim p As New PollFd With {.Fd = master, .Events = POLLIN}
        ' A zero timeout makes this check return at once without blocking.
        poll(p, 1, 0)
        ' POLLHUP on the master means no process has the slave open, so its absence counts as
        ' someone listening.
        Return (p.REvents And POLLHUP) = 0
    End Function

    Public Sub Zend(ByVal data() As Byte)
        writefd(master, data, New IntPtr(data.Length))
    End Sub

    Public Sub Zend(ByVal tekst As String)
        Zend(Text.Encoding.ASCII.GetBytes(tekst))
    End Sub

    ''' <summary>Reads count bytes, or returns Nothing when they have not all come within ms.</summary>
    Public Function Lees(ByVal count As Integer, ByVal ms As Integer) As Byte()
        Dim result(count - 1) As Byte
        Dim n As Integer = 0
        Dim sw As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        Dim buf(count - 1) As Byte
        Do While n < count
            Dim p As New PollFd With {.Fd = master, .Events = POLLIN}
            If poll(p, 1, Math.Max(0, ms - CInt(sw.ElapsedMilliseconds))) <= 0 OrElse (p.REvents And POLLIN) = 0 Then Return Nothing
            Dim got As Integer = readfd(master, buf, New IntPtr(count - n)).ToInt32()
            If got <= 0 Then Return Nothing
            Array.Copy(buf, 0, result, n, got)
            n += got
        Loop
        Return result
    End Function

    ''' <summary>Reads until text has come, dropping what comes before it; False after ms.</summary>
    Public Function Wacht(ByVal tekst As String, ByVal ms As Integer) As Boolean
        Dim gezien As String = ""
        Dim sw As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        Do
            Dim b() As Byte = Lees(1, Math.Max(0, ms - CInt(sw.ElapsedMilliseconds)))
            If b Is Nothing Then Return False
            gezien &= ChrW(b(0))
            If gezien.EndsWith(tekst) Then Return True
        Loop
    End Function

    ''' <summary>Drops whatever is waiting to be read.</summary>
    Public Sub Leeg()
        Do While Lees(1, 0) IsNot Nothing
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        unlink(Link)
        close(master)
    End Sub
End Class
