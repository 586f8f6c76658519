Imports Microsoft.Win32

Public Class CategoryMenuTests

    Public Sub New()
        ' Lets RegisteredAndPasswordOK answer True without showing its message box, so each test
        ' in this class starts past the registration check.
        W8MPCL.RegisterPWDOK.PassedForTests = True
    End Sub

    <Fact>
    Public Sub AnalyzeListHoldsTheCategoriesAndChoosingOneAddsARow()
        Using form As New frmMain()
            form.Show()
            ' Assert.Equal compares the two sequences item by item, so the order and the "-" entry
            ' are checked as well as every caption.
            Assert.Equal({"Information", "Department", "Manufactory", "Types", "Units", "Sub-unit", "Operating Status",
                          "Power Supply", "Police", "Administration Info", "Console", "Operating Software", "Industry Sector",
                          "Ward", "Computer", "Monitor", "Server", "Printer", "Switch", "Firewall", "IP Camera", "-",
                          "Main Menu", "Permission", "Users", "Application Usage", "Network Drive Mapping", "Action Log",
                          "System Error Log"},
                         form.ButtonItem4.SubItems.Select(Function(item) item.Text))
            ' PerformClick raises the Printer entry's Click as a user's choice would;
            ' Assert.Single then fails unless the list holds exactly one row.
            CType(form.ButtonItem4.SubItems.Single(Function(item) item.Text = "Printer"), DevComponents.DotNetBar.ButtonItem).PerformClick()
            Dim row As ListViewItem = Assert.Single(form.ComputerList.Items.Cast(Of ListViewItem)())
            Assert.Equal("Printer", row.Text)
            Assert.Equal("c74f92531abe641b2ae079ac81fbe2975", row.Name)
        End Using
    End Sub

    <Fact>
    Public Sub ARegisteredClassNameReplacesTheDefaultCaptionEvenIfOnlySpaces()
        ' Recorded so that cleanup removes CLSID only when this test created it, leaving an
        ' existing key in place.
        Dim classesKeyExisted As Boolean = Registry.ClassesRoot.OpenSubKey("CLSID") IsNot Nothing
        Try
            Registry.ClassesRoot.CreateSubKey("CLSID\2412").SetValue("", "Registered information")
            Registry.ClassesRoot.CreateSubKey("CLSID\2572").SetValue("", "   ")
            Using form As New frmMain()
                form.Show()
                Assert.Equal("Registered information", form.ButtonItem4.SubItems(0).Text)
                ' A value of only spaces still replaces the default caption, which would otherwise
                ' be Department.
                Assert.Equal("   ", form.ButtonItem4.SubItems(1).Text)
                ' No key was written for the third entry, so it keeps its default caption.
                Assert.Equal("Manufactory", form.ButtonItem4.SubItems(2).Text)
            End Using
        Finally
            ' The False argument stops DeleteSubKey from throwing when the key is gone; this runs
            ' even after a failed assertion.
            Registry.ClassesRoot.DeleteSubKey("CLSID\2412", False)
            Registry.ClassesRoot.DeleteSubKey("CLSID\2572", False)
            If Not classesKeyExisted Then Registry.ClassesRoot.DeleteSubKey("CLSID", False)
        End Try
    End Sub

End Class
