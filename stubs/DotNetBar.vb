' Stand-in for DevComponents.DotNetBar, an outside library that no registry serves.
' It holds only the members that ComputerManager calls; DotNetBar's renderer is not rebuilt.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eOrientation
        Vertical
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
    End Enum

    Public Enum eButtonStyle
        ImageAndText
    End Enum

    Public Enum eHotTrackingStyle
        Color
    End Enum

    Public Enum eMenuVisibility
        VisibleAlways
    End Enum

    ''' <summary>The background settings of an ItemPanel.</summary>
    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
    End Class

    ''' <summary>An entry of an ItemPanel or of a button's drop-down.</summary>
    Public Class BaseItem
        Public Property Name As String
        Public Property Text As String
        Public Property BeginGroup As Boolean
    End Class

    Public Class ButtonItem
        Inherits BaseItem

        Public Event Click As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(name As String, text As String)
            Me.Name = name
            Me.Text = text
        End Sub

        Public Property AutoExpandOnClick As Boolean
        Public Property ButtonStyle As eButtonStyle
        Public Property Cursor As Cursor
        Public Property ForeColor As Color
        Public Property HotFontUnderline As Boolean
        Public Property HotForeColor As Color
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property Image As Image
        Public Property Tooltip As String
        Public ReadOnly Property SubItems As New List(Of BaseItem)

        ''' <summary>Raises Click, as a click on the item does.</summary>
        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The settings of a TextBoxItem's own button.</summary>
    Public Class TextBoxItemButton
        Public Property Text As String
        Public Property Visible As Boolean
    End Class

    Public Class TextBoxItem
        Inherits BaseItem

        Public ReadOnly Property ButtonCustom As New TextBoxItemButton
        Public Property WatermarkColor As Color
    End Class

    Public Class ControlContainerItem
        Inherits BaseItem

        Public Property AllowItemResize As Boolean
        Public Property Control As Control
        Public Property MenuVisibility As eMenuVisibility
    End Class

    Public Class ItemPanel
        Inherits Panel

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public ReadOnly Property Items As New List(Of BaseItem)
        Public Property ItemSpacing As Integer
        Public Property LayoutOrientation As eOrientation
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class StyleManager
        Inherits Component

        ''' <summary>The colour that the styled controls take.</summary>
        Public Property ColorScheme As Color
    End Class

    ''' <summary>
    ''' Keeps a caption and a text for each control; when the mouse rests on that control it raises
    ''' BalloonDisplaying and then shows them in a balloon.
    ''' </summary>
    Public Class BalloonTip
        Inherits Component

        Public Event BalloonDisplaying As EventHandler

        ''' <summary>The icon shown beside the caption; a BalloonDisplaying handler may set it.</summary>
        Public Property CaptionIcon As ToolTipIcon

        Private ReadOnly captions As New Dictionary(Of Control, String)
        Private ReadOnly texts As New Dictionary(Of Control, String)
        Private ReadOnly balloon As New ToolTip With {.IsBalloon = True}

        Public Sub SetBalloonCaption(control As Control, caption As String)
            Watch(control)
            captions(control) = caption
        End Sub

        Public Sub SetBalloonText(control As Control, text As String)
            Watch(control)
            texts(control) = text
        End Sub

        Private Sub Watch(control As Control)
            If Not captions.ContainsKey(control) AndAlso Not texts.ContainsKey(control) Then
                AddHandler control.MouseHover, AddressOf ShowBalloon
            End If
        End Sub

        Private Sub ShowBalloon(sender As Object, e As EventArgs)
            Dim control As Control = CType(sender, Control)
            Dim caption As String = "", text As String = ""
            RaiseEvent BalloonDisplaying(Me, EventArgs.Empty)
            captions.TryGetValue(control, caption)
            texts.TryGetValue(control, text)
            balloon.ToolTipTitle = If(caption, "")
            balloon.ToolTipIcon = CaptionIcon
            balloon.Show(If(text, ""), control, control.Width \ 2, control.Height)
        End Sub
    End Class

End Namespace
