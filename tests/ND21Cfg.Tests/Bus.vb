' Test helpers: the NBServer stand-in, the CodeGen21 key and the page cycle of MainTimer_Tick.
' HOME is the tests' own (test.runsettings), so Mono's registry belongs to this run alone.
Imports System.Diagnostics
Imports System.Threading

<CollectionDefinition("Bus")>
Public Class BusCollection
    Implements ICollectionFixture(Of Bus)
End Class

Public Class Bus
    Implements IDisposable

    Public Const Drives As Integer = 4
    Private Server As Process

    Public Sub New()
        Dim sHome As String = Environment.GetEnvironmentVariable("HOME")
        If IO.Directory.Exists(IO.Path.Combine(sHome, ".mono")) Then IO.Directory.Delete(IO.Path.Combine(sHome, ".mono"), True)
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim iPort As Integer = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Dim psi As New ProcessStartInfo("mono", """" & Bin("NBServer.exe") & """ " & iPort & " " & Drives)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        Server = Process.Start(psi)
        Server.StandardOutput.ReadLine()     ' "listening" follows the registry entries
    End Sub

    Public Shared Function Bin(ByVal sFile As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, sFile)
    End Function

    ' CodeGen21's own Main writes the crypt key "a"
    Public Shared Sub RunCodeGen21()
        Dim t As Type = Reflection.Assembly.LoadFrom(Bin("CodeGen21.exe")).GetType("CodeGen21.CodeGen21")
        t.GetMethod("Main", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).Invoke(Nothing, Nothing)
    End Sub

    ' a map joined to bus COM1, drive iAddr, as DialogDevice joins the program's map
    Public Shared Function Connect(Optional ByVal iAddr As Integer = 0) As C_NBMap
        Dim m As New C_NBMap(0)
        For Each mi As C_NBMap.E_MainIndex In New C_NBMap.E_MainIndex() {C_NBMap.E_MainIndex.GLOBAL, C_NBMap.E_MainIndex.LOCAL, C_NBMap.E_MainIndex.LOCAL_DATA, C_NBMap.E_MainIndex.PARAMETER, C_NBMap.E_MainIndex.SCOPE, C_NBMap.E_MainIndex.SCOPE_DATA}
            m.setConnection(mi, C_NBMap.E_Bus.ND_COM1, iAddr, C_NBMap.E_Priority.NBP_LOW)
        Next
        m.setConnection(C_NBMap.E_MainIndex.GLOBAL_INFO, C_NBMap.E_Bus.ND_COM1, 255, C_NBMap.E_Priority.NBP_LOW)
        Return m
    End Function

    ' send a table and wait for its replies
    Public Shared Function Exchange(ByVal m As C_NBMap, ByVal mi As C_NBMap.E_MainIndex) As Boolean
        m.send(mi)
        Dim t As Date = Now.AddSeconds(3)
        Do Until m.isValid(mi) Or m.getErrorCount(mi) > 0 Or Now > t
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return m.isValid(mi)
    End Function

    ' one object of the drive through a table of the map's own
    Public Shared Sub Poke(ByVal m As C_NBMap, ByVal iAddr As Integer, ByVal iValue As Integer, Optional ByVal size As C_NBMap.E_ObjSize = C_NBMap.E_ObjSize.ND_BYTE)
        m.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, 1)
        m.setObj(C_NBMap.E_MainIndex.PARAMETER, 1, iAddr, size)
        m.setData(C_NBMap.E_MainIndex.PARAMETER, 1, iValue)
        Assert.True(Exchange(m, C_NBMap.E_MainIndex.PARAMETER))
    End Sub

    Public Shared Function Peek(ByVal m As C_NBMap, ByVal iAddr As Integer, Optional ByVal size As C_NBMap.E_ObjSize = C_NBMap.E_ObjSize.ND_BYTE) As Integer
        m.setMaxIndex(C_NBMap.E_MainIndex.PARAMETER, 1)
        m.setObj(C_NBMap.E_MainIndex.PARAMETER, 1, iAddr, size)
        Assert.True(Exchange(m, C_NBMap.E_MainIndex.PARAMETER))
        Return m.getData(C_NBMap.E_MainIndex.PARAMETER, 1)
    End Function

    ' n ticks of MainTimer_Tick for the shown page: ParamUpdate, then send(LOCAL)
    Public Shared Function Cycle(ByVal page As C_ParamPage, ByVal m As C_NBMap, Optional ByVal n As Integer = 3) As Boolean
        Dim bOk As Boolean = True
        For i As Integer = 1 To n
            bOk = page.ParamUpdate() And bOk
            Exchange(m, C_NBMap.E_MainIndex.LOCAL)
        Next
        Return bOk
    End Function

    ' an EEPROM byte through the drive's handshake (&H82 write)
    Public Shared Sub WriteEeprom(ByVal m As C_NBMap, ByVal iAddr As Integer, ByVal iValue As Integer)
        Poke(m, &HFD88, iAddr)
        Poke(m, &HFD89, iValue)
        Poke(m, &HFD8A, &H82)
    End Sub

    ' runs job while answer is called for each modal form that opens (dialogs, message boxes)
    Public Shared Sub Answering(ByVal answer As Action(Of Form), ByVal job As Action)
        Dim t As New System.Windows.Forms.Timer
        t.Interval = 100
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then
                                       answer(f)
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            job()
        Finally
            t.Stop()
        End Try
    End Sub

    ' a key press as the user types it into a text box
    Public Shared Sub Press(ByVal c As Control, ByVal k As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, New Object() {New KeyEventArgs(k)})
    End Sub

    ' what the user does with the mouse: OnClick (a check box toggles, then Click runs), OnScroll
    Public Shared Sub Raise(ByVal c As Control, ByVal sOn As String)
        c.GetType().GetMethod(sOn, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, New Type() {GetType(EventArgs)}, Nothing).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' lets the program's timers run for the given time
    Public Shared Sub Pump(ByVal iMs As Integer)
        Dim t As Date = Now.AddMilliseconds(iMs)
        Do While Now < t
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Server.HasExited Then Server.Kill()
    End Sub
End Class
