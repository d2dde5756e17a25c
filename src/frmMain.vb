Imports Windows7.DesktopIntegration
Imports DevComponents.DotNetBar
Imports System.Windows.Forms
Imports System.IO
Imports System.Security.Permissions
Imports System.Drawing
Imports Microsoft.Win32
Imports System.Media
Imports System.Runtime.InteropServices
Imports DevComponents.AdvTree
Imports W7MPCL
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls. If one of these fields is assigned
    ''' a new control, its handlers move to the new instance.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txbTitle As System.Windows.Forms.TextBox
    Friend WithEvents GBEdit As System.Windows.Forms.GroupBox
    Friend WithEvents txbPath As System.Windows.Forms.TextBox
    Friend WithEvents txbParameter As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnChangeIcon As System.Windows.Forms.Button
    Friend WithEvents btnEditFindPath As System.Windows.Forms.Button
    Friend WithEvents nudTotalAllowNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents BarStatus As DevComponents.DotNetBar.Bar
    Friend WithEvents LIItemNum As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LIAllowableNum As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents BISave As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanEdit As System.Windows.Forms.Panel
    Friend WithEvents lbiJumpListName As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ControlContainerItem3 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents PanList As System.Windows.Forms.Panel
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents cbiAllJumpList As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents btiCreateAnotherJumpList As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiDeleteJumpList As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiBackup As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiRestore As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btiExit As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents itpCommand As DevComponents.DotNetBar.ItemPanel
    Friend WithEvents biAddGroup As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddFile As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddFolder As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddURL As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddStartMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddSysFolder As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddSystemCommand As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biAddCommonCommand As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biUp As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biDown As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biRemove As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents biRemoveAll As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AdvTree1 As DevComponents.AdvTree.AdvTree
    Friend WithEvents CHTitle As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents CHPath As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents CHParameter As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents CHIconLocation As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents CHIconIndex As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle2 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ColumnHeader2 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents biAddLibraryFolder As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents picHelp As System.Windows.Forms.PictureBox
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip

    ''' <summary>
    ''' A Dim at class level is Private, so this state is held per form instance.
    ''' </summary>
    Dim jumpListMgr As Windows7.DesktopIntegration.JumpListManager
    Dim selectedNode As DevComponents.AdvTree.Node
    Dim lastNode As DevComponents.AdvTree.Node
    Dim jumpListSelectedName As String
    Dim itemCount As Integer

    ''' <summary>
    ''' These initializers run before the body of Sub New, and so before InitializeComponent. Any
    ''' exception from extracting an icon stops the form from being created.
    ''' </summary>
    Dim IconLoc12159 As Bitmap = MyClsIcon.ExtractIconsByDPI(System.Environment.SystemDirectory & "\shell32.dll", 0).ToBitmap()
    Dim IconLoc5536 As Bitmap = MyClsIcon.ExtractIconsByDPI(System.Environment.SystemDirectory & "\shell32.dll", 3).ToBitmap()
    Dim IconLoc2 As Bitmap = MyClsIcon.ExtractIconsByDPI(System.Environment.SystemDirectory & "\shell32.dll", 110).ToBitmap()
    ''' <summary>
    ''' The shortcut name comes from the executable's own name. For example, App.exe in the startup
    ''' folder gives "App-Jump_List_Quick_Launcher.lnk" in that same folder. Renaming the executable
    ''' changes which shortcut file is used.
    ''' </summary>
    Dim StartMenu2Port As String = Application.StartupPath & "\" & System.IO.Path.GetFileNameWithoutExtension(Application.ExecutablePath) & "-Jump_List_Quick_Launcher.lnk"

    ''' <summary>
    ''' The Chinese line below carries the same message.
    ''' </summary>
    Private Const stConMaxAllownum As String = "Reached the maximum number, you can increase the maximum allowable number!"
    '已到达可允许的最大数目，你可以增大“最大允许数”！
    Private Const stConStatusItemCount As String = "Count: "

    Dim IsCreateNew As Boolean = False
    Dim txbPathBeforeEdit As String
    ''' <summary>
    ''' The title must contain at least one "-", or indexing (1) throws while the form is being
    ''' built. Only the text between the first and second "-" is kept, with "Portable" removed. For
    ''' example, "Tool-2.1Portable" gives "2.1".
    ''' </summary>
    Dim VersionNum As String = My.Application.Info.Title.Split("-"c)(1).Replace("Portable", "")

    ''' <summary>
    ''' Every field initializer in this class has already run when this body starts, so the controls
    ''' do not exist yet at that point.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base class still disposes the form's window and controls, even if
        ' disposing the container throws.
        Try
            ' The components container stays Nothing when the designer adds no non-visual
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "Jump List Quick Launcher " & VersionNum
    End Sub
End Class
