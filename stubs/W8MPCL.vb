' Stand-in for W8MPCL, an outside library that no registry serves.
' It holds only the members that ComputerManager calls.
Imports System.ComponentModel
Imports System.Diagnostics
Imports DevComponents.DotNetBar
Imports Microsoft.Win32

Namespace W8MPCL

    Public Class MyClsIcon
        ''' <summary>
        ''' The index-th icon of file, 32 px when large, else 16 px. An icon file holds one icon, at
        ''' index 0; where file holds no icon that can be read here, a blank icon of that size.
        ''' </summary>
        Public Shared Function ExtractIcons(file As String, index As Integer, large As Boolean) As Icon
            Dim size As Integer = If(large, 32, 16)
            Dim image As New Bitmap(size, size)
            If index = 0 AndAlso IO.File.Exists(file) Then
                Try
                    image = New Bitmap(New Icon(file, size, size).ToBitmap(), size, size)
                Catch ex As ArgumentException
                End Try
            End If
            Return Icon.FromHandle(image.GetHicon())
        End Function
    End Class

    Public Class DetectWindowsVersion
        ''' <summary>True on Windows 8 (6.2) or later, and on Unix, where Mono's Windows Forms stands in for Windows.</summary>
        Public Shared Function WindowsVersionOK() As Boolean
            Dim os As OperatingSystem = Environment.OSVersion
            Return os.Platform = PlatformID.Unix OrElse
                (os.Platform = PlatformID.Win32NT AndAlso os.Version >= New Version(6, 2))
        End Function
    End Class

    Public Class InstanceRunning
        ''' <summary>True when another process of this program (same process name) is running.</summary>
        Public Shared Function InstanceRunning() As Boolean
            Dim current As Process = Process.GetCurrentProcess()
            If Process.GetProcessesByName(current.ProcessName).Length > 1 Then Return True
            ' Under Mono another instance goes by the runtime's name: its command line starts the
            ' runtime and names the program.
            For Each other As Process In Process.GetProcesses()
                Try
                    Dim arguments As String() = IO.File.ReadAllText("/proc/" & other.Id & "/cmdline").Split(ChrW(0))
                    If other.Id <> current.Id AndAlso IO.Path.GetFileName(arguments(0)).StartsWith("mono") AndAlso
                        arguments.Any(Function(argument) IO.Path.GetFileName(argument) = current.ProcessName & ".exe") Then Return True
                Catch ex As IO.IOException
                End Try
            Next
            Return False
        End Function
    End Class

    Public Class RegisterPWDOK
        ''' <summary>
        ''' Set only by a test's own call, so that tests begin behind the registration check.
        ''' Nothing in the program sets it.
        ''' </summary>
        Public Shared Property PassedForTests As Boolean

        ''' <summary>
        ''' The registration check. No key exists for this copy: it shows the registration prompt
        ''' and answers False.
        ''' </summary>
        Public Shared Function RegisteredAndPasswordOK(owner As IWin32Window) As Boolean
            If PassedForTests Then Return True
            MessageBox.Show(owner, "This copy is not registered.", "Registration", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End Function
    End Class

    Public Class DotNetBarColorSchemeType
        ''' <summary>Gives the style manager the desktop's colour scheme.</summary>
        Public Shared Sub SetDotNetBarColorSchemeStyle(manager As StyleManager)
            manager.ColorScheme = SystemColors.Highlight
        End Sub
    End Class

    ''' <summary>
    ''' Right-clicking a row of the list opens a menu of the commands, in their order, with their
    ''' text and image; choosing one raises that command's Click. Where there is no row, no menu opens.
    ''' </summary>
    Public Class CreateDevContextMenu
        Private ReadOnly list As ListView
        Private ReadOnly commands As ButtonItem()

        ''' <param name="extra">No caller passes one; Nothing means none.</param>
        Public Sub New(list As ListView, panel As ItemPanel, extra As Object, commands As ButtonItem())
            Me.list = list
            Me.commands = commands
        End Sub

        Public Sub ContextMenuFromItemPanelForListViewItem()
            Dim menu As New ContextMenuStrip()
            For Each command As ButtonItem In commands
                menu.Items.Add(command.Text, command.Image, Sub() command.PerformClick())
            Next
            AddHandler menu.Opening, Sub(sender As Object, e As CancelEventArgs)
                                         Dim point As Point = list.PointToClient(Cursor.Position)
                                         e.Cancel = list.GetItemAt(point.X, point.Y) Is Nothing
                                     End Sub
            list.ContextMenuStrip = menu
        End Sub
    End Class

    Public Class ShowHelpTip
        ''' <summary>Gives each help balloon that is about to show the information icon beside its caption.</summary>
        Public Shared Sub BalloonTip_BalloonDisplaying(sender As Object, e As EventArgs)
            CType(sender, BalloonTip).CaptionIcon = ToolTipIcon.Info
        End Sub
    End Class

    Public Class GetClassInfoFromClassID
        ''' <summary>
        ''' The name registered for that class: the default value of HKEY_CLASSES_ROOT\CLSID\classID,
        ''' Nothing where the class is not registered.
        ''' </summary>
        Public Shared Function GetClassName(classID As String) As String
            Using key As RegistryKey = Registry.ClassesRoot.OpenSubKey("CLSID\" & classID)
                Return If(key Is Nothing, Nothing, CStr(key.GetValue("")))
            End Using
        End Function
    End Class

End Namespace
