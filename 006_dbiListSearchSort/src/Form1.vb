Imports Dbi.WinControl

Public Class Form1

    ''' <summary>
    ''' Set in the FirstDraw handler to a file in the application's startup folder before any data
    ''' is read.
    ''' </summary>
    Private xmlFilePath As String ' xml file for data for the list

    '----------------------------------------------------------------
    Private Sub DbiListSearchSort_FirstDraw(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DbiListSearchSort.FirstDraw

        xmlFilePath = Application.StartupPath & "\dbiListSearchSortDB.xml"

        ' When the file is missing, nothing is read into TestData, so the loop below adds no rows
        ' from disk.
        If System.IO.File.Exists(xmlFilePath) Then
            searchSortDB.ReadXml(xmlFilePath)
        End If

        For Each testRow As DataRow In searchSortDB.TestData.Rows

            ' The node text joins cells with semicolons in the order Text;Number;Date, which is
            ' why FindItem reads column 0 as text, 1 as number and 2 as date.
            Dim dataDate As Date = CDate(testRow("Date"))

            ' Create a node for the row and add it to the list.
            DbiListSearchSort.Items.Add(New dbiNodeItem(testRow("Text").ToString & ";" & testRow("Number").ToString & ";" & dataDate.ToShortDateString))

        Next

        ' Set the initial values for the search and sort: 
        DbiListSearchSort.Focus()
        ' Starts the list sorted by the date column, with its first row selected when there is one.
        DbiListSearchSort.Sort(2)
        If DbiListSearchSort.Items.Count > 0 Then
            DbiListSearchSort.Items.Item(0).Selected = True
            DbiListSearchSort.ScrollToNode(DbiListSearchSort.Items.Item(0))
        End If
        DbiListSearchSort.Select()

    End Sub

    '----------------------------------------------------------------
    Private Sub TextBoxSearchText_TextChanged(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
                                       Handles TextBoxSearchText.TextChanged

        ' FindItem returns the first row, in ascending order, whose text is at or after the typed
        ' text. If none is, every row sorts before it, so the code beeps and selects the last row
        ' instead.
        Dim nodeStart As Dbi.WinControl.dbiNodeItem = FindItem(0, TextBoxSearchText.Text)
        If nodeStart Is Nothing Then
            Beep()
            If DbiListSearchSort.Items.Count = 0 Then Exit Sub
            nodeStart = DbiListSearchSort.Items.Item(DbiListSearchSort.Items.Count - 1)
        End If

        ' Clear the current selected item
        DbiListSearchSort.SelectedItems.Clear()
        ' Select the node found
        nodeStart.Selected = True

        ' Scrolls the list so the chosen row shows after the selection change.
        DbiListSearchSort.EnsureVisible(nodeStart)
    End Sub

    '----------------------------------------------------------------
    Private Sub NumericUpDownSearchNumber_ValueChanged(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
                                       Handles NumericUpDownSearchNumber.ValueChanged

        ' NumericUpDown.Value is a Decimal, which sends FindItem down its numeric branch; a value
        ' above every row, such as 9999, makes it return Nothing and the last row is chosen.
        Dim nodeStart As Dbi.WinControl.dbiNodeItem = FindItem(1, NumericUpDownSearchNumber.Value)
        If nodeStart Is Nothing Then
            Beep()
            If DbiListSearchSort.Items.Count = 0 Then Exit Sub
            nodeStart = DbiListSearchSort.Items.Item(DbiListSearchSort.Items.Count - 1)
        End If

        ' Clear the current selected item
        DbiListSearchSort.SelectedItems.Clear()
        ' Select the node found
        nodeStart.Selected = True

        DbiListSearchSort.EnsureVisible(nodeStart)
    End Sub

    '----------------------------------------------------------------
    Private Sub DateTimePickerSearchDate_ValueChanged(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
                                            Handles DateTimePickerSearchDate.ValueChanged

        ' DateTimePicker.Value is a DateTime, so FindItem compares dates and ignores the time of
        ' day.
        Dim nodeStart As Dbi.WinControl.dbiNodeItem = FindItem(2, DateTimePickerSearchDate.Value)
        If nodeStart Is Nothing Then
            Beep()
            If DbiListSearchSort.Items.Count = 0 Then Exit Sub
            nodeStart = DbiListSearchSort.Items.Item(DbiListSearchSort.Items.Count - 1)
        End If

        ' Clear the current selected item
        DbiListSearchSort.SelectedItems.Clear()
        ' Select the node found
        nodeStart.Selected = True

        DbiListSearchSort.EnsureVisible(nodeStart)
    End Sub

    '----------------------------------------------------------------
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        ' Just close the window
        Me.Close()

    End Sub

    '----------------------------------------------------------------
    Private Function FindItem(ByVal column2LookIn As Integer, ByVal value2Find As Object) As Dbi.WinControl.dbiNodeItem

        ' The search walks the list top to bottom and stops at the first row not below the target,
        ' which only gives the lowest match when the list is sorted ascending on the searched
        ' column.
        Dim dbiNode As Dbi.WinControl.dbiNodeItem
        Dim returnedNode As Dbi.WinControl.dbiNodeItem = Nothing

        ' Set the sort direction to ascending to search in the right direction
        DbiListSearchSort.SortDirection = Dbi.WinControl.enumSortDirection.Ascending
        'If the sort column is different, change it.
        If DbiListSearchSort.SortColumn <> column2LookIn Or DbiListSearchSort.SortDirection <> Dbi.WinControl.enumSortDirection.Ascending Then
            ' Re-sorts only when the search column changed, so repeated searches on one column
            ' keep the current order.
            DbiListSearchSort.Sort(column2LookIn)
        End If

        ' The branch is picked by the runtime type name of the value, so each control's value type
        ' decides how cells are compared.
        Select Case value2Find.GetType().ToString
            Case ("System.String")
                For Each dbiNode In DbiListSearchSort.Items
                    ' Both sides are upper-cased so case does not matter: typing "ba" matches
                    ' "Banana" because "BANANA" >= "BA", while "Apple" is skipped.
                    If dbiNode.GetCellText(column2LookIn).ToUpper >= value2Find.ToString.ToUpper Then
                        returnedNode = dbiNode
                        Exit For
                    End If
                Next
            Case ("System.Decimal")
                For Each dbiNode In DbiListSearchSort.Items
                    ' Val reads the leading number from the cell text, so a cell "12" matches a
                    ' search for 10 when no row from 10 to 11 exists.
                    If Val(dbiNode.GetCellText(column2LookIn)) >= value2Find Then
                        returnedNode = dbiNode
                        Exit For
                    End If
                Next
            Case ("System.DateTime")
                For Each dbiNode In DbiListSearchSort.Items
                    ' The cell text is parsed back into a date and compared with the picked day at
                    ' midnight, so a row on that same day matches.
                    If CDate(dbiNode.GetCellText(column2LookIn)) >= CDate(value2Find).Date Then
                        returnedNode = dbiNode
                        Exit For
                    End If
                Next
        End Select

        ' Nothing means no row met the comparison; callers then beep and fall back to the last
        ' row.
        Return returnedNode
    End Function

    Private Sub ButtonFeatures_Click(sender As Object, e As EventArgs) Handles ButtonFeatures.Click
        ' Hands the address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("https://www.componentvendor.example/list-component.aspx")
    End Sub
End Class
