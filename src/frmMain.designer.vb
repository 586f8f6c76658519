<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 設計工具所需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents livNameSpace As System.Windows.Forms.ListView
    Friend WithEvents clhTitle As System.Windows.Forms.ColumnHeader
    Friend WithEvents clhPath As System.Windows.Forms.ColumnHeader
    Friend WithEvents clhParameter As System.Windows.Forms.ColumnHeader
    Friend WithEvents clhIconPath As System.Windows.Forms.ColumnHeader
    Friend WithEvents clhIconIndex As System.Windows.Forms.ColumnHeader
    Friend WithEvents clhType As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cbcbAddedLocation As PresentationControls.CheckBoxComboBox
    Friend WithEvents picHelp As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents clhSystemClassID As System.Windows.Forms.ColumnHeader
    Friend WithEvents clhEnabled As System.Windows.Forms.ColumnHeader
    Friend WithEvents itpButtonItem As DevComponents.DotNetBar.ItemPanel
    Friend WithEvents btiAddFile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiAddFolder As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiAddSysItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiRemove As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiRemoveAll As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents tbiParameter As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents btiEnable As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiDisable As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiDIS As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents clhSystemDefault As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents grbEdit As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnEditPath As System.Windows.Forms.Button
    Friend WithEvents btnChangeIcon As System.Windows.Forms.Button
    Friend WithEvents txbParameter As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txbPath As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txbTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chbShowInNavigationPane As System.Windows.Forms.CheckBox
    Friend WithEvents chbShowInThisPC As System.Windows.Forms.CheckBox
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
End Class
