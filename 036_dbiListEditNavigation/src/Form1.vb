Imports System
Imports System.Drawing.Printing
Imports Dbi
Imports Dbi.WinControl
Imports Dbi.WinControl.List

''' <summary>
''' Sets up an editable six-column, twenty-row list when the window loads and moves the cell editor
''' between rows from the keyboard. Two handlers share each navigation key. EditInputKey marks the
''' key handled while the editor is open, and AfterCellEdit then reads that same key and calls
''' MoveEditUpDown to reopen the editor one visible row up or down in the same column. Both handlers
''' must test chkOverride and the key list the same way. A key that is suppressed but not acted on
''' closes the editor with no move. Double-clicking a cell opens the editor in the first place.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dbiList1.LabelEdit = True
        dbiList1.EditAutoNavigate = True
        dbiList1.FocusBorder = False
        dbiList1.TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle


        dbiList1.ListType = enumListType.PropertyList
        dbiList1.DisplayHeader = True
        dbiList1.DisplayTitle = False

        ' Add columns
        For i As Integer = 1 To 6 Step 1
            Dim NewColumn As New dbiColumnItem("Column " & i.ToString)
            dbiList1.Columns.Add(NewColumn)
        Next

        ' Add a bunch of nodes
        For i As Integer = 1 To 20 Step 1
            ' Each item string holds six semicolon-separated parts, one for each of the six
            ' columns added above.
            Dim TmpNode As New dbiNodeItem("Item " & i.ToString & ";Data 2;Data 3;Data 4;Data 5;Data 6")
            dbiList1.Items.Add(TmpNode)
        Next

        ' The loop always adds twenty items, so index 0 exists; selecting it and focusing the list
        ' lets keyboard input reach the list at once.
        dbiList1.Items(0).Selected = True
        dbiList1.Select()
    End Sub

    Private Sub dbiList1_EditInputKey(ByVal sender As Object, ByVal e As Dbi.WinControl.EditInputKeyEventArgs) Handles dbiList1.EditInputKey
        'We handle all the navigation here so turn off the default Up and Down movement.
        Dim _key As System.Windows.Forms.Keys = e.KeyData

        ' KeyData includes modifier flags, so Shift+Tab arrives as Shift Or Tab and never matches
        ' the plain Tab case.
        Select Case _key
            Case Windows.Forms.Keys.Up
                e.Handled = True
            Case Windows.Forms.Keys.Down
                e.Handled = True
            Case System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Tab
                If chkOverride.Checked = True Then
                    e.Handled = True
                End If
            Case System.Windows.Forms.Keys.Tab
                If chkOverride.Checked = True Then
                    e.Handled = True
                End If
        End Select
    End Sub

    Private Sub dbiList1_BeforeCellEdit(ByVal sender As Object, ByVal e As Dbi.WinControl.BeforeCellEditEventArgs) Handles dbiList1.BeforeCellEdit
        'We'll move the TextBox down 13 pixels to completely cover the cell
        'and then to a height of 23 to make the text vertically centered.
        e.Y += 13
        e.Height = 23
    End Sub

    Private Sub dbiList1_AfterCellEdit(ByVal sender As Object, ByVal e As Dbi.WinControl.AfterCellEditEventArgs) Handles dbiList1.AfterCellEdit
        ' With chkOverride cleared, Tab and Shift+Tab match no action here and are left to the
        ' control's own handling, the same as in EditInputKey.
        Select Case e.Key
            Case Windows.Forms.Keys.Up
                'Move edit box up one node
                MoveEditUpDown(e.NodeItem, e.ColumnItem, True)
            Case System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Tab
                If chkOverride.Checked = True Then
                    'Move edit box up one node if override is checked
                    MoveEditUpDown(e.NodeItem, e.ColumnItem, True)
                End If
            Case Windows.Forms.Keys.Down
                'Move edit box down one node
                MoveEditUpDown(e.NodeItem, e.ColumnItem, False)
            Case Windows.Forms.Keys.Tab
                If chkOverride.Checked = True Then
                    'Move edit box down one node if override is checked
                    MoveEditUpDown(e.NodeItem, e.ColumnItem, False)
                End If
        End Select
    End Sub

    Private Sub dbiList1_NodeDoubleClick(ByVal sender As Object, ByVal e As Dbi.WinControl.NodeDoubleClickEventArgs) Handles dbiList1.NodeDoubleClick
        ' This is the only place in this form that starts an edit from the mouse.
        dbiList1.EditCell(e.NodeItem, e.ColumnItem)
    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Steps the editor to the neighbouring visible row while keeping the column. When there is no
    ''' neighbour, for example a Nothing node or column, nothing is selected or edited.
    ''' </summary>
    Private Sub MoveEditUpDown(ByVal objNode As Dbi.WinControl.dbiNodeItem, ByVal objColumn As Dbi.WinControl.dbiColumnItem, ByVal bUp As Boolean)
        Dim objNextNode As Dbi.WinControl.dbiNodeItem = Nothing

        If objNode IsNot Nothing Then
            If bUp = True Then
                objNextNode = objNode.PrevVisibleNode()
            Else
                objNextNode = objNode.NextVisibleNode()
            End If

            If (objNextNode IsNot Nothing) And (objColumn IsNot Nothing) Then
                ' The row is selected before EditCell, so the highlight moves together with the
                ' editor.
                objNextNode.Selected = True
                dbiList1.EditCell(objNextNode, objColumn)
            End If
        End If
    End Sub

    Private Sub ButtonFeatures_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonFeatures.Click
        System.Diagnostics.Process.Start("https://www.listcontrols.example/ComponentPage_List.aspx")
    End Sub
End Class
