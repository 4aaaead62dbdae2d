''' <summary>
''' A page that shows the server's global status, read from the shared map passed to the base class,
''' and can copy it to the clipboard as text. ParamUpdate reads every value from the GLOBAL_INFO
''' section of the map and writes it into the labels. If that section is not valid, it writes "--"
''' into every label instead. Copy builds its text from the label contents, so it shows whatever the
''' most recent ParamUpdate displayed.
''' </summary>
Public Class ParamServerInfo

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ImageIndex = 6 'set image index to 6

    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        ParamUpdate = True

        If Map.isValid(C_NBMap.E_MainIndex.GLOBAL_INFO) Then
            Dim TCOMState, TCOMErr, TCOMPerf, TCOMTransfer, numOfDevice As Integer
            Dim TInQueue, numOfClient, TOutQueue, TSentQueue, TCOMPort As Integer
            Dim com As String
            numOfDevice = Map.getData(C_NBMap.E_MainIndex.GLOBAL_INFO, C_NBMap.E_GlobalInfo.ND_COUNT)
            TCOMPerf = Map.getData(C_NBMap.E_MainIndex.GLOBAL_INFO, C_NBMap.E_GlobalInfo.ND_PERFORMANCE_HISTOGRAM)
            TCOMTransfer = Map.getData(C_NBMap.E_MainIndex.GLOBAL_INFO, C_NBMap.E_GlobalInfo.ND_TRANSFER_HISTOGRAM)
            TCOMErr = Map.getData(C_NBMap.E_MainIndex.GLOBAL_INFO, C_NBMap.E_GlobalInfo.ND_TRANSFEROR_ERROR)
            TCOMState = Map.getData(C_NBMap.E_MainIndex.GLOBAL_INFO, C_NBMap.E_GlobalInfo.ND_COM_STATE)
            TInQueue = Map.getData(C_NBMap.E_MainIndex.GLOBAL_INFO, C_NBMap.E_GlobalInfo.ND_IN_QUEUE)
            TSentQueue = Map.getData(C_NBMap.E_MainIndex.GLOBAL_INFO, C_NBMap.E_GlobalInfo.ND_SENT_QUEUE)
            TOutQueue = Map.getData(C_NBMap.E_MainIndex.GLOBAL_INFO, C_NBMap.E_GlobalInfo.ND_OUT_QUEUE)
            numOfClient = Map.getData(C_NBMap.E_MainIndex.GLOBAL_INFO, C_NBMap.E_GlobalInfo.ND_CLIENTS_NMBR)
            TCOMPort = Map.getData(C_NBMap.E_MainIndex.GLOBAL_INFO, C_NBMap.E_GlobalInfo.ND_COM_PORT)
            ' The port number is zero-based, so 0 gives "COM1" and 3 gives "COM4". The two checks
            ' below run after this line and replace the text. For example, -1 would first give
            ' "COM0" and then become "???", and 4 becomes "Offline".
            com = "COM" & (TCOMPort + 1).ToString("0")
            'special states
            If (TCOMPort < 0) Then
                com = "???"
            End If
            If (TCOMPort > 3) Then
                com = "Offline"
            End If
            L_Schnittstelle.Text = com
            L_COMPerf.Text = TCOMPerf.ToString("0")
            L_COMTransfer.Text = TCOMTransfer.ToString("0")
            L_InQueue.Text = TInQueue.ToString("0")
            L_NumOfClient.Text = numOfClient.ToString("0")
            L_NumOfDevice.Text = numOfDevice.ToString("0")
            L_OutQueue.Text = TOutQueue.ToString("0")
            L_SentQueue.Text = TSentQueue.ToString("0")
            L_TCOMErr.Text = TCOMErr.ToString("0")
            ' The com variable is reused here for the state text. 0 and the codes -1 to -5 each
            ' have their own text. Any other value, such as 1 or -6, shows "???".
            Select Case TCOMState
                Case 0
                    com = "OK"
                Case -1
                    com = "Pending"
                Case -2
                    com = "Not Tried"
                Case -3
                    com = "COM Used"
                Case -4
                    com = "COM not exist"
                Case -5
                    com = "Non ND3x"
                Case Else
                    com = "???"
            End Select
            L_COMState.Text = com
        Else ' reset all
            L_COMPerf.Text = "--"
            L_COMState.Text = "--"
            L_COMTransfer.Text = "--"
            L_InQueue.Text = "--"
            L_NumOfClient.Text = "--"
            L_NumOfDevice.Text = "--"
            L_OutQueue.Text = "--"
            L_SentQueue.Text = "--"
            L_TCOMErr.Text = "--"
            L_Schnittstelle.Text = "--"

        End If
    End Function

    ''' <summary>
    ''' Puts the text export on the clipboard. Passing True for autoConvert lets other text formats
    ''' be derived from it. Always returns True.
    ''' </summary>
    Public Overrides Function Copy() As Boolean
        Dim oData As New DataObject
        Dim sData As String = ExportDataToString()
        oData.SetData(DataFormats.Text, True, sData)
        Clipboard.SetDataObject(oData)
        Return True
    End Function
    ''' <summary>
    ''' Builds a report with one line per item, each ending in a line feed: a header line, a
    ''' timestamp line, the page name, a blank line and a title. After that comes one line per
    ''' caption label, with a tab between the caption and its value label, in the same order as the
    ''' display labels.
    ''' </summary>
    Private Function ExportDataToString() As String
        Dim LF As String
        Dim s As String = String.Empty
        Dim tab As String = ControlChars.Tab
        LF = ControlChars.Lf
        s = "Evteza GmbH (c)" & LF
        s &= "Recorded on:  " & Today.ToLongDateString & "  " & TimeString & LF

        s &= "Page Name :    " & PageNameForRec & LF
        s &= LF
        s &= "NBServer Info :" & LF
        s &= LB_L1.Text & tab & L_Schnittstelle.Text & LF
        s &= LB_L2.Text & tab & L_NumOfClient.Text & LF
        s &= LB_L3.Text & tab & L_COMState.Text & LF
        s &= LB_L4.Text & tab & L_NumOfDevice.Text & LF
        s &= LB_L5.Text & tab & L_COMPerf.Text & LF
        s &= LB_L6.Text & tab & L_COMTransfer.Text & LF
        s &= LB_L7.Text & tab & L_TCOMErr.Text & LF
        s &= LB_L8.Text & tab & L_InQueue.Text & LF
        s &= LB_L9.Text & tab & L_SentQueue.Text & LF
        s &= LB_L10.Text & tab & L_OutQueue.Text & LF
        Return s
    End Function

End Class
