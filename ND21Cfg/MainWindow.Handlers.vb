' Builds the drive configuration window: it creates the shared dictionary and message map, the
' dialogs and the parameter pages, and lays the pages out behind a navigation tree built from
' slash-separated page titles and filtered by the current user level. ParamInit must run first,
' because it registers the GLOBAL and GLOBAL_INFO objects that MainTimer_Tick later reads by
' index, and only then starts the cycle timer. Each tree node's Tag holds a page index, with 0
' used for folder nodes, and AfterSelect uses it to swap the visible page. Every tick mirrors
' drive status into the status bar and controls, updates the active page and sends the GLOBAL,
' GLOBAL_INFO and LOCAL channels. Buttons and checkboxes write into the same GLOBAL indices (2
' status, 3 error, 4 reset) with setData, and menu handlers open dialogs, switch the user level or
' store a language choice.
Imports System.Threading
Imports Microsoft.Win32

Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Objects are created in dependency order: dic and map come before every dialog and page that
    ''' takes them, and dia_MainTimer comes before the file transfer dialog and the scope page,
    ''' which both receive its CycleTimer. All pages must exist before GenerateTreeStructure adds
    ''' them to the form.
    ''' </summary>
    Private Sub ParamInit()
        Dim i As Integer

        ' Dictionary lesen
        dic = New C_Dictionary

        ' NBMessage map erzeugen
        map = New C_NBMap(0) ' alloc with n Index, with 2 Main Index 0 .. 1

        ' Device dialog
        Me.ParamScope = New C_ParamPage

        ' All dialogs and pages receive the same map instance, so objects registered by any of
        ' them share one set of main indices with the tick below.
        Me.dia_device = New DialogDevice(map)
        Me.dia_MainTimer = New DialogZykluszeit(map)
        Me.dia_IpKonf = New DialogIpKonfig(map)
        Me.dia_Info = New DialogInfo
        Me.dia_FileTransfer = New DialogFileTransfer(Me.dic, Me.map, Me.dia_MainTimer.CycleTimer)

        ' Seiten Instanzen
        ReDim ParamPage(Me.iPageAmount)

        ' The array position is the page index stored in tree node Tags. Page 0 never gets its own
        ' node, but folder nodes carry Tag 0, so selecting a folder shows it.
        ' GenerateTreeStructure calls Hide on every slot up to iPageAmount, so each slot must be
        ' filled here.
        ParamPage(0) = New ParamLogo(Me.dic, Me.map)
        ParamPage(1) = New ParamInfo(Me.dic, Me.map)
        ParamPage(2) = New ParamDrehzahlMax(Me.dic, Me.map)
        ParamPage(3) = New ParamStromgrenzwerte(Me.dic, Me.map)
        ParamPage(4) = New ParamRampe(Me.dic, Me.map)
        ParamPage(5) = New ParamStromregler(Me.dic, Me.map)
        ParamPage(6) = New ParamDrehzahlregler(Me.dic, Me.map)
        ParamPage(7) = New ParamLageregler(Me.dic, Me.map)
        ' The scope page gets the cycle timer as well. Right after this list, ParamScope is
        ' pointed at this page, which replaces the C_ParamPage created above, so ParamDo calls in
        ' the tick and the menus reach this page.
        ParamPage(8) = New ParamScope(Me.dic, Me.map, Me.dia_MainTimer.CycleTimer)
        ParamPage(9) = New ParamRAMEditor(Me.dic, Me.map)
        ParamPage(10) = New ParamMonitor(Me.dic, Me.map)
        ParamPage(11) = New ParamEEProm(Me.dic, Me.map)
        ParamPage(12) = New ParamTestDrehzahl(Me.dic, Me.map)
        ParamPage(13) = New ParamServerInfo(Me.dic, Me.map)

        ' scope
        Me.ParamScope = ParamPage(8)

        ' Tab != Tree
        Me.ParamPageIndex = 0


        ' ParamPageIndex is set to 0 first because selecting a node inside GenerateTreeStructure
        ' fires AfterSelect, which deactivates ParamPage(ParamPageIndex) before it shows the new
        ' page.
        GenerateTreeStructure()

        ' The index numbers registered here are the ones MainTimer_Tick passes to getData and the
        ' click handlers pass to setData. Each entry pairs an address with an object size.
        Me.map.setMaxIndex(C_NBMap.E_MainIndex.GLOBAL, 12) ' init IDX

        Me.map.setObj(C_NBMap.E_MainIndex.GLOBAL, 1, &HFF60, C_NBMap.E_ObjSize.ND_WORD)
        Me.map.setObj(C_NBMap.E_MainIndex.GLOBAL, 2, &HFF00, C_NBMap.E_ObjSize.ND_BYTE)
        Me.map.setObj(C_NBMap.E_MainIndex.GLOBAL, 3, &HFD82, C_NBMap.E_ObjSize.ND_WORD)   ' Error
        ' Index 4 is the only entry with size ND_RESET, and BN_Reset_Click writes 1 to it.
        Me.map.setObj(C_NBMap.E_MainIndex.GLOBAL, 4, &HFFFF, C_NBMap.E_ObjSize.ND_RESET)
        Me.map.setObj(C_NBMap.E_MainIndex.GLOBAL, 5, &HFF26, C_NBMap.E_ObjSize.ND_BYTE)    ' KK31
        Me.map.setObj(C_NBMap.E_MainIndex.GLOBAL, 6, &HFF27, C_NBMap.E_ObjSize.ND_BYTE)    ' Typ
        ' Indices 7 and 8 form one position value: the tick multiplies index 7 by 65536 and Ors in
        ' index 8.
        Me.map.setObj(C_NBMap.E_MainIndex.GLOBAL, 7, &HFF16, C_NBMap.E_ObjSize.ND_WORD) ' Pos.Hi
        Me.map.setObj(C_NBMap.E_MainIndex.GLOBAL, 8, &HFF18, C_NBMap.E_ObjSize.ND_WORD)   ' Pos.Lo
        Me.map.setObj(C_NBMap.E_MainIndex.GLOBAL, 9, &HFF0C, C_NBMap.E_ObjSize.ND_WORD) ' Speed
        Me.map.setObj(C_NBMap.E_MainIndex.GLOBAL, 10, &HFF02, C_NBMap.E_ObjSize.ND_WORD)   ' Torque
        Me.map.setObj(C_NBMap.E_MainIndex.GLOBAL, 11, &HFF63, C_NBMap.E_ObjSize.ND_BYTE) ' For Enable-Flag
        Me.map.setObj(C_NBMap.E_MainIndex.GLOBAL, 12, &HFD8A, C_NBMap.E_ObjSize.ND_BYTE)   ' USB for USB connected flag

        ' In the tick, ND_COUNT of this block is the upper limit for the selectable network
        ' address.
        Me.map.setMaxIndex(C_NBMap.E_MainIndex.GLOBAL_INFO, 10) ' init IDX

        ' Indices 1 to 10 map to consecutive word addresses: i = 0 gives &HFE00, i = 9 gives &HFE12.
        ' The tick reads index 1 as the server address limit.
        For i = 0 To 9
            Me.map.setObj(C_NBMap.E_MainIndex.GLOBAL_INFO, i + 1, &HFE00 + (i * 2), C_NBMap.E_ObjSize.ND_WORD)
        Next i

        ' enable errorcount
        Me.map.errorLogging(True)

        ' Anmeldung des Ticks fürs send (Globalen und localen Kanal kontinuierlich aktualisieren)
        AddHandler Me.dia_MainTimer.CycleTimer.Tick, AddressOf Me.MainTimer_Tick
        ' The handler is attached before Start and after every object is registered, so no tick is
        ' lost and the first tick already finds all indices.
        Me.dia_MainTimer.CycleTimer.Start()

        ' Brings the level menu check marks in line with the level the dictionary reports at
        ' startup.
        DetermineUserLevel(1)
    End Sub

    ''' <summary>
    ''' Clears and rebuilds the whole tree on each call. Every page is hidden and placed at (217,
    ''' 40), but a node is added only for pages from index 1 up whose VisibleAbUserLevel does not
    ''' exceed the current level. The first top-level folder is then selected, which shows page 0.
    ''' </summary>
    Private Sub GenerateTreeStructure()
        Dim i As Integer
        Dim Tnode As TreeNode
        Dim Location As New System.Drawing.Point(217, 40)

        ' Tree Menue erzeugen
        TC_ParamTree.BeginUpdate()

        ' This method runs again after each user level change, so clearing keeps nodes from being
        ' duplicated.
        TC_ParamTree.Nodes.Clear()

        For i = 0 To ParamPage.Length - 1

            ParamPage(i).Hide()
            Me.Controls.Add(ParamPage(i))
            ParamPage(i).Location = Location

            If i > 0 Then
                If PageAllowedInCurrUserLevel(ParamPage(i).VisibleAbUserLevel) = True Then
                    ' The title is split on "/": a title such as "A/B" creates or reuses folder
                    ' "A" and puts leaf "B" inside it.
                    AddingNodes(ParamPage(i).getTitle, TC_ParamTree.Nodes, i, ParamPage(i).ImageIndex)

                End If

            End If

        Next i

        ' Selection happens after EndUpdate, so the AfterSelect it fires sees the finished tree.
        TC_ParamTree.EndUpdate()

        ' Top-level leaves always carry a Tag of 1 or more, so this picks the first top-level
        ' folder. If there is none, nothing is selected and the current page stays as it was.
        For Each Tnode In TC_ParamTree.Nodes

            If Tnode.Tag = 0 Then
                TC_ParamTree.SelectedNode = Tnode
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Recursive. Each call takes the first path segment off the local copy of sName through
    ''' GetPathName's ByRef argument. Example: "Regler/Strom" with iTag 5 finds or creates folder
    ''' "Regler" (Tag 0, image 0), then recurses with "Strom". That call empties sName, so it adds
    ''' leaf "Strom" with Tag 5.
    ''' </summary>
    Private Sub AddingNodes(ByVal sName As String, ByRef TNode As TreeNodeCollection, ByVal iTag As Integer, ByVal imgIndex1 As Integer)
        Dim node, SubNode As TreeNode
        Dim sPart As String

        sPart = GetPathName(sName)

        ' An empty remainder means sPart was the last segment, so a leaf is added with the page's
        ' index and image.
        If sName = String.Empty Then

            SubNode = TNode.Add(sPart)
            SubNode.Tag = iTag

            SubNode.ImageIndex = imgIndex1
            ' The selected image is the one right after the page's normal image in the image list.
            SubNode.SelectedImageIndex = imgIndex1 + 1
            Exit Sub
        End If

        ' prüfen ob Node ein Verzeichnis ist
        For Each node In TNode
            ' Matches on text alone, so the first node at this level with that text, whether
            ' folder or leaf, receives the rest of the path.
            If node.Text = sPart Then
                ' Verzeichnis ist vorhanden
                Me.AddingNodes(sName, node.Nodes, iTag, imgIndex1)
                Exit Sub
            End If
        Next

        ' Verzeichnis ist noch nicht vorhanden
        SubNode = TNode.Add(sPart)
        ' node als SubFolder setzen
        SubNode.Tag = 0
        ' Folder images start at 0 (collapsed). TreeFolderStateCheck switches them between 0 and
        ' 1.
        SubNode.ImageIndex = 0
        SubNode.SelectedImageIndex = 0

        Me.AddingNodes(sName, SubNode.Nodes, iTag, imgIndex1)

        Exit Sub
    End Sub

    ''' <summary>
    ''' Returns the text before the first "/" and removes that text and the slash from sPath.
    ''' Example: "a/b/c" returns "a" and leaves "b/c". Without a slash, the whole string is returned
    ''' and sPath becomes empty, and an empty input returns empty.
    ''' </summary>
    Private Function GetPathName(ByRef sPath As String) As String
        Dim index As Integer
        Dim Path As String

        index = sPath.IndexOf("/")

        If index <> -1 Then
            Path = sPath.Substring(0, index)
            sPath = sPath.Remove(0, index + 1)
            Return Path
        End If

        Path = sPath

        sPath = String.Empty

        Return Path

    End Function

    ''' <summary>
    ''' A page whose level equals the current level is allowed.
    ''' </summary>
    Private Function PageAllowedInCurrUserLevel(ByVal PageLevel As Integer) As Boolean

        If PageLevel > dic.GetCurrentUserLevel Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Levels 1 and 2 check MenuLevel1 and level 0 checks MenuLevel0. Any other level leaves both
    ''' check marks unchanged.
    ''' </summary>
    Private Sub DetermineUserLevel(ByVal SubLevel As Integer)

        Select Case dic.GetCurrentUserLevel
            Case 1, 2
                Me.MenuLevel1.Checked = True
                Me.MenuLevel0.Checked = False
            Case 0
                Me.MenuLevel1.Checked = False
                Me.MenuLevel0.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Hides and deactivates the page from the previous selection, then activates, refreshes and
    ''' shows the page named by the new node's Tag. Folder nodes therefore show page 0.
    ''' </summary>
    Private Sub TC_ParamTree_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TC_ParamTree.AfterSelect

        Me.ParamPage(Me.ParamPageIndex).ParamDeactive()

        Me.ParamPage(Me.ParamPageIndex).Hide()

        ' Lets the next tick report the connection as OK even if the LOCAL quality check fails
        ' while the new page sets up. The tick clears the flag again.
        PageChange = True

        ' Highlights the chosen node. BeforeSelect restores the default color on the node being
        ' left.
        Me.TC_ParamTree.SelectedNode.ForeColor = System.Drawing.Color.RoyalBlue

        Me.ParamPageIndex = Me.TC_ParamTree.SelectedNode.Tag

        Me.ParamPage(Me.ParamPageIndex).ParamActive()
        Me.ParamPage(Me.ParamPageIndex).ParamUpdate()

        Me.ParamPage(Me.ParamPageIndex).Show()

        Me.ParamPage(Me.ParamPageIndex).BringToFront()

    End Sub

    Private Sub TC_ParamTree_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TC_ParamTree.BeforeSelect

        Try
            ' Before the first selection there is no selected node, so this throws. The exception
            ' is swallowed so that selection can go on.
            Me.TC_ParamTree.SelectedNode.ForeColor = System.Drawing.SystemColors.ControlText
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rescans the whole tree from the root, not only the expanded node.
    ''' </summary>
    Private Sub TC_ParamTree_AfterExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TC_ParamTree.AfterExpand

        Me.TreeFolderStateCheck(Me.TC_ParamTree.Nodes)

    End Sub

    Private Sub TC_ParamTree_AfterCollapse(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TC_ParamTree.AfterCollapse

        Me.TreeFolderStateCheck(Me.TC_ParamTree.Nodes)

    End Sub

    ''' <summary>
    ''' Only folder nodes (Tag 0) change image: 1 when expanded and 0 when collapsed. Recursion goes
    ''' only into folders, which hold the nested nodes.
    ''' </summary>
    Private Sub TreeFolderStateCheck(ByRef TNode As TreeNodeCollection)
        Dim node As TreeNode

        For Each node In TNode
            If node.Tag = 0 Then ' für subfolders
                If node.IsExpanded = True Then
                    node.ImageIndex = 1
                    node.SelectedImageIndex = 1
                Else
                    node.ImageIndex = 0
                    node.SelectedImageIndex = 0
                End If

                Me.TreeFolderStateCheck(node.Nodes)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs on every cycle timer tick in this order: scope state, network and address display,
    ''' GLOBAL values into the controls, connection indicator, refresh of the active page with an
    ''' emergency stop if it fails, sends on all three channels, then the PageChange reset and the
    ''' tree lock.
    ''' </summary>
    Private Sub MainTimer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        Dim ActPos, ActSpeed, ActTorque As Integer
        Dim NDStatus, NDMode As Integer
        Dim ActPos10_31 As Integer
        Dim ActPosFull As Long
        Dim UBat, Parity, In_Out As Integer
        Dim iNetAddr, iError, iErrorW As Integer
        Dim StatusBits As Integer
        Dim ParamDoRet As Integer
        Dim bServerConnOk As Boolean
        Dim bConnGlobOk As Boolean
        Dim ServerValueAddr As Integer

        ' Scope anschalten
        ParamDoRet = Me.ParamScope.ParamDo(3, 0) ' scopeDo 3 (ReadCurrentState)

        ' change scope checkbox from backend in frontend
        Select Case ParamDoRet
            ' ParamDo(3, 0) reports the scope state: 1 checks the box and 2 clears it. Any other
            ' result, including no answer, leaves the box unchanged.
            Case 1
                Me.CB_Scope.Checked = True

            Case 2
                Me.CB_Scope.Checked = False

            Case Else ' if timeout and no answer 
        End Select
        '--------- Statusleiste

        ' get net- and addrName
        If Me.map.isValid(C_NBMap.E_MainIndex.GLOBAL_INFO) Then
            ' A value of -1 marks that no valid GLOBAL_INFO data exists, and in that case the
            ' address clamp below is skipped.
            ServerValueAddr = Me.map.getData(C_NBMap.E_MainIndex.GLOBAL_INFO, C_NBMap.E_GlobalInfo.ND_COUNT)
        Else
            ServerValueAddr = -1
        End If

        Me.SBP_NET.Text = Me.dia_device.getNetName

        ' achtung wenn nicht verbunden, keine addrName update
        If ServerValueAddr <> -1 Then
            ' Keeps the selected address below the reported count. Example: a count of 4 with
            ' address 6 selected sets the address to 3, and a count of 0 sets it to 0.
            If CInt(Me.dia_device.getAddrName) > (ServerValueAddr - 1) Then

                If ServerValueAddr > 0 Then
                    Me.dia_device.N_NetAddr.Value = ServerValueAddr - 1
                Else
                    Me.dia_device.N_NetAddr.Value = 0
                End If

            End If
        End If
        Me.SBP_Adresse.Text = Me.dia_device.getAddrName

        '-------------------------------------------------------------------

        If (Me.map.isValid(C_NBMap.E_MainIndex.GLOBAL) = True) Then

            UBat = Me.map.getData(C_NBMap.E_MainIndex.GLOBAL, 1)
            iError = Me.map.getData(C_NBMap.E_MainIndex.GLOBAL, 3)

            iErrorW = iError

            ' Stored in a field because CB_Start_Click and CB_Freigabe_Click build their status
            ' writes from the last value read.
            Me.iStatus = Me.map.getData(C_NBMap.E_MainIndex.GLOBAL, 2)

            In_Out = Me.map.getData(C_NBMap.E_MainIndex.GLOBAL, 5)

            NDMode = Me.map.getData(C_NBMap.E_MainIndex.GLOBAL, 6)

            ActPos = Me.map.getData(C_NBMap.E_MainIndex.GLOBAL, 7)

            ActPos10_31 = Me.map.getData(C_NBMap.E_MainIndex.GLOBAL, 8)

            ActSpeed = Me.map.getData(C_NBMap.E_MainIndex.GLOBAL, 9)

            ActTorque = Me.map.getData(C_NBMap.E_MainIndex.GLOBAL, 10)

            NDStatus = Me.map.getData(C_NBMap.E_MainIndex.GLOBAL, 11)

            iNetAddr = Me.map.getData(C_NBMap.E_MainIndex.GLOBAL, 12)

            ' Example: a high word of 2 and a low word of &H1234 give 131072 Or 4660 = 135732.
            ActPosFull = CType(ActPos * 65536.0, Long) Or ActPos10_31

            '----------------------------------------------------

            Me.SBP_TempNd31.Text = TempNd31(In_Out)

            ' All four controls are enabled when iNetAddr is 0 or has bit 4 or bit 5 set (mask
            ' 48). Example: 16 And 48 = 16 enables them, while 4 And 48 = 0 leaves only
            ' BN_DeleteError enabled.
            If iNetAddr = 0 Or ((iNetAddr And 48) = 0) = False Then
                Me.BN_DeleteError.Enabled = True
                Me.BN_Reset.Enabled = True
                Me.CB_Freigabe.Enabled = True
                Me.CB_Start.Enabled = True

            Else
                Me.BN_DeleteError.Enabled = True
                Me.BN_Reset.Enabled = False
                Me.CB_Freigabe.Enabled = False
                Me.CB_Start.Enabled = False
            End If

            ' Change state from enable/release
            If (Me.iStatus And 1) <> 0 Then
                ' A set status bit 0 means the enable box is unchecked. CB_Freigabe_Click relies
                ' on the same inverted meaning.
                Me.CB_Freigabe.Checked = False
            Else
                Me.CB_Freigabe.Checked = True
            End If

            ' Change state from stop/start
            If (Me.iStatus And 128) <> 0 Then
                ' A set bit 7 means Start is unchecked, which matches CB_Start_Click.
                Me.CB_Start.Checked = False
            Else
                Me.CB_Start.Checked = True
            End If

            Me.SBP_Type.Text = "ND21"

            ' Both 0 and 44800, the value BN_DeleteError_Click writes, show "---". Otherwise the
            ' low 12 bits are shown in hex, so &H1A05 is shown as "A05".
            If (iError = 0) Or (iError = 44800) Then
                Me.SBP_Error.Text = "---"
            Else

                Me.SBP_Error.Text = (iError And &HFFF).ToString("X")
            End If

            If (iErrorW = 0) Or (iErrorW = 44800) Then
                Me.SBP_Warning.Text = "---"
            Else
                Me.SBP_Warning.Text = (iErrorW And &HFFF).ToString("X")
            End If


            ' Bit 7 of NDStatus selects the parity value passed to SpdDisplay: 0 when the bit is
            ' set, 1 when it is clear.
            If (NDStatus And &H80) <> 0 Then
                Parity = 0
            Else
                Parity = 1
            End If

            ' The high word is shown as a signed 16-bit count, followed by the low word as
            ' formatted by PosDisplay.
            Me.LB_ActPos.Text = Me.dic.Unsign2Sign(16, ActPos).ToString("0") & " U " & Me.dic.PosDisplay(ActPos10_31, 0) & " °"
            Me.LB_ActSpeed.Text = (Me.dic.SpdDisplay(ActSpeed, 0, Parity, True).ToString("0.000"))
            Me.LB_DesTorque.Text = "0x " & Me.dic.Int2Hex(16, ActTorque)

            StatusBits = Me.iStatus

            '---------------------------------------------------------------------------------
            ' Bits 0..1
            '---------------------------------------------------------------------------------

            If (StatusBits And 1) <> 0 Then
                ' Each status bit has its own indicator, SBP_NDSt0 to SBP_NDSt7: red when the bit
                ' is set, gray when it is clear. Bits 2, 3 and 4 are always shown gray.
                Me.SBP_NDSt0.ForeColor = System.Drawing.Color.Red
            Else
                Me.SBP_NDSt0.ForeColor = System.Drawing.Color.FromKnownColor(KnownColor.GrayText)
            End If

            If (StatusBits And 2) <> 0 Then
                Me.SBP_NDSt1.ForeColor = System.Drawing.Color.Red
            Else
                Me.SBP_NDSt1.ForeColor = System.Drawing.Color.FromKnownColor(KnownColor.GrayText)
            End If

            ' CycleTime Overpass Status (not implements befor server 6.0)
            Me.SBP_NDSt2.ForeColor = System.Drawing.Color.FromKnownColor(KnownColor.GrayText)

            ' Diagnosealarm, wird hier nicht benutzt da drüber in der Error Taskbar abgebildet
            Me.SBP_NDSt3.ForeColor = System.Drawing.Color.FromKnownColor(KnownColor.GrayText)

            ' Abschaltgrund wird nicht dargestellt
            Me.SBP_NDSt4.ForeColor = System.Drawing.Color.FromKnownColor(KnownColor.GrayText)

            If (StatusBits And 32) <> 0 Then
                Me.SBP_NDSt5.ForeColor = System.Drawing.Color.Red
            Else
                Me.SBP_NDSt5.ForeColor = System.Drawing.Color.FromKnownColor(KnownColor.GrayText)
            End If

            ' A set bit 6 enables Start and Freigabe again, even when the iNetAddr check above
            ' disabled them, and grays the reset indicator.
            If (StatusBits And 64) <> 0 Then
                Me.SBP_NDSt6.ForeColor = System.Drawing.Color.Red
                Me.SBP_Reset.ForeColor = System.Drawing.Color.FromKnownColor(KnownColor.GrayText)

                Me.CB_Start.Enabled = True
                Me.CB_Freigabe.Enabled = True
            Else
                Me.SBP_NDSt6.ForeColor = System.Drawing.Color.FromKnownColor(KnownColor.GrayText)
            End If

            If (StatusBits And 128) <> 0 Then
                Me.SBP_NDSt7.ForeColor = System.Drawing.Color.Red
            Else
                Me.SBP_NDSt7.ForeColor = System.Drawing.Color.FromKnownColor(KnownColor.GrayText)
            End If

        Else
            ' When GLOBAL data is not valid, the texts fall back to dashes and the buttons keep
            ' the states from the last valid tick.
            Me.SBP_Type.Text = "---"
            iErrorW = Me.map.getErrorCount(C_NBMap.E_MainIndex.GLOBAL_INFO)
            Me.SBP_Error.Text = "---"
            Me.SBP_Warning.Text = "---"

        End If

        '--------- Statusleiste

        ' Connection check
        If Me.ParamPageIndex > 0 Then
            ' LOCAL connection quality is checked only when a page other than page 0 is shown.
            bServerConnOk = Me.map.ConnectionQuality(C_NBMap.E_MainIndex.LOCAL)
        Else
            bServerConnOk = True
        End If

        ' OK needs good GLOBAL quality together with either good LOCAL quality or a page change in
        ' this tick. Otherwise a GLOBAL error count above 0 shows an error and a count of 0 shows
        ' pending.
        If Me.map.ConnectionQuality(C_NBMap.E_MainIndex.GLOBAL) And (bServerConnOk Or Me.PageChange) Then
            Me.SBP_Verbindung.SetConnState(ConnectionState.E_ConnState.ConnOk)
        Else
            If Me.map.getErrorCount(C_NBMap.E_MainIndex.GLOBAL) > 0 Then
                Me.SBP_Verbindung.SetConnState(ConnectionState.E_ConnState.ConnError)
            Else
                Me.SBP_Verbindung.SetConnState(ConnectionState.E_ConnState.ConnPending)
            End If
        End If

        ' ParamUpdate of the ActivePage (only necessary in case of local connection)
        If Me.ParamPage(Me.ParamPageIndex).isActive() Then

            ' When the active page's update returns False, the emergency stop runs through
            ' BN_NotAus. It writes 129 to the status and sends GLOBAL at once, and Start and
            ' Freigabe stay disabled until a later tick sees status bit 6.
            bConnGlobOk = Me.ParamPage(Me.ParamPageIndex).ParamUpdate()
            ' wenn timeout aufgetreten: NOTAUS
            If Not bConnGlobOk Then
                '-------- signals in red
                Me.SBP_Reset.ForeColor = System.Drawing.Color.Red
                '-------- if Timeout NotAUS !!!
                BN_NotAus.PerformClick()
                '-------- Start & Enable cant switch off 
                Me.CB_Start.Enabled = False
                Me.CB_Freigabe.Enabled = False
            End If
        End If

        ' CB send
        Me.map.send(C_NBMap.E_MainIndex.GLOBAL, -1, -1)
        ' All three channels are sent on every tick, whatever page is shown.
        Me.map.send(C_NBMap.E_MainIndex.GLOBAL_INFO, -1, -1)
        Me.map.send(C_NBMap.E_MainIndex.LOCAL, -1, -1)

        ' Cleared here so the connection grace from a page change lasts for exactly one tick.
        Me.PageChange = False

        ' The tree is locked while LOCAL_DATA has registered entries. Focus comes back only on the
        ' change from locked to unlocked, not on every tick.
        If Me.map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL_DATA) > -1 Then
            Me.TC_ParamTree.Enabled = False
        Else
            If Me.TC_ParamTree.Enabled = False Then
                Me.TC_ParamTree.Enabled = True
                Me.TC_ParamTree.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Converts the raw value to degrees Celsius with one fixed equation. Example: 128 gives Rt1 =
    ''' 0.27, then Ktn ≈ -0.0003637 + 0.0033557 = 0.0029920, and 1/Ktn - 273 ≈ 61.2, so "61.2 °C".
    ''' An input of 0 returns "???" instead.
    ''' </summary>
    Private Function TempNd31(ByVal iTempKK As Integer) As String
        Dim Rt1 As Double
        Dim Ktn As Double


        If iTempKK = 0 Then ' Fehleranfäliger machen (0 temp kommt selten)
            Return "???"

        Else

            Rt1 = (0.27 * iTempKK) / (256 - iTempKK)

            Ktn = (Math.Log(Rt1) / 3600) + (1 / 298)

            Return (1 / Ktn - 273.0).ToString("0.0") & " °C"

        End If

    End Function


    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The emergency stop runs first, then the first tree node is selected, and the scope is set
    ''' with ParamDo(2, 0), the same call CB_Scope_Click makes when the box is cleared. The dialog
    ''' then opens in the mode chosen by True. MenuItem5_Click passes False.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' check for BaseEnable and DeviceEnable
        Me.BN_NotAus.PerformClick()

        ' TreeView auf Parameter umschalten
        Me.TC_ParamTree.SelectedNode = Me.TC_ParamTree.Nodes(0)

        ' scope anschalten
        Me.ParamScope.ParamDo(2, 0)

        ' select load/save
        Me.dia_FileTransfer.SelectLoadSave(True)

        Me.dia_FileTransfer.MyShowDialog()
    End Sub

    ''' <summary>
    ''' Same sequence as MenuItem4_Click, except that the file dialog gets False.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        ' check for BaseEnable and DeviceEnable
        Me.BN_NotAus.PerformClick()

        ' TreeView auf Parameter umschalten
        Me.TC_ParamTree.SelectedNode = Me.TC_ParamTree.Nodes(0)

        ' scope anschalten
        Me.ParamScope.ParamDo(2, 0)

        ' select load/save
        Me.dia_FileTransfer.SelectLoadSave(False)

        Me.dia_FileTransfer.MyShowDialog()
    End Sub

    ''' <summary>
    ''' The device dialog opens without blocking, while the cycle time, IP and info dialogs open
    ''' modally.
    ''' </summary>
    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click

        ' Device dialog
        Me.dia_device.Show()

    End Sub

    Private Sub MenuItem98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem98.Click

        Me.dia_MainTimer.ShowDialog()

    End Sub

    Private Sub MenuItem99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem99.Click

        Me.dia_IpKonf.ShowDialog()

    End Sub

    ''' <summary>
    ''' Runs the same path as the Reset button, including graying the reset indicator.
    ''' </summary>
    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Me.BN_Reset.PerformClick()
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem38.Click
        Me.dia_Info.MyShowDialog()
    End Sub

    ''' <summary>
    ''' Copies from whichever page is currently shown.
    ''' </summary>
    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        Me.ParamPage(Me.ParamPageIndex).Copy()
    End Sub

    Private Sub MenuLevel0sub1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        dic.ChangeCurrentPassWord(False)
        DetermineUserLevel(1)
        GenerateTreeStructure()
    End Sub

    Private Sub MenuLevel0sub2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        dic.ChangeCurrentPassWord(False)
        DetermineUserLevel(2)
        GenerateTreeStructure()
    End Sub

    ''' <summary>
    ''' Changes the password state with False, updates the check marks, then rebuilds the tree so
    ''' only pages allowed at the new level remain. The rebuild selects a folder again, which shows
    ''' page 0.
    ''' </summary>
    Private Sub MenuLevel0sub3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLevel0.Click
        dic.ChangeCurrentPassWord(False)
        DetermineUserLevel(3)
        GenerateTreeStructure()
    End Sub

    Private Sub MenuLevel0sub4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        dic.ChangeCurrentPassWord(False)
        DetermineUserLevel(4)
        GenerateTreeStructure()
    End Sub

    ''' <summary>
    ''' Same refresh as the level 0 handler, but with True passed to the dictionary.
    ''' </summary>
    Private Sub MenuLevel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLevel1.Click
        dic.ChangeCurrentPassWord(True)
        DetermineUserLevel(0)
        GenerateTreeStructure()
    End Sub

    ''' <summary>
    ''' Works only when English is not already checked: it swaps the check marks and stores "en-US"
    ''' as the value "Sprache" under the current user's key. If the registry write fails, the error
    ''' is swallowed and the question is still shown. Answering Yes closes the window.
    ''' </summary>
    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim regKey As Microsoft.Win32.RegistryKey
        Dim rm As System.Resources.ResourceManager
        Dim regExp As Exception

        If (Me.MenuItem12.Checked = False) Then

            ' if be clicked MenuItem13 clear Check from MenuItem13
            Me.MenuItem12.Checked = True
            Me.MenuItem13.Checked = False

            ' write language setting en to the registry
            Try
                regKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
                regKey.SetValue("Sprache", "en-US")
            Catch regExp
            End Try
            If Not regKey Is Nothing Then regKey.Close()

            ' restart Program with screen "Language changed, restart program ?
            rm = New System.Resources.ResourceManager("ND21Cfg.MessageMBX", GetType(MainWindow).Assembly)
            If (System.Windows.Forms.MessageBox.Show(rm.GetString("LanguageChangeMsg"), String.Empty, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes) Then
                Me.Close()
            End If

        End If

    End Sub

    ''' <summary>
    ''' German counterpart of MenuItem12_Click, which stores "de-DE" instead.
    ''' </summary>
    Private Sub MenuItem13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim regKey As Microsoft.Win32.RegistryKey
        Dim rm As System.Resources.ResourceManager
        Dim regExp As Exception


        If Me.MenuItem13.Checked = False Then

            ' if be clicked MenuItem12 clear Check from MenuItem12 
            Me.MenuItem13.Checked = True
            Me.MenuItem12.Checked = False

            ' write language setting de to the registry
            Try
                regKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
                regKey.SetValue("Sprache", "de-DE")
            Catch regExp
            End Try
            If Not regKey Is Nothing Then regKey.Close()

            ' restart Program with screen "Language changed, restart program ?
            rm = New System.Resources.ResourceManager("ND21Cfg.MessageMBX", GetType(MainWindow).Assembly)
            If (System.Windows.Forms.MessageBox.Show(rm.GetString("LanguageChangeMsg"), String.Empty, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes) Then
                Me.Close()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Writing 1 to index 4 (the ND_RESET object) issues the reset, and the reset indicator turns
    ''' gray.
    ''' </summary>
    Private Sub BN_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_Reset.Click
        Me.SBP_Reset.ForeColor = System.Drawing.Color.FromKnownColor(KnownColor.GrayText)

        Me.map.setData(C_NBMap.E_MainIndex.GLOBAL, 4, 1)

    End Sub

    ''' <summary>
    ''' Click runs after Checked has already toggled, so the new state decides the write. The value
    ''' is based on the status from the last tick. Example: iStatus &amp;H81 with Start now checked
    ''' writes &amp;H01, because And 127 clears bit 7 and every bit above it.
    ''' </summary>
    Private Sub CB_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Start.Click
        If Me.CB_Start.Checked = True Then
            ' delete bit 7
            Me.map.setData(C_NBMap.E_MainIndex.GLOBAL, 2, Me.iStatus And 127)
        Else
            ' set bit 7
            Me.map.setData(C_NBMap.E_MainIndex.GLOBAL, 2, Me.iStatus Or 128)
        End If

    End Sub

    ''' <summary>
    ''' And 254 clears bit 0 and also every bit above 7. Example: &amp;H81 with the box now checked
    ''' writes &amp;H80.
    ''' </summary>
    Private Sub CB_Freigabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Freigabe.Click
        If Me.CB_Freigabe.Checked = True Then
            ' delete bit 0
            Me.map.setData(C_NBMap.E_MainIndex.GLOBAL, 2, Me.iStatus And 254)
        Else
            ' set bit 0
            Me.map.setData(C_NBMap.E_MainIndex.GLOBAL, 2, Me.iStatus Or 1)
        End If

    End Sub


    Private Sub BN_DeleteError_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_DeleteError.Click

        ' After this write, the tick shows "---" for the error as long as the read value stays
        ' 44800.
        Me.map.setData(C_NBMap.E_MainIndex.GLOBAL, 3, 44800)
    End Sub

    Private Sub CB_Scope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Scope.Click
        If Me.CB_Scope.Checked = True Then
            ' 1 starts and 2 stops the scope. The tick's ParamDo(3, 0) reports the state back into
            ' the checkbox.
            Me.ParamScope.ParamDo(1, 0)
        Else
            Me.ParamScope.ParamDo(2, 0)
        End If

    End Sub

    ''' <summary>
    ''' 129 replaces the whole status with bits 0 and 7 set, which the tick shows as both boxes
    ''' unchecked. The send below pushes the value out at once instead of waiting for the next tick.
    ''' </summary>
    Private Sub BN_NotAus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BN_NotAus.Click
        ' set bit 0 and bit 7
        Me.map.setData(C_NBMap.E_MainIndex.GLOBAL, 2, 129)

        Me.map.send(C_NBMap.E_MainIndex.GLOBAL, -1, -1)

    End Sub

    ''' <summary>
    ''' "de-DE" checks the German item, and any other name, including an empty one, checks English.
    ''' </summary>
    Private Sub CultureCheck(ByVal sCultureName As String)

        Select Case sCultureName

            Case "de-DE"
                Me.MenuItem13.Checked = True
                Me.MenuItem12.Checked = False


            Case Else
                Me.MenuItem12.Checked = True
                Me.MenuItem13.Checked = False

        End Select

    End Sub

End Class
