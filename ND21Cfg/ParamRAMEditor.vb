''' <summary>
''' Shows and edits one memory location through slot 1 of the map's LOCAL index: the address and
''' access size come from the current user's registry, get bound to that slot when the page
''' activates, and are re-read on each ParamUpdate to fill the address, value and register-name
''' fields. The handlers record which text box is being edited in m_bTbModify, indexed by the box's
''' Tag, so that refreshes do not overwrite typing. Enter in a box commits a new address or value to
''' the map, and Escape discards the edit. An odd address always forces byte access.
''' </summary>
Public Class ParamRAMEditor

#Region " Windows Form Designer generated code "

    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        ParamInit()

        VisibleAbUserLevel = 1
    End Sub

#End Region

#Region " Declaration "
    '=========================================================================================
    '  Declaration
    '=========================================================================================
    Private m_iAddr As Int32
    ''' <summary>
    ''' Access size for m_iAddr; it is reset to ND_BYTE wherever the address can become odd (load,
    ''' activation, size change, address entry).
    ''' </summary>
    Private m_iSize As C_NBMap.E_ObjSize
    ''' <summary>
    ''' Indexed by a text box's Tag (1 = address, 2 = value); True means the user is editing that
    ''' box and ParamUpdate must leave its text alone.
    ''' </summary>
    Private m_bTbModify(2) As Boolean
    Private m_iValue As Int32
#End Region

#Region " Interface & Implementation "
    '=========================================================================================
    '  Interface & Implementation
    '=========================================================================================
#Region " Public "
    Public Overrides Sub ParamActive()
        ' Example: address &HFF0D Mod 2 = 1, so only byte access is used.
        If (m_iAddr Mod 2) <> 0 Then
            m_iSize = C_NBMap.E_ObjSize.ND_BYTE
        End If

        ' Slot 1 is the only LOCAL object this page registers, bound to the current address and
        ' size.
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 1)

        Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, m_iAddr, m_iSize)

        Dim i As Int32
        ' Clearing the flags lets the first refresh after activation overwrite any stale text.
        For i = 0 To 2
            m_bTbModify(i) = False
        Next

        MyBase.ParamActive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        ' The size spinner is locked for odd addresses because the size is forced to byte there.
        If (m_iAddr Mod 2) <> 0 Then
            DUD_Size.Enabled = False
        Else
            DUD_Size.Enabled = True
        End If

        Dim iBit As Int32

        ' When the map has no valid data, every field shows "--", except a text box the user is
        ' still editing.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then
            m_iValue = Map.getData(C_NBMap.E_MainIndex.LOCAL, 1)
            Dim regDef As C_Dictionary.RegisterDefinition = Dic.RegisterByAddress(m_iAddr, C_Dictionary.E_AccessLevel.REG_PRIVATE, C_Dictionary.E_AccessType.ALL)

            If m_bTbModify(1) = False Then
                TB_Address.Text = Dic.Int2Hex(16, m_iAddr)
            End If

            ' iBit, the width of the current size, sets the hex display width and is compared with
            ' the register's size.
            Select Case m_iSize
                Case C_NBMap.E_ObjSize.ND_BYTE
                    DUD_Size.SelectedIndex = 0
                    iBit = 8
                Case C_NBMap.E_ObjSize.ND_WORD
                    DUD_Size.SelectedIndex = 1
                    iBit = 16
                Case C_NBMap.E_ObjSize.ND_LONG
                    DUD_Size.SelectedIndex = 2
                    iBit = 32
            End Select

            ' A name is shown only for a real dictionary entry ("---" marks none) whose size
            ' matches the viewed width; a 16-bit register viewed as a byte shows no name.
            If Not (regDef.Name = "---") And regDef.RegSize = iBit Then
                LB_Name.Text = regDef.Name
            Else
                LB_Name.Text = String.Empty
            End If

            If m_bTbModify(2) = False Then
                TB_Value.Text = Dic.Int2Hex(iBit, m_iValue)
            End If

            ' Access level and type are shown only when a name is shown, so they always describe
            ' the displayed register.
            If Not (LB_Name.Text = String.Empty) Then
                LB_AccessLevel.Text = regDef.RegClass.ToString
                LB_AccessType.Text = regDef.Access.ToString
            Else
                LB_AccessLevel.Text = String.Empty
                LB_AccessType.Text = String.Empty
            End If
        Else
            If m_bTbModify(1) = False Then
                TB_Address.Text = "--"
            End If

            If m_bTbModify(2) = False Then
                TB_Value.Text = "--"
            End If

            LB_AccessLevel.Text = "--"
            LB_AccessType.Text = "--"
            LB_Name.Text = "--"
        End If

        Return True
    End Function
#End Region

