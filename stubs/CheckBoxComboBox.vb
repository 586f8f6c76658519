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
