' STAND-IN fill-in for Mono's serial port, which this program's Windows code expects to behave as
' on Windows: Mono throws on SerialPort.DiscardNull, fails to set DTR/RTS on a pseudo-terminal and
' never raises SerialPort.DataReceived. Install patches those three places (Lib.Harmony); Main then
' runs ZENVERA.exe's own entry point from the same folder. The program's code is not changed.

Public Module Launcher
    Private Installed As Boolean

    Public Sub Install()
        If Installed Then Return
        Installed = True
        Dim h As New Harmony("zenvera.launcher")
        Dim skip As New HarmonyMethod(GetType(Launcher).GetMethod("Skip"))
        h.Patch(AccessTools.PropertySetter(GetType(SerialPort), "DiscardNull"), skip)
        h.Patch(AccessTools.Method(GetType(SerialPort).Assembly.GetType("System.IO.Ports.SerialPortStream"), "SetSignal"), skip)
        h.Patch(AccessTools.Method(GetType(SerialPort), "Open"), Nothing, New HarmonyMethod(GetType(Launcher).GetMethod("Opened")))
    End Sub

    Public Function Skip() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Drops what waited on the pseudo-terminal while the port was closed, as a real port never
    ''' receives it; then, while the port is open, raises DataReceived whenever bytes are waiting,
    ''' so a reply that arrives while the handler runs is not missed.
    ''' </summary>
    Public Sub Opened(ByVal __instance As SerialPort)
        Dim port As SerialPort = __instance
        port.DiscardInBuffer()
        Dim raise As MethodInfo = GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {GetType(SerialDataReceivedEventArgs)}, Nothing)
        Dim args As Object = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Object() {SerialData.Chars}, Nothing)
        Dim t As New Thread(Sub()
                                Do While port.IsOpen
                                    Try
                                        If port.BytesToRead <> 0 Then raise.Invoke(port, New Object() {args})
                                    Catch ex As Exception
                                    End Try
                                    Thread.Sleep(5)
                                Loop
                            End Sub)
        t.IsBackground = True
        t.Start()
    End Sub

    <STAThread>
    Sub Main(ByVal args() As String)
        Install()
        Dim entry As MethodInfo = Assembly.LoadFrom(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ZENVERA.exe")).EntryPoint
        entry.Invoke(Nothing, If(entry.GetParameters().Length = 0, Nothing, New Object() {args}))
    End Sub
End Module
