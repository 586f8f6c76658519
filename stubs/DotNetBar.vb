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

    ''' <summary>
    ''' Shows its Items one under another, ItemSpacing apart, a line opening each new group: a
    ''' ButtonItem as a button with its text, image and tooltip, a TextBoxItem as an editable box
    ''' with its custom button where that is visible, a ControlContainerItem as its Control.
    ''' </summary>
    Public Class ItemPanel
        Inherits Panel

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public ReadOnly Property Items As New List(Of BaseItem)
        Public Property ItemSpacing As Integer
        Public Property LayoutOrientation As eOrientation
        Public Property Style As eDotNetBarStyle

        Private ReadOnly itemTips As New ToolTip With {.ShowAlways = True}

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim top As Integer = ItemSpacing
            For Each item As BaseItem In Items
                If item.BeginGroup Then
                    Controls.Add(New Label With {.BorderStyle = BorderStyle.Fixed3D,
                        .Bounds = New Rectangle(ItemSpacing, top, Width - 2 * ItemSpacing, 2)})
                    top += 2 + ItemSpacing
                End If
                Dim itemControl As Control = CreateItemControl(item)
                itemControl.Location = New Point(ItemSpacing, top)
                itemControl.Width = Width - 2 * ItemSpacing
                Controls.Add(itemControl)
                top = itemControl.Bottom + ItemSpacing
            Next
        End Sub

        Private Function CreateItemControl(item As BaseItem) As Control
            If TypeOf item Is ControlContainerItem Then Return CType(item, ControlContainerItem).Control
            If TypeOf item Is TextBoxItem Then
                Dim settings As TextBoxItemButton = CType(item, TextBoxItem).ButtonCustom
                Dim box As New Panel With {.Height = 24}
                box.Controls.Add(New TextBox With {.Dock = DockStyle.Fill})
                If settings.Visible Then box.Controls.Add(New Button With {.Text = settings.Text, .Dock = DockStyle.Right, .Width = 60})
                Return box
            End If
            Dim buttonItem As ButtonItem = CType(item, ButtonItem)
            Dim button As New Button With {.Text = buttonItem.Text, .Image = buttonItem.Image, .Height = 24,
                .ForeColor = buttonItem.ForeColor, .Cursor = buttonItem.Cursor, .FlatStyle = FlatStyle.Flat,
                .TextImageRelation = TextImageRelation.ImageBeforeText, .ImageAlign = ContentAlignment.MiddleLeft,
                .TextAlign = ContentAlignment.MiddleLeft}
            button.FlatAppearance.BorderSize = 0
            itemTips.SetToolTip(button, buttonItem.Tooltip)
            AddHandler button.Click, Sub() ClickButtonItem(buttonItem, button)
            Return button
        End Function

        ''' <summary>
        ''' Raises the item's Click; an item with AutoExpandOnClick drops its SubItems down as a
        ''' menu instead, and choosing an entry raises that entry's Click.
        ''' </summary>
        Private Sub ClickButtonItem(item As ButtonItem, button As Button)
            If Not item.AutoExpandOnClick Then
                item.PerformClick()
                Return
            End If
            Dim menu As New ContextMenuStrip()
            For Each subItem As ButtonItem In item.SubItems
                menu.Items.Add(New ToolStripMenuItem(subItem.Text, subItem.Image, Sub() subItem.PerformClick()))
            Next
            menu.Show(button, 0, button.Height)
        End Sub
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
        Private ReadOnly balloon As New ToolTip With {.IsBalloon = True, .ShowAlways = True}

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
            Dim caption As String = Nothing, text As String = Nothing
            RaiseEvent BalloonDisplaying(Me, EventArgs.Empty)
            captions.TryGetValue(control, caption)
            texts.TryGetValue(control, text)
            balloon.ToolTipTitle = If(caption, "")
            balloon.ToolTipIcon = CaptionIcon
            balloon.Show(If(text, ""), control, control.Width \ 2, control.Height)
        End Sub
    End Class

End Namespace
