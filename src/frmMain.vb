Imports System.Security.Permissions
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports PresentationControls
Imports Microsoft.Win32
Imports DevComponents

Partial Public Class frmMain
#Region "Public Variables"

#End Region

#Region "Private Variables"
    Const cStr_CLASSIDClass_ThisPC As String = "{871C5380-42A0-1069-A2EA-08002B30309F}"
    Dim cStr_SystemItemName, cStr_SystemItemCLASSID As String
    ''' <summary>
    ''' Field initializers run before InitializeComponent, so the icon is extracted whenever the
    ''' form is built and any exception aborts New.
    ''' </summary>
    Dim cBitmap_MyComputerIcon As Bitmap = W8MPCL.MyClsIcon.ExtractIcons(System.Environment.SystemDirectory _
                                                    & MyInfo.Msg(커맨드미출력), 2, True).ToBitmap
    ''' <summary>
    ''' Same file and icon index 2 as above; only the last argument differs.
    ''' </summary>
    Dim cBitmap_NewMyComputerIcon As Bitmap = W8MPCL.MyClsIcon.ExtractIcons(System.Environment.SystemDirectory _
                                                                    & MyInfo.Msg(커맨드미출력), 2, False).ToBitmap
    Dim cbln_btiDISClicked As Boolean = False 'Clicked True, UnClicked False
    Private bFormLoaded As Boolean = False
    Const cStr_RegistryKey As String = "Software\ComputerManager"

    Enum EnumAddedLocation
        ThisPC
        ControlPanel
        Desktop
    End Enum
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Private Functions"
    ''' <summary>
    ''' Adds a location to the filter combo box, shown under name and ticked when checked; its
    ''' check box keeps path.
    ''' </summary>
    Private Sub AddSearchLocation(path As String, name As String, checked As Boolean)
        ccbFilters.Items.Add(name)
        With ccbFilters.CheckBoxItems(ccbFilters.Items.Count - 1)
            .Checked = checked
            .Tag = path
        End With
    End Sub

    ''' <summary>
    ''' Adds, unticked, each location saved under the program's registry key (value name =
    ''' location name, value = path).
    ''' </summary>
    Private Sub LoadSearchLocations()
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(cStr_RegistryKey & "\SearchLocations")
            If key Is Nothing Then Return
            For Each name As String In key.GetValueNames()
                AddSearchLocation(CStr(key.GetValue(name)), name, False)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Gives each location in the filter combo box the state saved for it (1 ticked, 0 not). A
    ''' location with nothing saved keeps its state.
    ''' </summary>
    Private Sub LoadSettings()
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(cStr_RegistryKey & "\Settings")
            If key Is Nothing Then Return
            For Each location As CheckBox In ccbFilters.CheckBoxItems
                Dim state As Object = key.GetValue(location.Text)
                If state IsNot Nothing Then location.Checked = (CInt(state) = 1)
            Next
        End Using
    End Sub
#End Region

End Class
