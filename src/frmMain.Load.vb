' Sets up the main window when it loads. It first titles the window from the assembly's title and
' version. It then closes the whole application if the Windows version check, the running-instance
' check or the registration check fails. After that it applies the DotNetBar colour scheme, builds
' the list context menu and help balloon, seeds three search locations, loads saved locations and
' settings, and fills the category menu. bFormLoaded becomes True only after all of this has
' finished.
Partial Class frmMain

    Inherits System.Windows.Forms.Form



    Friend WithEvents cl As System.Windows.Forms.ListView
    Friend WithEvents ColHdName As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColHdPath As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColHdSize As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColHdModif As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColHdType As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColHDLink As System.Windows.Forms.ColumnHeader

    Friend WithEvents ckbxSearchLocations As PresentationControls.CheckBoxComboBox
    Friend WithEvents pbAbout As System.Windows.Forms.PictureBox

    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ilsmall As System.Windows.Forms.ImageList
    Friend WithEvents FBD As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cdName As System.Windows.Forms.ColumnHeader
    Friend WithEvents cdValue As System.Windows.Forms.ColumnHeader

    ''' <summary>
    ''' These DotNetBar items are Private, unlike the Friend WinForms controls above, so only code
    ''' inside frmMain can reach them.
    ''' </summary>
    Private WithEvents ItemPanel1 As DevComponents.DotNetBar.ItemPanel
    Private WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Private WithEvents cmcbOpen As DevComponents.DotNetBar.ButtonItem
    Private WithEvents cmcbOpenLocation As DevComponents.DotNetBar.ButtonItem
    Private WithEvents cmcbOpenWith As DevComponents.DotNetBar.ButtonItem
    Private WithEvents cmcbCopy As DevComponents.DotNetBar.ButtonItem
    Private WithEvents cmcbMove As DevComponents.DotNetBar.ButtonItem
    Private WithEvents cmcbRename As DevComponents.DotNetBar.TextBoxItem
    Private WithEvents cmcbDelete As DevComponents.DotNetBar.ButtonItem
    Private WithEvents cmcbOpenAsAdmin As DevComponents.DotNetBar.ButtonItem
    Private WithEvents cmcbShell As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents cdType As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents bEasy As System.Windows.Forms.Button
    Friend WithEvents B_Pro As System.Windows.Forms.Button
    Friend WithEvents BPath3 As System.Windows.Forms.Button
    Friend WithEvents txtNameOutput As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPathOutput As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtfilter3 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cbCaseS As System.Windows.Forms.CheckBox
    Friend WithEvents cbSub As System.Windows.Forms.CheckBox
    Friend WithEvents balShowOutput As DevComponents.DotNetBar.BalloonTip

    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim menuItems As DevComponents.DotNetBar.ButtonItem()
        Dim contextMenu As W8MPCL.CreateDevContextMenu
        ' The empty-string joins put no separator between parts, so a title "App" with version 2.5
        ' yields "App25".
        Me.Text = My.Application.Info.Title & "" & My.Application.Info.Version.Major & "" & My.Application.Info.Version.Minor
        ' OrElse short-circuits, so a failed version check skips the instance and registration
        ' checks. The registration check receives this form. End stops the application at once,
        ' and none of the setup below runs.
        If Not W8MPCL.DetectWindowsVersion.WindowsVersionOK() OrElse W8MPCL.InstanceRunning.InstanceRunning() OrElse Not W8MPCL.RegisterPWDOK.RegisteredAndPasswordOK(Me) Then
            End
        End If
        W8MPCL.DotNetBarColorSchemeType.SetDotNetBarColorSchemeStyle(New DevComponents.DotNetBar.StyleManager())
        ' These three buttons, in this order, are handed with ComputerList and topPanel to the
        ' context menu builder.
        menuItems = New DevComponents.DotNetBar.ButtonItem() {ButtonItem30, ButtonItem2, ButtonItem8}
        contextMenu = New W8MPCL.CreateDevContextMenu(ComputerList, topPanel, Nothing, menuItems)
        contextMenu.ContextMenuFromItemPanelForListViewItem()
        BalloonTip1.SetBalloonCaption(PictureBox3, "")
        BalloonTip1.SetBalloonText(PictureBox3, "")
        ' The handler is attached here in Load, so it is added once for each time this form loads.
        AddHandler BalloonTip1.BalloonDisplaying, AddressOf W8MPCL.ShowHelpTip.BalloonTip_BalloonDisplaying
        ccbFilters.CheckBoxProperties.AutoEllipsis = True
        ' ThisPC is added with True and the other two with False; each location is passed as its
        ' enum name string.
        AddSearchLocation("", EnumAddedLocation.ThisPC.ToString(), True)
        AddSearchLocation("", EnumAddedLocation.ControlPanel.ToString(), False)
        AddSearchLocation("", EnumAddedLocation.Desktop.ToString(), False)
        ' Runs after the three built-in locations are added, so saved locations are loaded on top
        ' of them.
        LoadSearchLocations()
        LoadSettings()
        ' The category menu drops down from the side panel's "Analyze list" button.
        btiCategoryMenu = ButtonItem4
        ' Called only after btiCategoryMenu has been assigned on the line above.
        LoadCategoryMenuItems()
        ' Set last, so it stays False while the locations, settings and menus above are being
        ' loaded.
        bFormLoaded = True
    End Sub
End Class
