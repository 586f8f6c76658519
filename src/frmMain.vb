Imports System.Security.Permissions
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports CheckBoxComboBox.Forms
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
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Private Functions"
#End Region

End Class
