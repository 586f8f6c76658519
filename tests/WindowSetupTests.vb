Imports System.Reflection
Imports Microsoft.Win32

Public Class WindowSetupTests

    ''' <summary>
    ''' Both keys lie under HKEY_CURRENT_USER; the form is expected to read saved search locations
    ''' and their tick states from them.
    ''' </summary>
    Const SearchLocationsKey As String = "Software\ComputerManager\SearchLocations"
    Const SettingsKey As String = "Software\ComputerManager\Settings"

    Public Sub New()
        W8MPCL.RegisterPWDOK.PassedForTests = True
    End Sub

    ''' <summary>
    ''' Single fails unless exactly one check box carries that text, so a missing or duplicated
    ''' location fails the calling test.
    ''' </summary>
    Private Shared Function Location(form As frmMain, name As String) As CheckBox
        Return form.ccbFilters.CheckBoxItems.Single(Function(box) box.Text = name)
    End Function

    <Fact>
    Public Sub ShowingTheWindowSetsUpFiltersContextMenuAndMarksItLoaded()
        Using form As New frmMain()
            form.Show()
            Assert.Equal({"ThisPC", "ControlPanel", "Desktop"}, form.ccbFilters.Items.Cast(Of String)())
            Assert.Equal({True, False, False}, form.ccbFilters.CheckBoxItems.Select(Function(box) box.Checked))
            ' bFormLoaded is private, so it is read by reflection; if the field were renamed,
            ' GetField would return Nothing and the test would fail.
            Assert.True(CBool(GetType(frmMain).GetField("bFormLoaded", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)))
            Assert.Equal({"Framing", "Refresh", "Remove"},
                         form.ComputerList.ContextMenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(item) item.Text))
        End Using
    End Sub

    <Fact>
    Public Sub SavedLocationsAreAddedUntickedAndSavedStatesApplied()
        Try
            ' Written before the form is built so that Load finds them; each value's name becomes
            ' a location's text and its data the Tag.
            Using locations As RegistryKey = Registry.CurrentUser.CreateSubKey(SearchLocationsKey),
                  settings As RegistryKey = Registry.CurrentUser.CreateSubKey(SettingsKey)
                locations.SetValue("Projects", "/home/projects")
                locations.SetValue("Music", "/home/music")
                ' A DWord of 1 under Settings ticks Projects; Music has no such value, so it stays
                ' unticked.
                settings.SetValue("Projects", 1, RegistryValueKind.DWord)
            End Using
            Using form As New frmMain()
                form.Show()
                Assert.True(Location(form, "Projects").Checked)
                Assert.Equal("/home/projects", Location(form, "Projects").Tag)
                Assert.False(Location(form, "Music").Checked)
                ' Nothing saved for ThisPC: it keeps the state that Load gave it.
                Assert.True(Location(form, "ThisPC").Checked)
            End Using
        Finally
            ' Runs even when an assertion fails; False stops DeleteSubKeyTree from throwing if the
            ' tree is absent.
            Registry.CurrentUser.DeleteSubKeyTree("Software\ComputerManager", False)
        End Try
    End Sub

End Class
