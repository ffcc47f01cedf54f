Imports Dbi
Imports Dbi.WinControl
Imports System.Xml

Public Class Form1
    'variables to retrieve notes for reports from XML file on load
    Dim strAutoInventoryNotes As String
    ''' <summary>
    ''' Both notes strings stay Nothing when no matching ReportNotes row exists. Assigning Nothing
    ''' to TextBoxNotes.Text shows an empty box.
    ''' </summary>
    Dim strWeeklySalesDetailNotes As String
    Dim xmlFilePath As String

#Region " New Report command added with clearing selected report and ReadXMLFile command "
    ''' <summary>
    ''' Runs when the list raises FirstDraw, and loads the data file before any report is built.
    ''' Both report builders and the notes text read the typed tables this fills.
    ''' </summary>
    Private Sub DbiListReports_FirstDraw(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiListReports.FirstDraw
        xmlFilePath = System.Windows.Forms.Application.StartupPath & "\dbiListReportingDB.xml"

        ' If the file is absent, the dataset stays empty. The notes loop then finds no rows, and
        ' each report shows only its final total lines.
        If System.IO.File.Exists(xmlFilePath) Then
            reportsDemoDataSet.ReadXml(xmlFilePath)
        End If

        ' Load report notes.
        ' =============================================================
        For Each row As DataRow In reportsDemoDataSet.ReportNotes.Rows
            ' Get xml node values
            ' ======================================================
            Select Case row.Item("ReportName").ToString
                ' Rows with any other ReportName are ignored. If a name appears twice, the later
                ' row's text wins.
                Case "AutoInventory"
                    strAutoInventoryNotes = row.Item("NotesText").ToString
                Case "WeeklySalesDetail"
                    strWeeklySalesDetailNotes = row.Item("NotesText").ToString
            End Select
        Next
        ' Setting Checked raises CheckedChanged, which builds the inventory report. It must come
        ' after the notes loop so that the handler can copy strAutoInventoryNotes into
        ' TextBoxNotes.
        RadioButtonAutomobileInventory.Checked = True
    End Sub


#End Region

    Private Sub DbiListReports_NodeClick(ByVal sender As Object, ByVal e As Dbi.WinControl.NodeClickEventArgs) Handles DbiListReports.NodeClick
        ' Columns are zero-based, so 6 is the seventh column, the image-typed "Image" column added
        ' in the designer.
        If e.Column = 6 AndAlso e.Item.Tag IsNot Nothing Then    'user selected column 6 which is the image column
            Dim proc As New Process
            ' Tag holds StockID & ".jpg", set in LoadListAutoInventory, so the path becomes
            ' StartupPath\dbiListReporting\<StockID>.jpg. Starting a file name opens it with its
            ' associated program.
            proc.StartInfo.FileName = Application.StartupPath & "\dbiListReporting\" & e.Item.Tag.ToString
            proc.StartInfo.CreateNoWindow = False
            proc.Start()
        End If
    End Sub

    Private Sub RadioButtonAutomobileInventory_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonAutomobileInventory.CheckedChanged
        If RadioButtonAutomobileInventory.Checked = True Then
            ' Items are cleared before the list reads the report's XML file and is refilled, so
            ' switching reports never mixes rows.
            DbiListReports.Items.Clear()
            DbiListReports.ReadXMLFile("dbiListReporting\AutoInventory.xml")
            ' These per-report defaults overwrite whatever the user typed in the margin boxes.
            ' They reach the list only when Print Report is pressed.
            NumericUpDownPMLeft.Value = 134
            NumericUpDownPMRight.Value = 134
            NumericUpDownPMBottom.Value = 50
            NumericUpDownPMTop.Value = 40
            LoadListAutoInventory()
            TextBoxNotes.Text = strAutoInventoryNotes
        End If
    End Sub

    Private Sub RadioButtonWeeklySalesDetail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonWeeklySalesDetail.CheckedChanged
        If RadioButtonWeeklySalesDetail.Checked = True Then
            DbiListReports.Items.Clear()
            DbiListReports.ReadXMLFile("dbiListReporting\WeeklySalesDetail.xml")
            ' Narrower side margins than the inventory report's 134; top and bottom are the same
            ' for both reports.
            NumericUpDownPMLeft.Value = 100
            NumericUpDownPMRight.Value = 100
            NumericUpDownPMBottom.Value = 50
            NumericUpDownPMTop.Value = 40
            LoadListWeeklySalesDetail()
            TextBoxNotes.Text = strWeeklySalesDetailNotes
        End If
    End Sub

    Private Sub ButtonNotesOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNotesOptions.Click
        ' The notes box and the print options group sit at the same location, so only one is
        ' shown. The button text always names the panel that the next click will reveal.
        If ButtonNotesOptions.Text = "Print Options" Then
            ButtonNotesOptions.Text = "Report Notes"
            groupBoxPrintOptions.Visible = True
            TextBoxNotes.Visible = False
        Else
            ButtonNotesOptions.Text = "Print Options"
            groupBoxPrintOptions.Visible = False
            TextBoxNotes.Visible = True
        End If
    End Sub

#Region " Revise Print command to include new properties "

    Private Sub ButtonPrintReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintReport.Click
        ' Margins are copied from the spin boxes, which range from 0 to 500, at print time, so
        ' edits made after switching reports are kept.
        DbiListReports.PrintPageSettings.Margins.Top = NumericUpDownPMTop.Value
        DbiListReports.PrintPageSettings.Margins.Bottom = NumericUpDownPMBottom.Value
        DbiListReports.PrintPageSettings.Margins.Left = NumericUpDownPMLeft.Value
        DbiListReports.PrintPageSettings.Margins.Right = NumericUpDownPMRight.Value
        ' The combo's SelectedIndex is passed straight through, so the order of its items must
        ' match the values the list expects for this property; the same holds for the report-type
        ' combo.
        DbiListReports.PrintPageBorder = ComboBoxPrintPageBorder.SelectedIndex
        DbiListReports.PrintReportType = ComboBoxReportType.SelectedIndex

        ' Set PrintPageControl to true if user selects Print in Color option
        ' =============================================================

        If ComboBoxPrintPageControl.SelectedIndex = 0 Then
            ' Index 0 is the item "As rendered (Use Colors in list)" and index 1 is "Use Print
            ' Color Properties".
            DbiListReports.PrintPageControl = True
        Else
            DbiListReports.PrintPageControl = False
        End If

        If CheckBoxPrintPreview.Checked = True Then
            DbiListReports.PrintPreview()
        Else
            DbiListReports.Print()
        End If
    End Sub


#End Region

    Private Sub button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button1.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Builds the inventory as a control-break listing: rows sorted by Make, with a header at each
    ''' new make and a count line when the make changes. For makes A, A, B the output is header A,
    ''' two rows, "A Total: 2", header B, one row, "B Total: 1", then "Total cars in inventory: 3".
    ''' </summary>
    Private Sub LoadListAutoInventory()

        ' False until the first header exists, so no subtotal is printed before the first make.
        Dim bCreateSubTotals As Boolean = False

        Dim intRowCount As Long = 0
        Dim intTotalInventory As Long = 0
        Dim strCurrentMake As String = ""
        ' Sort Automobile Inventory datatable based on Make field, ascending
        Dim sortedDT As DataTable = resort(reportsDemoDataSet.AutoInventory, "Make", "ASC")

        ' Iterate through datatable and display data
        For Each row As DataRow In sortedDT.Rows
            ' Check to see if Make field has changed from last value, if so, then create a new Make Header.
            If row("Make").ToString <> strCurrentMake Then
                ' If MakeHeader has been created and created subtotals is true, then create a subtotal.
                If bCreateSubTotals = True Then
                    ' PrintTotal always returns 0, which resets the per-make count for the next
                    ' group.
                    intRowCount = PrintTotal(strCurrentMake & " Total: ", intRowCount)
                    bCreateSubTotals = False
                End If
                CreateMakeHeader(row("Make").ToString)
                strCurrentMake = row("Make").ToString
                bCreateSubTotals = True
            End If
            Dim newNode As New dbiNodeItem  'create a new node to add data
            ' Cells are separated by semicolons, one per column. The trailing "0" fills the image
            ' column; the list's ImageList holds one image, at index 0.
            newNode.Text = row("Model") + ";" + row("Year") + ";" + row("Color") + ";" + _
                String.Format("{0:#,##0}", row("Mileage")) + ";" + _
            String.Format("{0:C}", row("Retail")) + ";" + row("StockID") + ";0"
            ' NodeClick reads this Tag to locate the car's photo.
            newNode.Tag = row("StockID") + ".jpg"
            ' The Notes text is shown as the node's body beneath the row. AutoSetNodeHeight is
            ' called once the node is in the list.
            newNode.Body = row("Notes").ToString
            newNode.BodyVisible = True
            DbiListReports.Items.Add(newNode)
            DbiListReports.AutoSetNodeHeight(newNode)
            ' An empty item is added after each car as a spacer line.
            DbiListReports.Items.Add("")

            ' Increment row counts
            intRowCount += 1
            intTotalInventory += 1
            DbiListReports.Columns(6).DataType = enumDataType.Image
        Next

        ' Once finished iterating the datatable, then create one last subtotal
        PrintTotal(strCurrentMake & " Total: ", intRowCount)
        ' On an empty table both closing lines still appear: " Total: 0" with a blank make, and an
        ' inventory total of 0.
        PrintTotal("Total cars in inventory: ", intTotalInventory)

    End Sub
    Private Sub CreateMakeHeader(ByVal strMake2Print As String)
        Dim newNode As New dbiNodeItem  'create a new node to add data
        newNode.Text = strMake2Print
        newNode.Header = True
        newNode.Font = New Font("Microsoft San Serif", 10, FontStyle.Regular)
        DbiListReports.Items.Add(newNode)
    End Sub
    ''' <summary>
    ''' Adds a header-styled total line followed by a blank spacer. It returns 0 so the caller can
    ''' clear its counter in the same statement.
    ''' </summary>
    Private Function PrintTotal(ByVal strTotal2Print As String, ByVal intTotal2Print As Integer) As Integer
        Dim newNode As New dbiNodeItem ' Create a new node to add data
        newNode.Text = strTotal2Print & String.Format(intTotal2Print.ToString, "0")
        newNode.Header = True
        newNode.Font = New Font("Microsoft San Serif", 10, FontStyle.Regular)
        DbiListReports.Items.Add(newNode)
        DbiListReports.Items.Add("")

        Return 0
    End Function
    ''' <summary>
    ''' Builds one block per invoice. Each block has a header line (date, number, customer), one
    ''' line per detail item, and a total line. The report ends with a grand total across all
    ''' invoices.
    ''' </summary>
    Public Sub LoadListWeeklySalesDetail()
        Dim bSubTotal As Boolean
        bSubTotal = False
        Dim strCustomerName As String
        strCustomerName = ""
        Dim dbCustomerNode As dbiNodeItem

        ' Set Invoice column count variable to zero.
        Dim nInvoiceItemColumnCount As Int64
        ' Holds the InvoiceID of the invoice whose header was last written. It is compared as text
        ' against each row's ID to detect a new invoice.
        nInvoiceItemColumnCount = 0

        ' Set invoice subtotal variables to zero.
        ' Will be incrmented by extended price column
        Dim nInvoiceTotal, nGrandTotal, nExtdValue As Decimal
        nInvoiceTotal = 0
        nGrandTotal = 0
        nExtdValue = 0

        ' Sort the Invoice table by Invoice date
        ' Using Resort2 DataTable procedure
        ' A userdefined procedure to sort a data table
        ' ================================================
        Dim sortedDT As DataTable = resort2(reportsDemoDataSet.Invoice, "InvoiceDate", "ASC", "InvoiceID", "ASC")

        Dim sDecStrInvoiceDate As String
        Dim dInvoiceDate As Date

        ' Iterate through datatable and display data.
        ' ===========================================
        Dim drSplitInvoiceItemRows() As DataRow

        ' Rows are ordered by date and then ID, so invoices sharing a date keep a stable order.
        For Each row As DataRow In sortedDT.Rows
            'Get row data from related invoice item table
            drSplitInvoiceItemRows = reportsDemoDataSet.InvoiceDetail.Select("InvoiceID = " + row("InvoiceID").ToString)
            ' For first row of an invoice get the first related invoice item row.

            For Each itemRow As DataRow In drSplitInvoiceItemRows
                ' Only the first detail item of an invoice passes this test. An invoice with no
                ' detail rows produces no header and no total.
                If row("InvoiceID").ToString <> nInvoiceItemColumnCount.ToString Then

                    ' If InvoiceTotal has been created and created subtotals is true,
                    ' then create a subtotal and set bSubTotal to "False."
                    If bSubTotal = True Then
                        ' The previous invoice's total is written before the new header, and the
                        ' running total is reset to 0.
                        nInvoiceTotal = PrintInvoiceTotal(nInvoiceTotal)
                        bSubTotal = False
                    End If
                    dbCustomerNode = New dbiNodeItem
                    Dim drCustomerRows() As DataRow
                    drCustomerRows = reportsDemoDataSet.Customer.Select("CustomerID = " + _
                                                                   row("CustomerID").ToString)
                    ' If no customer row matches, a placeholder name is built from the ID instead
                    ' of leaving the header blank.
                    If drCustomerRows.Count > 0 Then
                        strCustomerName = drCustomerRows(0).Item("CustomerName").ToString
                    Else
                        strCustomerName = "Customer " & row("CustomerID").ToString & " Not Found"
                    End If

                    ' Retrieve and convert InvoiceDate to appropriate format.
                    dInvoiceDate = row("InvoiceDate")
                    ' Formats the date as the full month name, a two-digit day and a four-digit
                    ' year.
                    sDecStrInvoiceDate = dInvoiceDate.ToString("MMMM dd, yyyy")
                    dbCustomerNode.Text = sDecStrInvoiceDate _
                                          & "  Invoice # " _
                                          & row("InvoiceID").ToString _
                                          & " - " _
                                          & strCustomerName

                    dbCustomerNode.Header = True
                    dbCustomerNode.BackColor = DbiListReports.SelectedBackColor
                    dbCustomerNode.ForeColor = Color.Black
                    dbCustomerNode.FillType = 1
                    dbCustomerNode.Font = New Font("Microsoft San Serif", 10, FontStyle.Regular)
                    DbiListReports.Items.Add(dbCustomerNode)
                    nInvoiceItemColumnCount = Convert.ToInt32(row("InvoiceID").ToString)

                    ' Set bSubTotal to true.
                    bSubTotal = True
                End If
                Dim dbNode As New dbiNodeItem
                Dim drProductRows() As DataRow
                drProductRows = reportsDemoDataSet.Product.Select("ProductID = " + _
                                                             itemRow("ProductID").ToString)
                ' Extended price is Quantity times the product's UnitPrice; for example, 3 × 12.50
                ' = 37.50. That amount is added to both the invoice total and the grand total
                ' below.
                nExtdValue = itemRow("Quantity") * drProductRows(0).Item("UnitPrice")

                ' Five semicolon-separated cells: ProductID, description, quantity, unit price and
                ' extended price, with both prices in currency format.
                dbNode.Text = itemRow("ProductID").ToString _
                              + ";" _
                              + drProductRows(0).Item("ProductDescription").ToString + ";" + itemRow("Quantity").ToString _
                              + ";" + String.Format("{0:C}", drProductRows(0).Item("UnitPrice")) + ";" _
                              + String.Format("{0:C}", nExtdValue)

                ' Add node to list
                DbiListReports.Items.Add(dbNode)

                'set the invoice total
                nInvoiceTotal = nInvoiceTotal + nExtdValue

                ' Increment grand total.
                ' Set nExtdValue to zero for next invoice group
                ' =============================================================
                nGrandTotal = nGrandTotal + nExtdValue
                nExtdValue = 0

            Next
        Next

        ' Once finished iterating the datatable, then create one last subtotal
        nInvoiceTotal = PrintInvoiceTotal(nInvoiceTotal)

        Dim newNode As New dbiNodeItem  'create a new node to add data
        ' The four empty cells push the grand total into the fifth cell, under the extended-price
        ' amounts.
        newNode.Text = "Report Total ...;;;;" & String.Format("{0:C}", nGrandTotal)
        newNode.Font = DbiListReports.HeaderFont
        newNode.BackColor = DbiListReports.SelectedBackColor
        DbiListReports.Items.Add(newNode)
    End Sub

    Public Function PrintInvoiceTotal(ByVal Total2Print As Decimal) As Decimal
        Dim dbNode As New dbiNodeItem ' Create a new node to add data
        ' The three leading empty cells place "Total" in the fourth cell and the amount in the
        ' fifth, in line with the item lines.
        dbNode.Text = ";;;Total;" & String.Format("{0:C}", Total2Print)
        dbNode.BackColor = DbiListReports.SelectedBackColor
        DbiListReports.Items.Add(dbNode)
        DbiListReports.Items.Add("")

        Return 0
    End Function
    ''' <summary>
    ''' Setting DefaultView.Sort also changes the sort order of the source table's own view. ToTable
    ''' returns a new table whose rows are in that order, and both loops iterate that table.
    ''' </summary>
    Public Function resort(ByVal dt As DataTable, _
                            ByVal colName As String, _
                            ByVal direction As String) As DataTable
        dt.DefaultView.Sort = colName & " " & direction
        dt = dt.DefaultView.ToTable
        Return dt
    End Function
    Public Function resort2(ByVal dt As DataTable, _
                        ByVal colName As String, _
                        ByVal direction As String, _
                        ByVal colName2 As String, _
                        ByVal direction2 As String) As DataTable
        ' Builds a two-key sort such as "InvoiceDate ASC, InvoiceID ASC". The second key orders
        ' rows only when the first key ties.
        dt.DefaultView.Sort = colName & " " & direction & ", " & colName2 & " " & direction2
        dt = dt.DefaultView.ToTable
        Return dt
    End Function

    Private Sub ButtonFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFeatures.Click
        ' Starting an address opens it in the default browser.
        System.Diagnostics.Process.Start("https://www.components.example/ComponentPage_dbiList.aspx")
    End Sub

End Class
