' Builds the entries of a ribbon category menu and turns each click on one of them into a new row
' of a list. LoadCategoryMenuItems looks up a caption for each of a fixed set of numeric IDs
' through W8MPCL.GetClassInfoFromClassID.GetClassName. When the lookup gives an empty string it
' falls back to a built-in English caption, then appends a ButtonItem with a fixed name under
' btiCategoryMenu. Every entry, the "-" one included, is wired to CategoryMenuItem_Click, which
' reads the caption and name back from the sender, stores them in form-level values and adds a row
' to ComputerList. The menu field must be assigned before the loader runs, and the loader only
' ever adds entries.
Imports DevComponents.DotNetBar

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Ribbon TabID - Only use for Tab that needs extra stuffs"
    ''' <summary>
    ''' Parent of every entry built by LoadCategoryMenuItems. It is declared without New, so it must
    ''' already refer to a ButtonItem when the loader runs; if it is Nothing, the first SubItems.Add
    ''' throws a NullReferenceException. The entries' own clicks are wired with AddHandler, not
    ''' through this WithEvents field.
    ''' </summary>
    Private WithEvents btiCategoryMenu As ButtonItem
#End Region

    ''' <summary>
    ''' Appends the entries in a fixed order: twenty-one lookup-backed entries, one entry captioned
    ''' "-", then seven more lookup-backed entries, 29 in all. Block order is menu order. Nothing
    ''' clears SubItems first and nothing checks for an existing entry, so a second call appends a
    ''' second full set, each with its own handler, and a click on any of them still reaches
    ''' CategoryMenuItem_Click.
    ''' </summary>
    Private Sub LoadCategoryMenuItems()
        ' Reused for every entry. In each block, AddHandler and SubItems.Add must come after that
        ' block's New, or they would act on the previous entry a second time.
        Dim CurrentButtonItem As ButtonItem
        ' The caption for each entry comes from this lookup, keyed by the number shown; the code
        ' only tests whether the result is an empty string.
        Dim CurrentClassInfo As String = W8MPCL.GetClassInfoFromClassID.GetClassName(2412)
        ' IIf returns Object and evaluates both branches, so CStr is needed to pass a String
        ' caption. Worked case: if the lookup for 2412 returns "", the caption becomes
        ' "Information"; any other string is used as it is. In Visual Basic, Nothing = "" is True,
        ' so a Nothing result also falls back to the default. The first argument becomes the
        ' item's Name, which the click handler uses as the row key, so changing it changes the key
        ' that lands in the list.
        CurrentButtonItem = New ButtonItem("c047dc48bc446dddbd65f615a714b384f", CStr(IIf(CurrentClassInfo = "", "Information", CurrentClassInfo)))
        ' The handler stays attached for the life of the item, since nothing here removes it.
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        ' Each Add places the entry after all earlier ones, which keeps the menu order equal to
        ' the block order of this method.
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(2572)
        ' Same pattern with ID 2572 and fallback "Department"; the blocks differ only in ID, Name
        ' and fallback caption, so a new entry is added by copying a block and changing those
        ' three.
        CurrentButtonItem = New ButtonItem("b20034ef1f99b6c5de44f6b0fd2da8ad2", CStr(IIf(CurrentClassInfo = "", "Department", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(2745)
        CurrentButtonItem = New ButtonItem("b469bae320da41095ff16be746cdffdae", CStr(IIf(CurrentClassInfo = "", "Manufactory", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(2905)
        CurrentButtonItem = New ButtonItem("dc7b71dc395a348cdd79da06009223cbe", CStr(IIf(CurrentClassInfo = "", "Types", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(3106)
        CurrentButtonItem = New ButtonItem("df1b5263752ef4eac88fa4cfe2c15ad7f", CStr(IIf(CurrentClassInfo = "", "Units", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(3295)
        CurrentButtonItem = New ButtonItem("d370406f725454ca39d788ad867d00647", CStr(IIf(CurrentClassInfo = "", "Sub-unit", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(3474)
        CurrentButtonItem = New ButtonItem("d856398ba3686432285a256b0fb9117de", CStr(IIf(CurrentClassInfo = "", "Operating Status", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(3657)
        CurrentButtonItem = New ButtonItem("d3e5a7903ee75445c97b93409a0fcf403", CStr(IIf(CurrentClassInfo = "", "Power Supply", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(3844)
        CurrentButtonItem = New ButtonItem("d0fd406de3ad04317b23b100ae2119a9a", CStr(IIf(CurrentClassInfo = "", "Police", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(4031)
        CurrentButtonItem = New ButtonItem("dcd3f4768ad8f4c619c2a096e04e7caf9", CStr(IIf(CurrentClassInfo = "", "Administration Info", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(4234)
        CurrentButtonItem = New ButtonItem("fafa399c2e2274cd699bd0533a6778b0b", CStr(IIf(CurrentClassInfo = "", "Console", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(4427)
        CurrentButtonItem = New ButtonItem("a977c192a0b2d4bfeb9f1fc7ec344320f", CStr(IIf(CurrentClassInfo = "", "Operating Software", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(4616)
        CurrentButtonItem = New ButtonItem("ab139b4d6bb854c3f868ea4ac02ca016f", CStr(IIf(CurrentClassInfo = "", "Industry Sector", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(4813)
        CurrentButtonItem = New ButtonItem("d67adc49936c04b94b30accedf74485ad", CStr(IIf(CurrentClassInfo = "", "Ward", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(4992)
        CurrentButtonItem = New ButtonItem("a95507d6ee54148508d43906d3ea10455", CStr(IIf(CurrentClassInfo = "", "Computer", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(5193)
        CurrentButtonItem = New ButtonItem("c31eda2c324304dde836d8d7fb3f2d5e3", CStr(IIf(CurrentClassInfo = "", "Monitor", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(5384)
        CurrentButtonItem = New ButtonItem("b8ea222e835634cc99c5991e2145a7ac5", CStr(IIf(CurrentClassInfo = "", "Server", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(5559)
        CurrentButtonItem = New ButtonItem("c74f92531abe641b2ae079ac81fbe2975", CStr(IIf(CurrentClassInfo = "", "Printer", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(5746)
        CurrentButtonItem = New ButtonItem("cb993cddb616b4efea227c3d4c0b66654", CStr(IIf(CurrentClassInfo = "", "Switch", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(5941)
        CurrentButtonItem = New ButtonItem("b94966775dffa4c93a838d30230b958d2", CStr(IIf(CurrentClassInfo = "", "Firewall", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(6124)
        CurrentButtonItem = New ButtonItem("ac84431691d884409ac5f3c12f01f9546", CStr(IIf(CurrentClassInfo = "", "IP Camera", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentButtonItem = New ButtonItem("SepaxItem3000", "-")
        ' The "-" entry skips the lookup but gets the same handler as the rest, so clicking it
        ' runs CategoryMenuItem_Click and adds a row keyed "SepaxItem3000" with the text "-".
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(6431)
        ' The seven entries after the "-" entry follow the same fallback rule as the first
        ' twenty-one.
        CurrentButtonItem = New ButtonItem("a4ef8c37882554f1f89a2b90c928483b8", CStr(IIf(CurrentClassInfo = "", "Main Menu", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(6608)
        CurrentButtonItem = New ButtonItem("ac0ad60a6727447fa85210dd0b64aa3ad", CStr(IIf(CurrentClassInfo = "", "Permission", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(6807)
        ' This and the next four entries share the SepaxItem naming pattern with the "-" entry but
        ' still take their captions from the lookup. The Name, not the caption, becomes the row
        ' key: for example, "SepaxItem4000" with the text "Users" when the lookup for 6807 is
        ' empty.
        CurrentButtonItem = New ButtonItem("SepaxItem4000", CStr(IIf(CurrentClassInfo = "", "Users", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(6967)
        CurrentButtonItem = New ButtonItem("SepaxItem5000", CStr(IIf(CurrentClassInfo = "", "Application Usage", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(7148)
        CurrentButtonItem = New ButtonItem("SepaxItem6000", CStr(IIf(CurrentClassInfo = "", "Network Drive Mapping", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(7341)
        CurrentButtonItem = New ButtonItem("SepaxItem7000", CStr(IIf(CurrentClassInfo = "", "Action Log", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
        '==================================================================================================================================================================
        CurrentClassInfo = W8MPCL.GetClassInfoFromClassID.GetClassName(7534)
        ' Appended last, so it sits at the bottom of the menu.
        CurrentButtonItem = New ButtonItem("SepaxItem8000", CStr(IIf(CurrentClassInfo = "", "System Error Log", CurrentClassInfo)))
        AddHandler CurrentButtonItem.Click, AddressOf CategoryMenuItem_Click
        btiCategoryMenu.SubItems.Add(CurrentButtonItem)
    End Sub

    ''' <summary>
    ''' Handles every category entry. The clicked entry is known only by its sender: its caption
    ''' and name are kept, and it is added to the list as a row whose key is the name.
    ''' </summary>
    Private Sub CategoryMenuItem_Click(sender As Object, e As EventArgs)
        ' CType throws InvalidCastException if the sender is not a ButtonItem.
        ' LoadCategoryMenuItems attaches this handler only to ButtonItem instances it creates, so
        ' the sender is one of those.
        Dim ClickedButtonItem As ButtonItem = CType(sender, ButtonItem)
        ' The caption read here is whatever LoadCategoryMenuItems chose: the lookup result, or the
        ' fallback text when that was empty.
        cStr_SystemItemName = ClickedButtonItem.Text
        ' Both values are overwritten on every click, so they describe the most recently clicked
        ' entry, not every entry added to the list.
        cStr_SystemItemCLASSID = ClickedButtonItem.Name
        ' Nothing checks whether a row with this key already exists, so clicking the same entry
        ' twice adds two rows. The key argument is the item's Name, the text argument is its
        ' caption, and the third argument is passed as -1.
        ComputerList.Items.Add(cStr_SystemItemCLASSID, cStr_SystemItemName, -1)
    End Sub

End Class
