''' <summary>
''' Lets the user pick one register from a C_Dictionary, with a filter that limits the list to an
''' address window and an access level. ParamInit reads the filter level (0 to 4) from the current
''' user's registry key, drops 3 or 4 to 0 when the dictionary's user level is too low, and sets the
''' limits; ShowList then fills LB_Register and syncs the radio buttons and checkbox. Typing, arrow
''' keys and double-clicks keep TB_Auswahl and the list selection in step, and Selected_Index
''' records the chosen row. The radio buttons call SetFilter, which stores the new level and
''' rebuilds the list, and Selection maps the chosen row back to a register definition.
''' </summary>
Public Class DialogRegister
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the reference is kept; ParamInit must run before ShowList because ShowList reads the
    ''' limits and access level it sets.
    ''' </summary>
    Public Sub New(ByRef dic As C_Dictionary)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dictionary = dic
        ParamInit()

        ShowList()

        ' With dialog results assigned, the two buttons close the modal form with OK or Cancel
        ' without click handlers.
        BN_Accept.DialogResult = System.Windows.Forms.DialogResult.OK
        BN_Abort.DialogResult = System.Windows.Forms.DialogResult.Cancel

    End Sub

#Region " Member Variables"
    ''' <summary>
    ''' Row index into the sorted, filtered LB_Register items, not into the dictionary; -1 means
    ''' nothing selected.
    ''' </summary>
    Private Selected_Index As Integer

    Private dictionary As C_Dictionary
    ''' <summary>
    ''' Inclusive address window; a register is listed only when its address lies between the two
    ''' limits.
    ''' </summary>
    Private LwAddressLimit As Integer
    Private HiAddressLimit As Integer
    ''' <summary>
    ''' When True, rows carry a four-digit hex address and " &lt;--&gt; " before the name, which
    ''' Selection strips again.
    ''' </summary>
    Private m_bNachAddr As Boolean = False
    Private m_bPswdModify As Boolean = False
    Private m_RB_BeforeProtect As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Passed to every RegisterByIndex and RegisterByName call, so lookups use the same view as the
    ''' list.
    ''' </summary>
    Private m_MyAccessLevel As C_Dictionary.E_AccessLevel
    Private FilterLevel As Integer
#End Region

#Region " Member Functions"
    Private Sub ParamInit()    'Initialising
        Dim k1 As Microsoft.Win32.RegistryKey
        Try
            ' CreateSubKey opens or creates the key, so on a first run no RegFilter value exists
            ' and the default 0 applies.
            k1 = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            FilterLevel = CInt(k1.GetValue("RegFilter", 0))
        Catch ex As Exception
            ' Any registry failure falls back to filter level 0.
            FilterLevel = 0
        End Try
        If Not k1 Is Nothing Then k1.Close()
        ' A stored level may exceed the current rights, e.g. level 4 saved at user level 2 and
        ' reopened at user level 1; it then drops to 0.
        If (FilterLevel = 3) And (dictionary.GetCurrentUserLevel < 1) Then
            FilterLevel = 0
        End If
        If (FilterLevel = 4) And (dictionary.GetCurrentUserLevel < 2) Then
            FilterLevel = 0
        End If

        ' A stored value outside 0 to 4 matches no case and leaves the limits and access level
        ' unchanged.
        Select Case FilterLevel
            Case 0
                LwAddressLimit = &HFF60
                HiAddressLimit = &HFF7F
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PUBLIC
            Case 1
                LwAddressLimit = &HFD80
                HiAddressLimit = &HFF7F
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PUBLIC
            Case 2
                LwAddressLimit = 0
                HiAddressLimit = &HFFFF
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PUBLIC
            Case 3
                LwAddressLimit = 0
                HiAddressLimit = &HFFFF
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PROTECTED
            Case 4
                LwAddressLimit = 0
                HiAddressLimit = &HFFFF
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PRIVATE
        End Select
    End Sub
    Private Sub ShowList()
        Dim s As String
        Dim Adresse As Integer
        Dim AdrStr As String = String.Empty
        Dim i As Integer

        LB_Register.Items.Clear()
        ' Names equal to "---" are skipped, as are addresses outside the window.
        For i = 0 To dictionary.RegisterCount
            s = dictionary.RegisterByIndex(i, m_MyAccessLevel).Name
            Adresse = dictionary.RegisterByIndex(i, m_MyAccessLevel).Adress
            AdrStr = Adresse.ToString("X")
            ' Pads the hex address to four digits, e.g. &HA5 becomes "00A5", so every prefixed row
            ' has a 10-character prefix.
            While AdrStr.Length < 4
                AdrStr = "0" & AdrStr
            End While
            If (Not (s = "---")) And (Adresse >= LwAddressLimit) And (Adresse <= HiAddressLimit) Then
                If Not (m_bNachAddr) Then
                    LB_Register.Items.Add(s)
                Else
                    LB_Register.Items.Add(AdrStr & " <--> " & s)

                End If
            End If
        Next
        ' Clearing the items dropped the old selection; sorting orders rows by name, or by address
        ' when prefixed.
        Selected_Index = -1
        LB_Register.Sorted = True
        CB_NachAddr.Checked = m_bNachAddr
        ' User level 0 hides both restricted buttons, 1 shows only RB_Protected, 2 shows both;
        ' other values leave visibility unchanged.
        Select Case dictionary.GetCurrentUserLevel
            Case 0
                RB_Protected.Visible = False
                RB_Intern.Visible = False
            Case 1
                RB_Protected.Visible = True
                RB_Intern.Visible = False
            Case 2
                RB_Protected.Visible = True
                RB_Intern.Visible = True
        End Select

        ' Levels 2 to 4 share the full window 0 to &HFFFF, so the access level decides which
        ' button is checked.
        If (LwAddressLimit = 0) And (HiAddressLimit = &HFFFF) Then
            Select Case m_MyAccessLevel
                Case C_Dictionary.E_AccessLevel.REG_PRIVATE
                    RB_Intern.Checked = True
                Case C_Dictionary.E_AccessLevel.REG_PROTECTED
                    RB_Protected.Checked = True
                Case C_Dictionary.E_AccessLevel.REG_PUBLIC
                    RB_Hardware.Checked = True
            End Select
        Else
            If (LwAddressLimit = &HFD80) And (HiAddressLimit = &HFF7F) Then
                RB_Variable.Checked = True
            ElseIf ((LwAddressLimit = &HFF60) And (HiAddressLimit = &HFF7F)) Then
                RB_Parameter.Checked = True
            End If
        End If

    End Sub

#End Region

#Region " Exported Functions"
    Public ReadOnly Property Selection() As C_Dictionary.RegisterDefinition
        Get
            ' Selected_Index counts rows of the filtered list; without a valid row the register at
            ' dictionary index 0 is returned.
            If ((Selected_Index >= 0) And (Selected_Index < dictionary.RegisterCount)) Then
                Dim s As String
                If Not (m_bNachAddr) Then
                    s = CStr(LB_Register.Items(Selected_Index))
                Else
                    Dim t As String
                    t = CStr(LB_Register.Items(Selected_Index))
                    ' Drops the 10-character prefix, e.g. "FF60 <--> Name" becomes "Name", so the
                    ' lookup is by name alone.
                    s = t.Remove(0, 10)
                End If
                Return (Me.dictionary.RegisterByName(s, m_MyAccessLevel))
            Else
                Return (dictionary.RegisterByIndex(0, m_MyAccessLevel))
            End If
        End Get
    End Property
    ''' <summary>
    ''' Re-reads the filter and rebuilds the list on every show; setting TB_Auswahl.Text fires
    ''' Suchen, which preselects the first row starting with s.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal s As String) As DialogResult
        ParamInit()
        ShowList()
        TB_Auswahl.Text = s
        Return (Me.ShowDialog())
    End Function

