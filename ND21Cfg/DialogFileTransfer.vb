' Parameter (READ_WRITE-Register &HFF60..&HFF7F) aus dem Antrieb in eine Datei sichern
' oder aus einer Datei in den Antrieb laden. Die Übertragung läuft über die Tabelle
' LOCAL_DATA im Takt des Haupttimers.
Partial Public Class DialogFileTransfer

    Private Dic As C_Dictionary
    Private Map As C_NBMap
    Private WithEvents MainTimer As System.Windows.Forms.Timer
    Private bLoad As Boolean
    Private bRunning As Boolean
    Private sFileName As String
    Private Params As New ArrayList

    ''' <summary>
    ''' The timer is shared with the caller, so its Tick handler below runs alongside any other Tick
    ''' handlers. The loop starts at register index 1, so index 0 is never a candidate.
    ''' </summary>
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap, ByRef Tim As System.Windows.Forms.Timer)
        MyBase.New()
        InitializeComponent()
        Dic = d
        Map = m
        MainTimer = Tim

        ' Parameterbereich wie Filterstufe 0 im DialogRegister
        Dim i As Integer
        Dim rd As C_Dictionary.RegisterDefinition
        For i = 1 To Dic.RegisterCount - 1
            rd = Dic.RegisterByIndex(i, C_Dictionary.E_AccessLevel.REG_PRIVATE)
            If rd.Access = C_Dictionary.E_AccessType.READ_WRITE And rd.Adress >= &HFF60 And rd.Adress <= &HFF7F Then
                Params.Add(rd)
            End If
        Next
    End Sub

    Public Sub SelectLoadSave(ByVal bLoadFile As Boolean)
        bLoad = bLoadFile
    End Sub

    ''' <summary>
    ''' If the file dialog is cancelled, nothing starts and this dialog stays hidden. If StartLoad
    ''' fails, this dialog still opens, showing the error text.
    ''' </summary>
    Public Sub MyShowDialog()
        Dim dlg As FileDialog
        If bLoad Then
            dlg = New OpenFileDialog
        Else
            dlg = New SaveFileDialog
        End If
        dlg.Filter = "Parameter (*.txt)|*.txt|All files (*.*)|*.*"
        If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub

        If bLoad Then
            StartLoad(dlg.FileName)
        Else
            StartSave(dlg.FileName)
        End If
        CenterToScreen()
        ' The dialog is modal, but the Forms timer keeps ticking in its message loop, so the
        ' transfer finishes while the dialog is open.
        ShowDialog()
    End Sub

    ''' <summary>
    ''' Only queues a read: LOCAL_DATA gets one entry per parameter (e.g. 12 parameters fill indices
    ''' 1..12), and MainTimer_Tick writes the file once the map reports valid data.
    ''' </summary>
    Friend Function StartSave(ByVal sFile As String) As Boolean
        Dim i As Integer
        Dim rd As C_Dictionary.RegisterDefinition

        sFileName = sFile
        bLoad = False
        ' Sets the table size before the entries are filled in.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, Params.Count)
        For i = 1 To Params.Count
            rd = Params(i - 1)
            Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, i, rd.Adress, RegObjSize(rd))
        Next
        LB_Status.Text = "Reading " & Params.Count & " parameters from the drive ..."
        bRunning = True
        Return True
    End Function

    ''' <summary>
    ''' Parses lines of the form name TAB address TAB value, as MainTimer_Tick writes them. Lines
    ''' with fewer than three fields, such as the header lines, are skipped, as are addresses
    ''' outside Params. A repeated address is queued twice.
    ''' </summary>
    Friend Function StartLoad(ByVal sFile As String) As Boolean
        Dim sLine, sField() As String
        Dim iAddr, iValue, n As Integer
        Dim rd As C_Dictionary.RegisterDefinition
        Dim Found As New ArrayList
        Dim Values As New ArrayList

        sFileName = sFile
        bLoad = True
        ' Any read or parse error returns before the map is touched, so the drive receives
        ' nothing.
        Try
            For Each sLine In System.IO.File.ReadAllLines(sFile)
                sField = sLine.Split(ControlChars.Tab)
                If sField.Length >= 3 Then
                    ' 16 is passed as the size here, matching the four-digit address the save
                    ' writes.
                    iAddr = Dic.Hex2Int(16, sField(1).Trim)
                    rd = Dic.RegisterByAddress(iAddr, C_Dictionary.E_AccessLevel.REG_PRIVATE, C_Dictionary.E_AccessType.READ_WRITE)
                    If Params.Contains(rd) Then
                        iValue = Dic.Hex2Int(rd.RegSize, sField(2).Trim)
                        Found.Add(rd)
                        Values.Add(iValue)
                    End If
                End If
            Next
        Catch ex As Exception
            LB_Status.Text = "File " & sFile & " not loaded: " & ex.Message & " Nothing was written."
            Return False
        End Try

        If Found.Count = 0 Then
            LB_Status.Text = "File " & sFile & " holds no parameters. Nothing was written."
            Return False
        End If

        ' Addresses and values share index n, so they stay paired in file order.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, Found.Count)
        For n = 1 To Found.Count
            rd = Found(n - 1)
            Map.setObj(C_NBMap.E_MainIndex.LOCAL_DATA, n, rd.Adress, RegObjSize(rd))
            Map.setData(C_NBMap.E_MainIndex.LOCAL_DATA, n, Values(n - 1))
        Next
        LB_Status.Text = "Writing " & Found.Count & " parameters to the drive ..."
        bRunning = True
        Return True
    End Function

    Private Function RegObjSize(ByVal rd As C_Dictionary.RegisterDefinition) As C_NBMap.E_ObjSize
        ' Only 16-bit registers become words. Every other size is sent as a byte.
        If rd.RegSize = 16 Then Return C_NBMap.E_ObjSize.ND_WORD
        Return C_NBMap.E_ObjSize.ND_BYTE
    End Function

    Private Sub MainTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles MainTimer.Tick
        ' bRunning is set only by StartSave or StartLoad, so the other ticks of the shared timer
        ' pass through.
        If Not bRunning Then Exit Sub

        ' Until the map reports LOCAL_DATA valid, it is sent again on every tick.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL_DATA) = False Then
            Map.send(C_NBMap.E_MainIndex.LOCAL_DATA)
            Exit Sub
        End If

        Dim i, iMax As Integer
        Dim rd As C_Dictionary.RegisterDefinition
        iMax = Map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA)
        ' bRunning is cleared before the file work, so a failure ends the transfer instead of
        ' repeating it each tick.
        bRunning = False
        Try
            If bLoad Then
                LB_Status.Text = iMax & " parameters loaded from " & sFileName
            Else
                Dim sResult As String
                sResult = "Evteza GmbH (c)" & ControlChars.NewLine
                sResult = sResult & "Recorded on:  " & Today.ToLongDateString & "  " & TimeString & ControlChars.NewLine
                sResult = sResult & ControlChars.NewLine
                For i = 1 To iMax
                    ' Each entry's address is read back from the map and looked up in the
                    ' dictionary again.
                    rd = Dic.RegisterByAddress(Map.getAddr(C_NBMap.E_MainIndex.LOCAL_DATA, i), C_Dictionary.E_AccessLevel.REG_PRIVATE, C_Dictionary.E_AccessType.READ_WRITE)
                    ' The value is formatted with the register size, giving the tab-separated line
                    ' that StartLoad reads back.
                    sResult = sResult & rd.Name & ControlChars.Tab & rd.Adress.ToString("X4") & ControlChars.Tab & _
                        Dic.Int2Hex(rd.RegSize, Map.getData(C_NBMap.E_MainIndex.LOCAL_DATA, i)) & ControlChars.NewLine
                Next
                System.IO.File.WriteAllText(sFileName, sResult)
                LB_Status.Text = iMax & " parameters saved to " & sFileName
            End If
        Catch ex As Exception
            LB_Status.Text = "File " & sFileName & ": " & ex.Message
        End Try
        ' Runs after both success and failure, so LOCAL_DATA is reset with -1 once the result has
        ' been used.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA, -1)
    End Sub

End Class
