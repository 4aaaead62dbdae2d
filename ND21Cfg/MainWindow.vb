Imports System.Runtime.Serialization.Formatters.Binary

Partial Public Class MainWindow
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	''' <summary>
	''' Holds designer-created components; Dispose disposes it only when disposing is True and the
	''' container is not Nothing.
	''' </summary>
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' Assigning a control to any Friend WithEvents field attaches the handlers that name it in a
	''' Handles clause, and assigning a new one moves them to it.
	''' </summary>
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents MenuLevel0 As System.Windows.Forms.MenuItem
	Friend WithEvents LB_DesTorque As System.Windows.Forms.Label
	Friend WithEvents LB_ActPos As System.Windows.Forms.Label
	Friend WithEvents PN_ActPos As System.Windows.Forms.Panel
	Friend WithEvents PN_MSoll As System.Windows.Forms.Panel
	Friend WithEvents PN_ActSpd As System.Windows.Forms.Panel
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents LB_ActSpeed As System.Windows.Forms.Label
	Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
	Friend WithEvents TreeImageList As System.Windows.Forms.ImageList
	Friend WithEvents SBP_Verbindung As ConnectionState
	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents SBP_TempNd31 As System.Windows.Forms.Label
	Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuLevel1 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
	Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
	Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
	Friend WithEvents TC_ParamTree As System.Windows.Forms.TreeView
	Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents BN_NotAus As System.Windows.Forms.Button
	Friend WithEvents BN_Reset As System.Windows.Forms.Button
	Friend WithEvents CB_Start As System.Windows.Forms.CheckBox
	Friend WithEvents CB_Scope As System.Windows.Forms.CheckBox
	Friend WithEvents CB_Freigabe As System.Windows.Forms.CheckBox
	Friend WithEvents BN_DeleteError As System.Windows.Forms.Button
	Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
	Friend WithEvents TT_Status As System.Windows.Forms.ToolTip
	Friend WithEvents SBP_NDSt0 As System.Windows.Forms.Label
	Friend WithEvents SBP_NDSt1 As System.Windows.Forms.Label
	Friend WithEvents SBP_NDSt2 As System.Windows.Forms.Label
	Friend WithEvents SBP_NDSt3 As System.Windows.Forms.Label
	Friend WithEvents SBP_NDSt4 As System.Windows.Forms.Label
	Friend WithEvents SBP_NDSt5 As System.Windows.Forms.Label
	Friend WithEvents SBP_NDSt6 As System.Windows.Forms.Label
	Friend WithEvents SBP_NDSt7 As System.Windows.Forms.Label
	Friend WithEvents SBP_Warning As System.Windows.Forms.Label
	Friend WithEvents SBP_Error As System.Windows.Forms.Label
	Friend WithEvents SBP_Type As System.Windows.Forms.Label
	Friend WithEvents SBP_Reset As System.Windows.Forms.Label
	Friend WithEvents SBP_Adresse As System.Windows.Forms.Label
	Friend WithEvents SBP_NET As System.Windows.Forms.Label
	Friend WithEvents MenuItem99 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem98 As System.Windows.Forms.MenuItem
#End Region

#Region "Window Variablen"
    ''' <summary>
    ''' Dispose calls Dispose on these five dialogs one after another when disposing is True, with
    ''' no Nothing check, so each must hold an instance before the form is disposed.
    ''' </summary>
    Protected dia_device As DialogDevice
    Protected dia_MainTimer As DialogZykluszeit
    Protected dia_IpKonf As DialogIpKonfig
    Protected dia_Info As DialogInfo
    Protected dia_FileTransfer As DialogFileTransfer

    ''' <summary>
    ''' The page classes take a C_Dictionary and a C_NBMap in their constructors and pass both to
    ''' the C_ParamPage base, so pages share these instances.
    ''' </summary>
    Protected dic As C_Dictionary
    ''' <summary>
    ''' Pages set up their slots in the LOCAL main index with setMaxIndex and setObj when they
    ''' become active, then read them through isValid and getData and write them with setData.
    ''' </summary>
    Protected map As C_NBMap

    Protected iStatus As Integer

    ''' <summary>
    ''' A C_ParamPage overrides ParamActive to register its map objects before calling the base, and
    ''' ParamUpdate to refresh its controls from the map.
    ''' </summary>
    Protected ParamScope As C_ParamPage
    ''' <summary>
    ''' Declared without bounds, so it stays Nothing until an array is assigned.
    ''' </summary>
    Protected ParamPage() As C_ParamPage
    Protected PageChange As Boolean
#End Region
End Class
