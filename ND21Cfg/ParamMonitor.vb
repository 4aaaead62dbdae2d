' Shows a page of twelve rows, each pairing a register chosen by the user with its live value, and
' lets the user edit writable values in place. Each row is a button carrying the register name,
' labels for its hex address and display format, and a text box for the value. The chosen names
' are kept per slot in the current user's registry: ParamInit restores them and BN_Button_Click
' stores new picks. ParamActive turns the names into definitions in Reg and binds each slot to the
' LOCAL index of Map; ParamUpdate then reads and formats values, and SetSlotValue writes edited
' text back. The TB_Modify flags stop ParamUpdate from overwriting text that the user is still
' typing.
Imports Microsoft.Win32

Public Class ParamMonitor
    '# object and variable Define
    Dim BN_Name(12) As System.Windows.Forms.Button
    Dim LB_Adresse(12) As System.Windows.Forms.Label
    Dim LB_Typ(12) As System.Windows.Forms.Label
    Dim TB_Value(12) As System.Windows.Forms.TextBox
    ''' <summary>
    ''' True while the user is editing a slot's text box; ParamUpdate skips writing that box's text
    ''' until the flag is cleared.
    ''' </summary>
    Dim TB_Modify(12) As Boolean
    ''' <summary>
    ''' Filled by ParamActive or by a button click; ParamUpdate and SetSlotValue read the Access and
    ''' Type of every named slot from here.
    ''' </summary>
    Dim Reg(12) As C_Dictionary.RegisterDefinition
    Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
        MyBase.New(d, m)
        InitializeComponent()
        Call ParamInit()
        ImageIndex = 12                                                                                                             ' Set Page Icon
    End Sub
    '#######################################################################################################################################################################################################################
    '#
    '# Function and procedures of class
    '#
    Private Sub ParamInit()
        Dim i As Integer 'Controls Counter
        Dim RegistryKey As RegistryKey
        ' Each row sits 30 pixels below the previous one: slot 1 at y = 28 + 30 = 58, slot 12 at y
        ' = 388.
        For i = 1 To 12
            '#
            '# Element BN_Name() Button:
            '#
            BN_Name(i) = New System.Windows.Forms.Button
            BN_Name(i).Location = New System.Drawing.Point(2, 28 + i * 30)
            ' The slot number is stored as the control's Name, so the shared event handlers
            ' convert sender.Name back to the array index.
            BN_Name(i).Name = i.ToString
            BN_Name(i).Size = New System.Drawing.Size(110, 22)
            BN_Name(i).TabIndex = i
            BN_Name(i).Text = "..."
            BN_Name(i).TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            AddHandler BN_Name(i).Click, AddressOf Me.BN_Button_Click
            Me.Controls.Add(BN_Name(i))
            '#
            '# Element LB_Adresse() Label
            '#
            LB_Adresse(i) = New System.Windows.Forms.Label
            LB_Adresse(i).Location = New System.Drawing.Point(118, 28 + i * 30)
            LB_Adresse(i).Name = i.ToString
            LB_Adresse(i).Size = New System.Drawing.Size(40, 20)
            LB_Adresse(i).TabIndex = i
            LB_Adresse(i).Text = String.Empty
            LB_Adresse(i).TextAlign = System.Drawing.ContentAlignment.MiddleRight
            LB_Adresse(i).BorderStyle = BorderStyle.Fixed3D
            Me.Controls.Add(LB_Adresse(i))
            '#
            '# Element LB_Typ() Label
            '#
            LB_Typ(i) = New System.Windows.Forms.Label
            LB_Typ(i).Location = New System.Drawing.Point(162, 28 + i * 30)
            LB_Typ(i).Name = i.ToString
            LB_Typ(i).Size = New System.Drawing.Size(30, 20)
            LB_Typ(i).TabIndex = i
            LB_Typ(i).Text = String.Empty
            LB_Typ(i).TextAlign = System.Drawing.ContentAlignment.MiddleRight
            LB_Typ(i).BorderStyle = BorderStyle.Fixed3D
            Me.Controls.Add(LB_Typ(i))
            '#
            '# Element TB_Value() TextBox
            '#
            TB_Value(i) = New System.Windows.Forms.TextBox
            TB_Value(i).Location = New System.Drawing.Point(200, 28 + i * 30)
            TB_Value(i).Name = i.ToString
            TB_Value(i).TabIndex = i
            TB_Value(i).Size = New System.Drawing.Size(120, 20)
            TB_Value(i).Text = ""
            TB_Value(i).TextAlign = HorizontalAlignment.Right
            AddHandler TB_Value(i).KeyDown, AddressOf Me.TB_Value_KeyDown
            AddHandler TB_Value(i).Enter, AddressOf Me.TB_Value_Enter
            AddHandler TB_Value(i).Leave, AddressOf Me.TB_Value_Leave
            Me.Controls.Add(TB_Value(i))
            TB_Modify(i) = False
            '#
            '# Read Button Definitions from Registry:
            '#
            Try
                ' CreateSubKey opens the key or creates it if it is absent, so the first run gets
                ' an empty key rather than an error.
                RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg\ParamMonitor")
                Dim s As String
                ' The value name is the slot number; a slot never saved reads as "...", which the
                ' rest of the page treats as an empty slot.
                s = CType(RegistryKey.GetValue(i.ToString, "..."), String)
                BN_Name(i).Text = s
            Catch e As Exception
                Call Map.logPrintf("ParamMonitor: Unable to open Registrykey! ParamMonitor" + i.ToString)
            End Try
            If Not RegistryKey Is Nothing Then RegistryKey.Close()
        Next i
    End Sub
    Public Overrides Sub ParamActive()
        'Adjust Information Level
        Call Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, 12)
        '
        Dim ii As Integer
        ' Declared outside the loop, so a register whose type falls in none of the size cases
        ' keeps the Size of the previous slot, or the enum default on the first.
        Dim Size As C_NBMap.E_ObjSize
        For ii = 1 To 12
            If BN_Name(ii).Text <> "..." Then
                ' Looks up the definition by the name saved in the registry, then copies the
                ' definition's own Name back onto the button.
                Reg(ii) = Dic.RegisterByName(BN_Name(ii).Text, C_Dictionary.E_AccessLevel.REG_PRIVATE)
                BN_Name(ii).Text = Reg(ii).Name
                ' The address is always shown as a 16-bit hex value, whatever the register's data
                ' size.
                LB_Adresse(ii).Text = Dic.Int2Hex(16, Reg(ii).Adress)
                ' READ_ONLY disables the text box; the two writable access types enable it, and
                ' any other access value leaves it unchanged.
                Select Case Reg(ii).Access
                    Case C_Dictionary.E_AccessType.READ_ONLY
                        TB_Value(ii).Enabled = False
                    Case C_Dictionary.E_AccessType.WRITE_ONLY, C_Dictionary.E_AccessType.READ_WRITE
                        TB_Value(ii).Enabled = True
                End Select
                ' Anzeigeformat
                Select Case Reg(ii).Type
                    Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                        LB_Typ(ii).Text = "bin"
                    Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32, C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16
                        LB_Typ(ii).Text = "dez"
                    Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32
                        LB_Typ(ii).Text = "hex"
                    Case C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                        LB_Typ(ii).Text = " °"
                End Select
                'Datengroesse              
                Select Case Reg(ii).Type
                    ' 8-bit types map to a byte, 16-bit types and DEGREE12 to a word, and HEX32
                    ' and SIGNED32 to a long.
                    Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.DEGREE8
                        Size = C_NBMap.E_ObjSize.ND_BYTE
                    Case C_Dictionary.E_DataType.BIT16, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                        Size = C_NBMap.E_ObjSize.ND_WORD
                    Case C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.SIGNED32
                        Size = C_NBMap.E_ObjSize.ND_LONG
                End Select
                '
                Call Map.setObj(C_NBMap.E_MainIndex.LOCAL, ii, Reg(ii).Adress, Size)
            End If
        Next ii
        MyBase.ParamActive()
    End Sub
    Public Overrides Sub ParamDeactive()
        Dim i As Integer
        For i = 1 To 12
            ' Clears all edit flags so that the next activation shows fresh values in every box.
            TB_Modify(i) = False
        Next
        MyBase.ParamDeactive()
    End Sub

    Public Overrides Function ParamUpdate() As Boolean
        Dim s As String
        Dim Rtn As Boolean
        Dim ii As Integer
        ' If the LOCAL data is not valid, every box not being edited shows "--" in place of a
        ' value.
        If Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then
            For ii = 1 To 12
                ' An empty slot gets a disabled, blank box.
                If BN_Name(ii).Text = "..." Then
                    TB_Value(ii).Enabled = False
                    TB_Value(ii).Text = String.Empty
                Else
                    ' ReadOnly is set each cycle in addition to the Enabled state chosen in
                    ' ParamActive or on a click.
                    If Reg(ii).Access = C_Dictionary.E_AccessType.READ_ONLY Then
                        TB_Value(ii).ReadOnly = True
                    Else
                        TB_Value(ii).ReadOnly = False
                    End If
                    '#
                    '#  Element mit Wert fuellen
                    '#
                    Dim i As Integer
                    ' Write-only registers are not read; the box shows "-", and TB_Value_KeyDown
                    ' refuses to send that text back.
                    If Reg(ii).Access = C_Dictionary.E_AccessType.WRITE_ONLY Then
                        s = "-"
                    Else
                        ' The raw value is formatted by type: hex and binary at the type's bit
                        ' width, degree conversion at 8, 12 or 16 bits, and SIGNED8 and SIGNED16
                        ' pass through Unsign2Sign before ToString.
                        i = Map.getData(C_NBMap.E_MainIndex.LOCAL, ii)
                        Select Case Reg(ii).Type
                            Case C_Dictionary.E_DataType.HEX8 : s = Dic.Int2Hex(8, i)
                            Case C_Dictionary.E_DataType.HEX16 : s = Dic.Int2Hex(16, i)
                            Case C_Dictionary.E_DataType.HEX32 : s = Dic.Int2Hex(32, i)
                            Case C_Dictionary.E_DataType.BIT8 : s = Dic.Int2Bin(8, i)
                            Case C_Dictionary.E_DataType.BIT16 : s = Dic.Int2Bin(16, i)
                            Case C_Dictionary.E_DataType.DEGREE8 : s = Dic.Int2Degree(8, i)
                            Case C_Dictionary.E_DataType.DEGREE12 : s = Dic.Int2Degree(12, i)
                            Case C_Dictionary.E_DataType.DEGREE16 : s = Dic.Int2Degree(16, i)
                            Case C_Dictionary.E_DataType.SIGNED8 : s = Dic.Unsign2Sign(8, i).ToString
                            Case C_Dictionary.E_DataType.SIGNED16 : s = Dic.Unsign2Sign(16, i).ToString
                            ' a long is read as the signed 32-bit value itself
                            Case C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.SIGNED32 : s = i.ToString
                        End Select
                    End If
                    ' A box the user is editing keeps its text; the freshly read value is only
                    ' shown once TB_Modify is cleared.
                    If TB_Modify(ii) = False Then
                        TB_Value(ii).Text = s
                    End If
                End If
            Next ii
        Else
            For ii = 1 To 12
                If TB_Modify(ii) = False Then
                    TB_Value(ii).Text = "--"
                End If
            Next ii
        End If
        ' Returns the previous NeedNoReset and then sets it True, so a False value is reported to
        ' the caller once and then replaced.
        Rtn = NeedNoReset
        NeedNoReset = True
        Return Rtn
    End Function
    '#####################################################################
    '#
    '# Event Handler - Click-Event des Registry - Buttons
    '#
    Private Sub BN_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Clicks are ignored while the page is not active.
        If PageActiveFlag = False Then Exit Sub
        '
        Dim DiaRes As DialogResult
        Dim Size As C_NBMap.E_ObjSize
        Dim RegistryKey As RegistryKey
        ' The button's Name holds its slot number, set in ParamInit.
        Dim index As Integer = CType(sender.Name, Integer)
        ' The dialog opens with the slot's current name; nothing changes unless it closes with OK.
        DiaRes = Dic.DiaReg.ShowDialog(BN_Name(index).Text)
        If DiaRes = DialogResult.OK Then
            Reg(index) = Dic.DiaReg.Selection
            BN_Name(index).Text = Reg(index).Name
            ' Speichern im Registry
            Try
                ' The new name is saved under the slot number, so ParamInit restores it next time;
                ' a save failure is only logged and the new choice still applies for this session.
                RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Evteza\ND21Cfg\ParamMonitor")
                RegistryKey.SetValue(index.ToString, BN_Name(index).Text)
            Catch e2 As Exception
                Call Map.logPrintf("ParamMonitor: Unable to save Registrykey! ParamMonitor" + index.ToString)
            End Try
            ' Repeats the label, format and size setup of ParamActive for this single slot, so the
            ' new register is bound without reactivating the page.
            LB_Adresse(index).Text = Dic.Int2Hex(16, Reg(index).Adress)
            Select Case Reg(index).Access
                Case C_Dictionary.E_AccessType.READ_ONLY
                    TB_Value(index).Enabled = False
                Case C_Dictionary.E_AccessType.READ_WRITE, C_Dictionary.E_AccessType.WRITE_ONLY
                    TB_Value(index).Enabled = True
            End Select
            ' Anzeigeformat
            Select Case Reg(index).Type
                Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
                    LB_Typ(index).Text = "bin"
                Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.SIGNED32, C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16
                    LB_Typ(index).Text = "dez"
                Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.HEX32
                    LB_Typ(index).Text = "hex"
                Case C_Dictionary.E_DataType.DEGREE8, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                    LB_Typ(index).Text = " °"
            End Select
            'Datengroesse              
            Select Case Reg(index).Type
                Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.DEGREE8
                    Size = C_NBMap.E_ObjSize.ND_BYTE
                Case C_Dictionary.E_DataType.BIT16, C_Dictionary.E_DataType.HEX16, C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.SIGNED16, C_Dictionary.E_DataType.DEGREE12, C_Dictionary.E_DataType.DEGREE16
                    Size = C_NBMap.E_ObjSize.ND_WORD
                Case C_Dictionary.E_DataType.HEX32, C_Dictionary.E_DataType.SIGNED32
                    Size = C_NBMap.E_ObjSize.ND_LONG
            End Select
            '
            Call Map.setObj(C_NBMap.E_MainIndex.LOCAL, index, Reg(index).Adress, Size)
            If Not RegistryKey Is Nothing Then RegistryKey.Close()
        End If
    End Sub
    Private Sub TB_Value_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If PageActiveFlag = False Then Exit Sub
        ' sender.name is the slot number as text and is converted to Integer here.
        Dim index As Integer = sender.name
        ' Enter writes and Escape discards; both clear the edit flag, so the next ParamUpdate
        ' shows the current value, which also replaces any text abandoned with Escape.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Escape Then
            ' Nothing is written for an empty box or for the "-" shown for write-only registers.
            If TB_Value(index).Text <> String.Empty And TB_Value(index).Text <> "-" And e.KeyData = Keys.Enter Then
                Call SetSlotValue(index, TB_Value(index).Text)
            End If
            ' Moves focus away from the text box, searching backward in the tab order from the
            ' slot's address label.
            Me.SelectNextControl(LB_Adresse(index), False, False, False, False)
            TB_Modify(index) = False
        Else
            ' Any other key marks the slot as being edited, so ParamUpdate stops refreshing it.
            TB_Modify(index) = True
        End If
    End Sub
    Private Sub TB_Value_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If PageActiveFlag = False Then Exit Sub
        Dim index As Integer = sender.name
        ' Entering a box marks it as being edited at once, before any key is pressed.
        TB_Modify(index) = True
    End Sub
    Private Sub TB_Value_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If PageActiveFlag = False Then Exit Sub
        Dim index As Integer = sender.name
        ' Leaving a box without Enter or Escape drops the edit, and the next update overwrites the
        ' typed text.
        TB_Modify(index) = False
    End Sub
    Private Sub ParamMonitor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        If PageActiveFlag = False Then Exit Sub
        Dim i As Integer
        ' Leaving the whole page clears every edit flag.
        For i = 1 To 12
            TB_Modify(i) = False
        Next
    End Sub
    ''' <summary>
    ''' Parses the slot's text into an integer by the register's type and writes it to the slot's
    ''' LOCAL entry, the reverse of the formatting in ParamUpdate.
    ''' </summary>
    Private Sub SetSlotValue(ByVal i As Integer, ByVal sValue As String)
        ' SetSlot for manually changed Text
        Dim Value As Integer
        Try
            Select Case Reg(i).Type
                Case C_Dictionary.E_DataType.HEX8 : Value = Dic.Hex2Int(8, sValue, 2)
                Case C_Dictionary.E_DataType.HEX16 : Value = Dic.Hex2Int(16, sValue, 2)
                Case C_Dictionary.E_DataType.HEX32 : Value = Dic.Hex2Int(32, sValue, 2)
                Case C_Dictionary.E_DataType.BIT8 : Value = Dic.Bin2Int(8, sValue)
                Case C_Dictionary.E_DataType.BIT16 : Value = Dic.Bin2Int(16, sValue)
                Case C_Dictionary.E_DataType.DEGREE8 : Value = Dic.Degree2Int(8, sValue)
                Case C_Dictionary.E_DataType.DEGREE12 : Value = Dic.Degree2Int(12, sValue)
                Case C_Dictionary.E_DataType.DEGREE16 : Value = Dic.Degree2Int(16, sValue)
                ' Signed input is parsed with CInt and then passed through Sign2Unsign at the
                ' type's width before being written.
                Case C_Dictionary.E_DataType.SIGNED8 : Value = Dic.Sign2Unsign(8, CInt(sValue))
                Case C_Dictionary.E_DataType.SIGNED16 : Value = Dic.Sign2Unsign(16, CInt(sValue))
                Case C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16, C_Dictionary.E_DataType.SIGNED32 : Value = CInt(sValue)
            End Select
            ' Only reached when parsing succeeds; any exception, such as CInt on non-numeric text,
            ' drops the write without a message.
            Call Map.setData(C_NBMap.E_MainIndex.LOCAL, i, Value)
        Catch e As Exception
            'ignore
        End Try
    End Sub
End Class
