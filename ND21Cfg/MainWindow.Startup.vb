Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form

    ' Das Objekt map verwaltet das Mapping, bzw. das Parsen/Interpretieren der Eigenschaften
    Protected ParamPageIndex As Integer = -1
    Protected iPageAmount As Integer = 13

    <System.STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New MainWindow())
    End Sub 'Main

    Public Sub New()

        Dim my_RegKey As Microsoft.Win32.RegistryKey

        Dim strSprache As String

        Try
            ' CreateSubKey creates the key when it is missing, so the first run does not fail.
            my_RegKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            ' Registry errors fall back to "en-US", but a missing value yields the default passed
            ' here, not "en-US".
            strSprache = CStr(my_RegKey.GetValue("Sprache", System.String.Empty))
            my_RegKey.Close()

        Catch oException As Exception
            strSprache = "en-US"
        End Try
        ' An unknown culture name throws here, outside the Try, so the constructor fails.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(strSprache)

        ' // Muss unmittelbar nach der Erzeugung von Me erfolgen,
        ' // da der Konstruktor vom MSWindowsFormDesigner Code enthaelt
        InitializeComponent()


        ' Centring follows InitializeComponent so that the form's final size is used.
        Me.CenterToScreen()
        Me.MaximizeBox = False

        Me.ParamInit()
        Me.CultureCheck(strSprache)
    End Sub 'New

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            ' The dialogs are only hidden when closed, so they are disposed here and not left to
            ' their finalizers.
            dia_device.Dispose()
            dia_MainTimer.Dispose()
            dia_IpKonf.Dispose()
            dia_Info.Dispose()
            dia_FileTransfer.Dispose()
        End If
        ' The mapping is closed on every Dispose call, before the base form is disposed.
        map.close()
        MyBase.Dispose(disposing)
    End Sub 'Dispose

End Class 'MainWindow
