' Stand-in for PresentationControls.CheckBoxComboBox, an outside library that no registry serves.
' It holds only the members that ComputerManager calls.

Namespace PresentationControls

    ''' <summary>How the check boxes of a CheckBoxComboBox look.</summary>
    Public Class CheckBoxProperties
        Public Property ForeColor As Color
        Public Property AutoEllipsis As Boolean
    End Class

    Public Class CheckBoxComboBox
        Inherits ComboBox

        Public Property CheckBoxProperties As New CheckBoxProperties
        Public Property DisplayMemberSingleItem As String

        Private ReadOnly checkBoxes As New List(Of CheckBox)
        Private ReadOnly checkBoxList As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown,
            .WrapContents = False, .BackColor = SystemColors.Window}
        Private ReadOnly checkBoxDropDown As New ToolStripDropDown

        Public Sub New()
            checkBoxDropDown.Items.Add(New ToolStripControlHost(checkBoxList) With {.Margin = Padding.Empty})
        End Sub

        ''' <summary>Shows the check boxes in place of the plain drop-down list.</summary>
        Protected Overrides Sub OnDropDown(e As EventArgs)
            MyBase.OnDropDown(e)
            BeginInvoke(New MethodInvoker(AddressOf ShowCheckBoxes))
        End Sub

        Private Sub ShowCheckBoxes()
            DroppedDown = False
            checkBoxList.Controls.Clear()
            For Each box As CheckBox In CheckBoxItems
                box.ForeColor = CheckBoxProperties.ForeColor
                box.AutoEllipsis = CheckBoxProperties.AutoEllipsis
                box.Size = New Size(Width - 6, ItemHeight + 6)
                checkBoxList.Controls.Add(box)
            Next
            checkBoxList.Size = New Size(Width, checkBoxes.Count * (ItemHeight + 12) + 2)
            checkBoxDropDown.Items(0).Size = checkBoxList.Size
            checkBoxDropDown.Show(Me, 0, Height)
        End Sub

        ''' <summary>
        ''' One check box per entry of Items, in the same order; entries added since the last call
        ''' get theirs here. Its text is the entry's text.
        ''' </summary>
        Public ReadOnly Property CheckBoxItems As List(Of CheckBox)
            Get
                For index As Integer = checkBoxes.Count To Items.Count - 1
                    checkBoxes.Add(New CheckBox With {.Text = GetItemText(Items(index))})
                Next
                Return checkBoxes
            End Get
        End Property
    End Class

End Namespace
