Imports Dbi.WinControl.ExplorerBar
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds a screen position. As a Point structure it starts at (0, 0) and is never Nothing, so
    ''' code that reads it before any assignment gets the origin instead of an error.
    ''' </summary>
    Dim tipAt As Point
    ''' <summary>
    ''' Starts as False, because Visual Basic initialises Boolean fields that way. Any reader sees
    ''' False until something in the form sets it.
    ''' </summary>
    Dim itemDropped As Boolean
    ''' <summary>
    ''' Set to 0 explicitly, which matches the Integer default, so the field starts at zero either
    ''' way.
    ''' </summary>
    Dim listSelected As Integer = 0

    ''' <summary>
    ''' Runs InitializeComponent before anything else. The WithEvents control fields below stay
    ''' Nothing until they are assigned, so any setup added to this constructor must come after that
    ''' call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure MyBase.Dispose runs even if disposing the child components
        ' throws. That way the form's own window handle and base resources are still released.
        Try
            ' disposing is False when the call comes from the finalizer, where other managed
            ' objects may already be gone, so the container is only disposed on an explicit
            ' Dispose. The container can also be Nothing, which the IsNot check guards against.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passes the same flag on, so the base Form applies the same explicit-versus-finalizer
            ' split to its own cleanup.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DbiExplorerListContacts As dbiExplorerList
    Friend WithEvents TreeView1 As TreeView
    Friend WithEvents ImageListOL24 As ImageList
    Friend WithEvents DbiExplorerListTasks As dbiExplorerList
    Friend WithEvents DbiExplorerListShortcuts As dbiExplorerList
    Friend WithEvents DbiExplorerListFolders As dbiExplorerList
    Friend WithEvents ImageListOL20 As ImageList
    Friend WithEvents ImageListOL26 As ImageList
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents RadioButton8 As RadioButton
    Friend WithEvents RadioButton9 As RadioButton
    Friend WithEvents RadioButton10 As RadioButton
    Friend WithEvents RadioButton6 As RadioButton
    Friend WithEvents RadioButton7 As RadioButton
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents RadioButton11 As RadioButton
    Friend WithEvents RadioButton12 As RadioButton
    Friend WithEvents RadioButton13 As RadioButton
    Friend WithEvents RadioButton14 As RadioButton
    Friend WithEvents RadioButton15 As RadioButton
    Friend WithEvents RadioButton16 As RadioButton
    Friend WithEvents RadioButton17 As RadioButton
    Friend WithEvents Label22 As Label
    Friend WithEvents RadioButton18 As RadioButton
    Friend WithEvents RadioButton19 As RadioButton
    Friend WithEvents RadioButton20 As RadioButton
    Friend WithEvents Label23 As Label
    Friend WithEvents TreeView2 As TreeView
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents TreeView3 As TreeView
    ''' <summary>
    ''' A ToolTip is a component, not a control, so it has no place in any tab's Controls
    ''' collection. It shows text for other controls instead of drawing itself.
    ''' </summary>
    Friend WithEvents ToolTipOL As ToolTip
    Friend WithEvents Label34 As Label
    Friend WithEvents PictureBoxDragMe As PictureBox
    Friend WithEvents Label37 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label35 As Label
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents Label36 As Label
    Friend WithEvents DbiExplorerBar1 As dbiExplorerBar
    Friend WithEvents Label38 As Label
    Friend WithEvents ImageListFrames As ImageList
    Friend WithEvents Label39 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents DbiExplorerList14 As dbiExplorerList
    Friend WithEvents DbiExplorerList15 As dbiExplorerList
    Friend WithEvents DbiExplorerList16 As dbiExplorerList
    Friend WithEvents DbiExplorerList17 As dbiExplorerList
    Friend WithEvents DbiExplorerList18 As dbiExplorerList
    Friend WithEvents Label50 As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents imageListOutlook365 As ImageList
    Friend WithEvents imageListOutlook36516 As ImageList
    Friend WithEvents DbiExplorerListNotes As dbiExplorerList
    ''' <summary>
    ''' MonthCalendar raises its own date-selection events. Handlers attach to it through the
    ''' WithEvents field like any other control here.
    ''' </summary>
    Friend WithEvents MonthCalendar1 As MonthCalendar
    ''' <summary>
    ''' A PropertyGrid edits whichever object its SelectedObject points to, reading and writing that
    ''' object's public properties through reflection. Changes made in the grid take effect on the
    ''' target object immediately.
    ''' </summary>
    Friend WithEvents PropertyGridExplorerBar As PropertyGrid
End Class
