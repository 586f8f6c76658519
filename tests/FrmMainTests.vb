' Mono's Windows Forms is set up once per process and is not safe for forms built on two threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FrmMainTests

    <Fact>
    Public Sub NewFormHoldsTheDesignedControlsWithTheirPlaceholderArt()
        ' The form is never shown, so Load does not run; only what the constructor builds is
        ' checked.
        Using form As New frmMain()
            Assert.Equal(9, form.ComputerList.Columns.Count)
            Assert.Equal("Host name", form.ComputerList.Columns(0).Text)
            ' Controls(name) finds a child by its Name, so this also checks that the list is named
            ' ComputerList and sits inside Panel3.
            Assert.Same(form.ComputerList, form.Panel3.Controls("ComputerList"))
            Assert.Equal(10, form.topPanel.Items.Count)
            Assert.Same(form.ccbFilters, form.ContainerControlItem1.Control)
            Assert.Equal(9, form.GroupBox1.Controls.Count)
            ' Only image sizes are compared, not their content.
            Assert.Equal(New Size(24, 24), form.PictureBox3.Image.Size)
            For Each item As DevComponents.DotNetBar.ButtonItem In {form.ButtonItem1, form.ButtonItem2, form.ButtonItem3,
                form.ButtonItem4, form.ButtonItem5, form.ButtonItem6, form.ButtonItem8, form.ButtonItem30}
                Assert.Equal(New Size(16, 16), item.Image.Size)
            Next
            Assert.Equal(New Size(16, 16), form.Icon.Size)
        End Using
    End Sub

End Class