#End Region

#Region " Event Functions"
    ''' <summary>
    ''' For levels 3 and 4 the user level is checked first; if too low, the old level is restored
    ''' and ShowList re-checks the matching button without writing the registry.
    ''' </summary>
    Private Sub SetFilter(ByVal iLevel As Integer)
        Dim sKey As Microsoft.Win32.RegistryKey
        Dim iFilterLevelTemp As Integer
        iFilterLevelTemp = FilterLevel
        FilterLevel = iLevel
        Select Case FilterLevel
            Case 0
                LwAddressLimit = &HFF60
                HiAddressLimit = &HFF7F
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PUBLIC
            Case 1
                LwAddressLimit = &HFD80
                HiAddressLimit = &HFF7F
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PUBLIC
            Case 2
                LwAddressLimit = 0
                HiAddressLimit = &HFFFF
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PUBLIC
            Case 3
                If (Not (dictionary.GetCurrentUserLevel > 0)) Then
                    FilterLevel = iFilterLevelTemp
                    ShowList()
                    Exit Sub
                End If
                LwAddressLimit = 0
                HiAddressLimit = &HFFFF
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PROTECTED
            Case 4
                If (dictionary.GetCurrentUserLevel < 2) Then
                    FilterLevel = iFilterLevelTemp
                    ShowList()
                    Exit Sub
                End If
                LwAddressLimit = 0
                HiAddressLimit = &HFFFF
                m_MyAccessLevel = C_Dictionary.E_AccessLevel.REG_PRIVATE
        End Select
        ' The write is best effort: failures are swallowed and the new filter still applies for
        ' this session.
        Try
            sKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg")
            sKey.SetValue("RegFilter", FilterLevel)
        Catch ex As Exception
        End Try
        If Not sKey Is Nothing Then sKey.Close()
        ShowList()
    End Sub
    Private Sub LB_Register_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Register.SelectedIndexChanged
        If (LB_Register.SelectedItems.Count > 0) Then
            Selected_Index = LB_Register.SelectedIndex
        Else
            ' nothing selected (typed text that matches no entry): Selection gives the default
            Selected_Index = -1
        End If
    End Sub
    Private Sub Suchen(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Auswahl.TextChanged
        Dim SIndex As Integer

        ' FindString matches the start of an item without regard to case; selecting the row raises
        ' SelectedIndexChanged, which updates Selected_Index.
        SIndex = LB_Register.FindString(TB_Auswahl.Text)
        If (SIndex >= 0) Then
            LB_Register.SetSelected(SIndex, True)
        Else
            LB_Register.ClearSelected()
        End If
    End Sub
    Private Sub Uebernehmen_Listbox(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_Register.DoubleClick
        ' Writing the item into TB_Auswahl makes Suchen select it again.
        TB_Auswahl.Text = CStr(LB_Register.SelectedItem)
    End Sub

    ''' <summary>
    ''' Handles Activated, not Load, so the form is centred and the text box focused each time it is
    ''' activated.
    ''' </summary>
    Private Sub DialogRegister_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        CenterToScreen()
        TB_Auswahl.Focus()
    End Sub

    Private Sub LB_Register_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LB_Register.KeyDown
        If ((e.KeyCode = System.Windows.Forms.Keys.Up) Or (e.KeyCode = System.Windows.Forms.Keys.Down)) Then
            TB_Auswahl.Text = CStr(LB_Register.SelectedItem)
        End If
    End Sub
    Private Sub TB_Auswahl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TB_Auswahl.KeyDown
        Dim index As Integer

        ' Up and Down step through the list by writing the neighbouring item into the text, which
        ' Suchen then selects; the index is clamped at the first and last row, and with nothing
        ' selected Up does nothing while Down picks row 0.
        If (e.KeyCode = System.Windows.Forms.Keys.Up) Or (e.KeyCode = System.Windows.Forms.Keys.Down) Then
            If (e.KeyCode = System.Windows.Forms.Keys.Up) Then
                index = LB_Register.SelectedIndex
                If (index > 0) Then
                    index -= 1
                End If
                If (index >= 0) Then
                    TB_Auswahl.Text = CStr(LB_Register.Items(index))
                    TB_Auswahl.SelectAll()
                End If
            Else
                index = LB_Register.SelectedIndex
                If (index < (LB_Register.Items.Count - 1)) Then
                    index += 1
                End If
                If (index >= 0) Then
                    TB_Auswahl.Text = CStr(LB_Register.Items(index))
                    TB_Auswahl.SelectAll()
                End If
            End If
        End If
    End Sub
    Private Sub RB_Parameter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Parameter.Click
        '.Checked Property wird zurueckgesetzt um das if zu vermeiden
        RB_Parameter.Checked = True
        SetFilter(0)
    End Sub

    Private Sub RB_Variable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Variable.Click
        RB_Variable.Checked = True
        SetFilter(1)
    End Sub

    Private Sub RB_Hardware_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Hardware.Click
        RB_Hardware.Checked = True
        SetFilter(2)
    End Sub

    Private Sub RB_Protected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Protected.Click
        RB_Protected.Checked = True
        SetFilter(3)
    End Sub

    Private Sub RB_Intern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Intern.Click
        RB_Protected.Checked = True
        ' SetFilter keeps the old level unless the user level is at least 2.
        SetFilter(4)
    End Sub

    Private Sub CB_NachAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_NachAddr.Click
        ' Rebuilding the list resets the selection to none.
        m_bNachAddr = CB_NachAddr.Checked
        ShowList()
    End Sub
#End Region

End Class
