Option Strict On

Imports Dbi
Imports Dbi.WinControl
Imports Dbi.WinControl.List

''' <summary>
''' Builds a six-column grid in which each row's checkbox decides which of two text cells may be
''' edited, and keeps those two cells' texts in step with the box. Load fills the columns and rows.
''' A double-click calls EditCell, and both edit events then ask CanWeEditCell. InitializeCellEdit
''' blocks editing silently, while BeforeCellEdit blocks it and shows a warning. CheckClick rewrites
''' the two text cells whenever the box changes, so the "Skip Me" text always sits in the blocked
''' cell.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        With dbiList1
            'To work on a conditional basis, LabelEdit has to be already set to True.
            .LabelEdit = True
            'EditAutoNavigate has to be set to True if you want the Enter keystroke to move to the next row.
            .EditAutoNavigate = True

            'FocusBorder = False is required to prevent the edit box flickering when moving between white and edit cells.
            .FocusBorder = False

            'Set the text box border style to one that collapses the physical border.
            .TextBox.BorderStyle = BorderStyle.FixedSingle

            .ListType = enumListType.ListGrid
            .VertGridLines = True
            .DisplayHeader = True
            .DisplayTitle = False

        End With

        Dim objCol As dbiColumnItem
        ' The loop counter is 1-based, but cells are read by 0-based index, so column 2 here
        ' becomes cell 1 (the checkbox), column 3 becomes cell 2 and column 4 becomes cell 3.
        For index As Integer = 1 To 6
            objCol = New dbiColumnItem("Column " & index.ToString)
            objCol.Width = 100

            ' Only this column is a checker. GetCellChecked(1) in the handlers depends on it
            ' staying second.
            If index = 2 Then
                objCol.DataType = enumDataType.Checker
                objCol.Format.CheckBox = enumCheckBox.y_n_Initcap_Val
                objCol.Text = "CheckBox"
            End If

            If index = 3 Then objCol.Text = "Checked"

            If index = 4 Then objCol.Text = "No Check"

            Me.dbiList1.Columns.Add(objCol)
        Next

        Dim objNode As dbiNodeItem
        For index As Integer = 1 To 5
            'Cell editing is allowed or blocked based on the checked state of each node item.
            'If the checkbox is checked, the "Checked" column shouldn't be editable.
            'If the checkbox is not checked, the "No Check" column shouldn't be editable.
            objNode = New dbiNodeItem("Item " & index.ToString & "a;True;Skip Me;4;5;6")
            Me.dbiList1.Items.Add(objNode)
            ' The "b" rows mirror the "a" rows, which gives ten rows alternating checked and
            ' unchecked, with "Skip Me" in cell 3.
            objNode = New dbiNodeItem("Item " & index.ToString & "b;False;3;Skip Me;5;6")
            Me.dbiList1.Items.Add(objNode)
        Next

    End Sub

    ''' <summary>
    ''' The InitializeCellEdit event occurs before cell editing has been initiated by the user.
    ''' At this point it is still possible to set AllowEdit to False and prevent editing from occuring.
    ''' </summary>
    Private Sub dbiList1_InitializeCellEdit(ByVal sender As Object, ByVal e As Dbi.WinControl.InitializeCellEditEventArgs) Handles dbiList1.InitializeCellEdit
        If Not CanWeEditCell(e.NodeItem, e.ColumnIndex) Then
            e.AllowEdit = False
        End If
    End Sub

    ''' <summary>
    ''' The BeforeCellEdit event is called just before cell editing is initiated.
    ''' It is still possible to prevent editing from occuring after the InitializeCellEdit event is called.
    ''' </summary>
    Private Sub dbiList1_BeforeCellEdit(ByVal sender As Object, ByVal e As Dbi.WinControl.BeforeCellEditEventArgs) Handles dbiList1.BeforeCellEdit
        If CanWeEditCell(e.NodeItem, e.ColumnIndex) Then

            ' Only cells that are allowed get the shifted edit box: 13 pixels lower and 23 pixels
            ' high. Blocked cells keep the geometry they arrived with.
            e.Y += 13
            e.Height = 23

        Else
            e.AllowEdit = False
            System.Windows.Forms.MessageBox.Show("You are attempting to edit a cell that cannot be edited due to the checked state of its node item's checkbox.", "Invalid Cell")
        End If

    End Sub

    ''' <summary>
    ''' Synch the associated other column's value with the checked state of the current node item.
    ''' </summary>
    Private Sub dbiList1_CheckClick(ByVal sender As Object, ByVal e As Dbi.WinControl.CheckEventArgs) Handles dbiList1.CheckClick
        ' The texts written here match the initial "a" and "b" rows. Ticking a "b" row turns cell
        ' 2 from "3" into "Skip Me" and cell 3 from "Skip Me" into "4".
        If e.NodeItem.GetCellChecked(1) Then
            e.NodeItem.SetCellText(2, "Skip Me")
            e.NodeItem.SetCellText(3, "4")
        Else
            e.NodeItem.SetCellText(3, "Skip Me")
            e.NodeItem.SetCellText(2, "3")
        End If
    End Sub

    ''' <summary>
    ''' Initiate cell editing.
    ''' </summary>
    Private Sub dbiList1_NodeDoubleClick(ByVal sender As Object, ByVal e As Dbi.WinControl.NodeDoubleClickEventArgs) Handles dbiList1.NodeDoubleClick
        ' The only call to EditCell in this form, so double-clicking is the only way editing
        ' starts here.
        Me.dbiList1.EditCell(e.NodeItem, e.ColumnItem)
    End Sub

    ''' <summary>
    ''' The state of the checkbox determines which text column can be edited.  If the checkbox is checked, column 2 cannot be edited.
    ''' If the checkbox is not checked, column 3 cannot be edited.
    ''' </summary>
    Private Function CanWeEditCell(ByVal objNode As dbiNodeItem, ByVal nColumn As Integer) As Boolean

        ' The result starts as True, so only two cases block editing: checked with cell 2, and
        ' unchecked with cell 3. For example, on "Item 1b" (unchecked), column 3 returns False
        ' while columns 2, 4, 5 and 6 return True.
        Dim blnCanEdit As Boolean = True

        If objNode.GetCellChecked(1) And nColumn = 2 Then
            blnCanEdit = False
        End If

        If objNode.GetCellChecked(1) = False And nColumn = 3 Then
            blnCanEdit = False
        End If

        Return blnCanEdit

    End Function

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Me.Close()
    End Sub

    Private Sub ButtonFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFeatures.Click
        ' Opens the vendor's feature page with the shell's default handler for the address.
        System.Diagnostics.Process.Start("https://www.componentvendor.example/ComponentPage_dbiList.aspx")
    End Sub

End Class