#Region " Private "
    Private Sub ParamInit()
        Dim reg As Microsoft.Win32.RegistryKey
        Dim iSizeTmp As Int32

        Try
            ' CreateSubKey opens the key or creates it; missing values fall back to address &HFF0C
            ' and 8 bits.
            reg = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg\AddressMonitor")
            m_iAddr = CInt(reg.GetValue("Address", &HFF0C))
            iSizeTmp = CInt(reg.GetValue("Size", 8))
        Catch ex As Exception
            m_iAddr = &HFF0C
            iSizeTmp = 8
            Map.logPrintf("ParamRAMEditor: Fail to read Registry!")
        End Try
        If Not reg Is Nothing Then
            reg.Close()
        End If

        ' A stored size other than 8, 16 or 32 leaves m_iSize unchanged.
        Select Case iSizeTmp
            Case 8
                m_iSize = C_NBMap.E_ObjSize.ND_BYTE
            Case 16
                m_iSize = C_NBMap.E_ObjSize.ND_WORD
            Case 32
                m_iSize = C_NBMap.E_ObjSize.ND_LONG
        End Select

        If (m_iAddr Mod 2) <> 0 Then
            m_iSize = C_NBMap.E_ObjSize.ND_BYTE
        End If


    End Sub
#End Region

#Region " Event Handler "
    Private Sub DUD_Size_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DUD_Size.SelectedItemChanged
        Dim iSizeTmp As C_NBMap.E_ObjSize

        ' Every handler does nothing while the page is inactive.
        If PageActiveFlag = True Then
            Select Case DUD_Size.SelectedIndex
                Case 0
                    iSizeTmp = C_NBMap.E_ObjSize.ND_BYTE
                Case 1
                    iSizeTmp = C_NBMap.E_ObjSize.ND_WORD
                Case 2
                    ' Long access is accepted only if the map validates the address for 32 bits;
                    ' otherwise the old size stays and nothing is re-registered.
                    If Map.checkValidAddr(m_iAddr, C_NBMap.E_ObjSize.ND_LONG, False) = True Then
                        iSizeTmp = C_NBMap.E_ObjSize.ND_LONG
                    Else
                        iSizeTmp = m_iSize
                    End If
            End Select

            ' The object is re-bound only on a real size change, and an odd address still ends up
            ' as byte.
            If iSizeTmp <> m_iSize Then
                m_iSize = iSizeTmp
                If (m_iAddr Mod 2) <> 0 Then
                    m_iSize = C_NBMap.E_ObjSize.ND_BYTE
                End If

                Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, m_iAddr, m_iSize)
            End If

            ' Moving focus to the group box takes it off the spinner.
            GB_EditRAM.Focus()
        End If
    End Sub

    Private Sub ParamRAMEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        ' Leaving the page drops all edit flags, so the next activation shows map data.
        If PageActiveFlag = True Then
            Dim i As Int32
            For i = 0 To 2
                m_bTbModify(i) = False
            Next
        End If
    End Sub

    Private Sub TB_All_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Address.Leave, TB_Value.Leave
        If PageActiveFlag = True Then
            ' sender.Tag is late-bound and used directly as the index into m_bTbModify.
            m_bTbModify(sender.Tag) = False
        End If
    End Sub

    Private Sub TB_All_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Address.Enter, TB_Value.Enter
        If PageActiveFlag = True Then
            m_bTbModify(sender.Tag) = True
        End If
    End Sub

    Private Sub TB_All_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Address.KeyDown, TB_Value.KeyDown
        Dim iVal As Int32
        Dim iBit As Int32
        If PageActiveFlag = True Then
            ' Both Enter and Escape end the edit and clear the flag so refreshes resume; any other
            ' key marks the box as being edited.
            If (e.KeyCode = System.Windows.Forms.Keys.Enter) Or (e.KeyCode = System.Windows.Forms.Keys.Escape) Then
                If e.KeyCode = System.Windows.Forms.Keys.Enter Then
                    If sender.Tag = 1 Then
                        Try
                            ' A parse failure is swallowed and leaves m_iAddr and the binding
                            ' unchanged.
                            m_iAddr = Dic.Hex2Int(16, sender.Text, 2)

                            If (m_iAddr Mod 2) <> 0 Then
                                m_iSize = C_NBMap.E_ObjSize.ND_BYTE
                            End If

                            Map.setObj(C_NBMap.E_MainIndex.LOCAL, 1, m_iAddr, m_iSize)
                        Catch ex As Exception
                        End Try
                    Else
                        ' The value is parsed at the current access width and written to slot 1;
                        ' input that fails to parse is ignored.
                        Select Case m_iSize
                            Case C_NBMap.E_ObjSize.ND_BYTE
                                iBit = 8
                            Case C_NBMap.E_ObjSize.ND_WORD
                                iBit = 16
                            Case C_NBMap.E_ObjSize.ND_LONG
                                iBit = 32
                        End Select

                        Try
                            iVal = Dic.Hex2Int(iBit, sender.Text, 2)
                            Map.setData(C_NBMap.E_MainIndex.LOCAL, 1, iVal)
                        Catch ex As Exception
                        End Try
                    End If
                End If

                m_bTbModify(sender.Tag) = False
                GB_EditRAM.Focus()
            Else
                m_bTbModify(sender.Tag) = True
            End If
        End If
    End Sub
#End Region

#End Region

End Class
