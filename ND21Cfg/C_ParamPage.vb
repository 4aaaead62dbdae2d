' --------- types

Public Class C_ParamPage
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' This constructor leaves Dic and Map as Nothing. ParamDeactive and Copy both use Map, so a
    ''' page built this way needs Map assigned before either of them runs.
    ''' </summary>
    Public Sub New()
        Dic = Nothing
        Map = Nothing

    End Sub

	''' <summary>
	''' Keeps the given dictionary and map in the protected fields. Every later register lookup,
	''' value conversion and local map access by this page goes through them.
	''' </summary>
	Public Sub New(ByRef d As C_Dictionary, ByRef m As C_NBMap)
		' save pointer to general dictionary and nbmap
		Dic = d
		Map = m

	End Sub

#End Region

	' _____________________________________________________________________________________________________________________________
	'
	' --------- declarations
	'
	Protected Dic As C_Dictionary ' general dictionary (pointer)
	Protected Map As C_NBMap ' pointer to the nbmap
	''' <summary>
	''' ParamUpdate reads this flag and then sets it back to True. A derived page that sets it to
	''' False therefore gets exactly one False result from the next ParamUpdate call.
	''' </summary>
	Protected NeedNoReset As Boolean = True
	Protected PageActiveFlag As Boolean ' the parameter page is active (visible)
	''' <summary>
	''' Only getTitle sets this field. The exported text therefore shows whatever title getTitle
	''' recorded most recently.
	''' </summary>
	Protected PageNameForRec As String ' title of the page which will be written in the rec-file
	' _____________________________________________________________________________________________________________________________

	'For the control array, define the image index: first image is the lock-icon,
	'now, the second image is belegt and this function is overwerwritten by the
	'individual formular. THe  default set by this class is 2
	Public ImageIndex As Integer = 2

	'These local properties should be savet and reloaded with each masterdata file
	Public VisibleAbUserLevel As Integer = 0

    ''' <summary>
    ''' Searches only the direct children in Me.Controls for a control named LB_PageName, so a label
    ''' nested inside a panel is not found. The result is also stored in PageNameForRec for the
    ''' export.
    ''' </summary>
    Public Overridable Function getTitle() As String
        Dim c As Control
        For Each c In Me.Controls
            If c.Name = "LB_PageName" Then
                PageNameForRec = c.Text
                Return c.Text
            End If
        Next
        PageNameForRec = "??? / ???"
        Return "??? / ???"

    End Function

    ''' <summary>
    ''' Returns the current flag and then re-arms it. For example, if a page set it to False, the
    ''' first call returns False and the second returns True.
    ''' </summary>
    Public Overridable Function ParamUpdate() As Boolean
        ParamUpdate = NeedNoReset
        NeedNoReset = True
    End Function

    Public Overridable Sub ParamActive()
        PageActiveFlag = True
    End Sub
    Public Overridable Sub ParamDeactive()
        ' reset local map index every time this page becomes inactive
        PageActiveFlag = False
        ' Setting the local maximum index to -1 marks the local data as empty. ExportDataToString
        ' checks for this and writes "No Local data".
        Map.setMaxIndex(C_NBMap.E_MainIndex.LOCAL, -1)
    End Sub
    Public Function isActive() As Boolean
        Return PageActiveFlag
    End Function

    ''' <summary>
    ''' The base version has no statements, so it returns the default value 0.
    ''' </summary>
    Public Overridable Function ParamDo(ByVal iCmd As Integer, Optional ByVal iParam As Integer = 0) As Integer

    End Function
    '#### from the notebook
    Public Overridable Function Copy() As Boolean
        ' The clipboard text comes from ExportDataToString. Passing True for autoConvert lets the
        ' text also be read in other compatible formats.
        Dim dtaCopy As New DataObject
        Dim sCopy As String = ExportDataToString
        dtaCopy.SetData(DataFormats.Text, True, sCopy)
        Clipboard.SetDataObject(dtaCopy)
        Return True
    End Function

	''' <summary>
	''' Builds tab-separated text with four header lines followed by one row per local map entry. It
	''' needs Map and Dic set and PageNameForRec filled by getTitle.
	''' </summary>
	Private Function ExportDataToString() As Object
		Dim iMap As Integer, iData As Integer, sName As String
		Dim sData As String, iSignedData As Integer
		Dim rd As C_Dictionary.RegisterDefinition
		Dim sResult As String = String.Empty
		Dim sTypeText As String
		Const sep As String = ControlChars.Tab
		Dim CrLf As String = ControlChars.NewLine
		' first line
		sResult = "Evteza GmbH (c)" & CrLf
		' second line 
		sResult = sResult & "Recorded on:  " & Today.ToLongDateString & "  " & TimeString & CrLf
		' third line 
		sResult = sResult & "Page Name :    " & PageNameForRec & CrLf
		' fourth line
		sResult = sResult & CrLf
		' An index of -1 is the empty state that ParamDeactive sets.
		If Map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL) = -1 Then
			sResult = sResult & "No Local data" & CrLf
		ElseIf Map.isValid(C_NBMap.E_MainIndex.LOCAL) = True Then
			sResult = sResult & "No." & sep & "Parameter" & sep & "Value [Hex]" & sep & "Type" & sep & "Value(Type)" & CrLf

			' Local map entries are numbered from 1 up to and including the maximum index.
			For iMap = 1 To Map.getMaxIndex(C_NBMap.E_MainIndex.LOCAL)
				' Looks up the register definition for this entry's address, using the private
				' access level and all access types.
				rd = Dic.RegisterByAddress(Map.getAddr(C_NBMap.E_MainIndex.LOCAL, iMap), C_Dictionary.E_AccessLevel.REG_PRIVATE, C_Dictionary.E_AccessType.ALL)
				sName = rd.Name
				iData = Map.getData(C_NBMap.E_MainIndex.LOCAL, iMap)
				Select Case rd.Type
					Case C_Dictionary.E_DataType.BIT8, C_Dictionary.E_DataType.BIT16
						sTypeText = "bin"
					Case C_Dictionary.E_DataType.SIGNED8, C_Dictionary.E_DataType.SIGNED16, _
						C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16
						sTypeText = "dez"
					Case C_Dictionary.E_DataType.HEX8, C_Dictionary.E_DataType.HEX16, _
						C_Dictionary.E_DataType.HEX32
						sTypeText = "hex"
					Case C_Dictionary.E_DataType.DEGREE8, _
						C_Dictionary.E_DataType.DEGREE12, _
						C_Dictionary.E_DataType.DEGREE16
						sTypeText = " °"
				End Select

				' Each converter writes its formatted text into sData through the argument. Hex
				' and binary results then get a "0x" or "b " prefix.
				Select Case rd.Type
					Case C_Dictionary.E_DataType.HEX8
						Dic.Int2Hex(8, iData, sData)
						sData = "0x" & sData
					Case C_Dictionary.E_DataType.HEX16
						Dic.Int2Hex(16, iData, sData)
						sData = "0x" & sData
					Case C_Dictionary.E_DataType.HEX32
						Dic.Int2Hex(32, iData, sData)
						sData = "0x" & sData
					Case C_Dictionary.E_DataType.BIT8
                        Dic.Int2Bin(8, iData, sData)
                        sData = "b " & sData

                    Case C_Dictionary.E_DataType.BIT16
                        Dic.Int2Bin(16, iData, sData)
                        sData = "b " & sData

                    Case C_Dictionary.E_DataType.DEGREE8
                        Dic.Int2Degree(8, iData, sData)

                    Case C_Dictionary.E_DataType.DEGREE12
                        Dic.Int2Degree(12, iData, sData)

                    Case C_Dictionary.E_DataType.DEGREE16
                        Dic.Int2Degree(16, iData, sData)

                    Case C_Dictionary.E_DataType.SIGNED8
                        ' Reinterprets the raw value as a signed number of the given bit width.
                        iSignedData = Dic.Unsign2Sign(8, iData)
                        sData = iSignedData.ToString

                    Case C_Dictionary.E_DataType.SIGNED16
                        iSignedData = Dic.Unsign2Sign(16, iData)
                        sData = iSignedData.ToString

                    Case C_Dictionary.E_DataType.UNSIGNED8, C_Dictionary.E_DataType.UNSIGNED16
						sData = iData.ToString
				End Select

				' Writes one row: the index, the name, the raw value in uppercase hex, the type
				' text and the formatted value. For example, iData 255 appears as "0xFF" in the
				' raw column.
				sResult = sResult & iMap.ToString("0") & sep & sName & sep & "0x" & iData.ToString("X") & sep & sTypeText & sep & sData & CrLf

			Next
		Else
			' The map has local entries but isValid reports them as not valid.
			sResult = sResult & "Data not valid - Communication error!" & CrLf
		End If
		Return sResult
	End Function

	''' <summary>
	''' The base page supports no paste and reports False.
	''' </summary>
	Public Overridable Function Paste() As Boolean
		Return False
	End Function
	' None implementation: all 3 functions will be overwritten by classes derived from c_ParamPage

End Class
