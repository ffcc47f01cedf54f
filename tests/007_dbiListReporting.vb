' Tests of the list reporting form, which fills one dbiList with either an automobile inventory or
' a weekly sales report. Rows are grouped under header rows with totals, and the list prints with
' margins, border and page options taken from the form. OpenForm copies the report XML and a car
' photo beside the program, then paints the list once so the report is built. Print tests switch
' to the options panel, then turn preview off or close it from a timer, and read the printed PDF
' text back.
Imports System.Reflection
Imports Dbi.WinControl
Imports dbiListReporting

Public Class P007Tests

    ''' <summary>Copies the data beside the program (Application.StartupPath), as the build puts it beside the part.</summary>
    Private Shared Sub CopyBesideProgram(ByVal rel As String)
        Dim src As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(P007Tests).Assembly.Location), rel)
        Dim dest As String = IO.Path.Combine(Application.StartupPath, rel)
        ' The subfolder is created first because rel can include one, as the report files do.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(dest))
        ' Files that already exist are left as they are.
        If Not IO.File.Exists(dest) Then IO.File.Copy(src, dest)
    End Sub

    Private Shared Function Lst(ByVal f As Form1) As Dbi.WinControl.List.dbiList
        Return Ctl(f, "DbiListReports")
    End Function

    Private Shared Function OpenForm() As Form1
        CopyBesideProgram("dbiListReportingDB.xml")
        For Each n In {"AutoInventory.xml", "WeeklySalesDetail.xml", "F1001.jpg"}
            CopyBesideProgram(IO.Path.Combine("dbiListReporting", n))
        Next
        Dim f = Open(Of Form1)()
        Lst(f).Refresh()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Headers(ByVal l As Dbi.WinControl.List.dbiList) As List(Of String)
        ' Keeps only rows flagged Header, in list order, using their whole text.
        Return l.Items.Cast(Of dbiNodeItem).Where(Function(n) n.Header).Select(Function(n) n.Text).ToList()
    End Function

    <Fact>
    Public Sub FirstPaint_BuildsInventoryReportByMake()
        Dim f = OpenForm()
        Dim l = Lst(f)
        Assert.True(f.RadioButtonAutomobileInventory.Checked)
        Assert.Equal(7, l.Columns.Count)
        Assert.Equal(enumDataType.Image, l.Columns(6).DataType)
        ' Each make has a header row and a total row, followed by a grand total of 3 + 2 + 3 = 8
        ' cars.
        Assert.Equal({"Ford", "Ford Total: 3", "Honda", "Honda Total: 2", "Toyota", "Toyota Total: 3", "Total cars in inventory: 8"}, Headers(l).ToArray())
        Dim mustang = l.Items.Cast(Of dbiNodeItem).First(Function(n) n.GetCellText(0) = "Mustang")
        ' The photo file name is kept in the row's Tag, and the price is formatted with #,##0 in
        ' the current culture. A positive HeightOffset makes the row taller for the photo.
        Assert.Equal("F1001.jpg", mustang.Tag)
        Assert.Equal(23150.ToString("#,##0"), mustang.GetCellText(3))
        Assert.True(mustang.HeightOffset > 0)
        Assert.StartsWith("Automobile inventory", f.TextBoxNotes.Text)
        ' The inventory report sets the left margin spinner to 134.
        Assert.Equal(134D, f.NumericUpDownPMLeft.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub WeeklySales_BuildsInvoicesWithTotals()
        Dim f = OpenForm()
        Dim l = Lst(f)
        f.RadioButtonWeeklySalesDetail.Checked = True
        Assert.Equal(5, l.Columns.Count)
        Dim h = Headers(l)
        Assert.Equal(5, h.Count)
        ' A header reads the invoice date in MMMM dd, yyyy form, two spaces, then the invoice
        ' number and customer. A customer missing from the data shows as "Customer 4 Not Found".
        Assert.Equal(New Date(2019, 10, 7).ToString("MMMM dd, yyyy") & "  Invoice # 5001 - Acme Hardware", h(0))
        Assert.EndsWith("Customer 4 Not Found", h(4))
        ' A row's text holds its cells joined by semicolons, so a total in the fifth column reads
        ' ";;;Total;" plus the amount as currency, 80 for the first total row.
        Assert.Equal(";;;Total;" & String.Format("{0:C}", 80D), l.Items.Cast(Of dbiNodeItem).First(Function(n) n.Text.StartsWith(";;;Total")).Text)
        ' The last row carries the report total, 338.68, in its fifth column.
        Assert.Equal("Report Total ...;;;;" & String.Format("{0:C}", 338.68D), l.Items(l.Items.Count - 1).Text)
        ' The sales report sets the left margin to 100.
        Assert.Equal(100D, f.NumericUpDownPMLeft.Value)
        Assert.StartsWith("Invoices", f.TextBoxNotes.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub PhotoColumnClick_OpensTheCarPhoto()
        Dim f = OpenForm()
        Dim l = Lst(f)
        ' the make header above the car has no photo to open
        Dim header = l.GetCellRect(l.Items(0), 6)
        ' This click sits outside the Try, so clicking the header row's photo cell must not throw.
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, header.X + 5, header.Y + 5, 0))
        ' Index 1 is the first car, just under its make header.
        Dim car = l.Items(1)
        Dim r = l.GetCellRect(car, 6)
        Dim opened As String = Nothing
        Try
            Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, r.Y + 5, 0))
            opened = "started"
        Catch ex As TargetInvocationException
            ' no program here opens a .jpg; the start was tried on the photo's path
            opened = ex.InnerException.ToString()
        End Try
        ' Whether the start succeeded or failed, the car row must be selected and its photo file
        ' must exist under the dbiListReporting folder.
        Assert.Same(car, l.SelectedItems(0))
        Assert.True(IO.File.Exists(IO.Path.Combine(Application.StartupPath, "dbiListReporting", car.Tag.ToString())))
        Assert.NotNull(opened)
        f.Close()
    End Sub

    <Fact>
    Public Sub NotesOptionsButton_TogglesPanels()
        Dim f = OpenForm()
        Dim grp As GroupBox = Ctl(f, "groupBoxPrintOptions")
        ' The button swaps the notes box for the print options group and renames itself; a second
        ' click swaps them back.
        Ctl(f, "ButtonNotesOptions").PerformClick()
        Assert.True(grp.Visible)
        Assert.False(f.TextBoxNotes.Visible)
        Assert.Equal("Report Notes", Ctl(f, "ButtonNotesOptions").Text)
        Ctl(f, "ButtonNotesOptions").PerformClick()
        Assert.False(grp.Visible)
        Assert.True(f.TextBoxNotes.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintReport_UsesMarginsBorderAndReportType()
        Dim f = OpenForm()
        Dim l = Lst(f)
        ' The print options are shown first, as a user would before printing.
        Ctl(f, "ButtonNotesOptions").PerformClick()
        f.CheckBoxPrintPreview.Checked = False
        f.NumericUpDownPMTop.Value = 60
        ' Border index 3 gives PrintPageBorder 3, and page-control index 1 turns PrintPageControl
        ' off.
        f.ComboBoxPrintPageBorder.SelectedIndex = 3
        f.ComboBoxReportType.SelectedIndex = 2
        f.ComboBoxPrintPageControl.SelectedIndex = 1
        f.ButtonPrintReport.PerformClick()
        ' The left margin keeps the 134 that the inventory report set, while the top margin takes
        ' the spinner's 60.
        Assert.Equal(134, l.PrintPageSettings.Margins.Left)
        Assert.Equal(60, l.PrintPageSettings.Margins.Top)
        Assert.Equal(3, CInt(l.PrintPageBorder))
        Assert.False(l.PrintPageControl)
        Assert.True(l.PrintedPages >= 1)
        ' "Page" prints the first page only
        f.ComboBoxReportType.SelectedIndex = 1
        f.ButtonPrintReport.PerformClick()
        Assert.Equal(1, l.PrintedPages)
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintedPdf_HoldsTitleHeadersRowsAndFooter()
        Dim f = OpenForm()
        Dim l = Lst(f)
        Ctl(f, "ButtonNotesOptions").PerformClick()
        f.CheckBoxPrintPreview.Checked = False
        ' Both reports are printed in turn, and each printout must show the report's title, "Page
        ' 1", the column names and the cell text.
        For Each report In {f.RadioButtonAutomobileInventory, f.RadioButtonWeeklySalesDetail}
            report.Checked = True
            Dim printed As String = Squash(String.Join("", PrintedPdfPages(Sub() f.ButtonPrintReport.PerformClick())))
            Dim expected As New List(Of String) From {l.TitleText, "Page 1"}
            expected.AddRange(l.Columns.Cast(Of dbiColumnItem).Select(Function(c) c.Text))
            For Each n As dbiNodeItem In l.Items
                ' Header rows are checked on their first cell only, and other rows on every column
                ' except the last. Only the first space-separated word of each cell is looked for.
                For i As Integer = 0 To If(n.Header, 0, l.Columns.Count - 2)
                    expected.Add(n.GetCellText(i).Split(" "c)(0))
                Next
            Next
            For Each t In expected
                Assert.Contains(Squash(t), printed)
            Next
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintPreview_ShowsThePages()
        Dim f = OpenForm()
        Dim l = Lst(f)
        Ctl(f, "ButtonNotesOptions").PerformClick()
        f.CheckBoxPrintPreview.Checked = True
        Dim t As New Timer With {.Interval = 1500}
        AddHandler t.Tick, Sub()
                               ' OpenForms is copied with ToList first, so closing a form doesn't
                               ' change the collection while the loop runs over it.
                               For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If TypeOf frm Is PrintPreviewDialog Then t.Stop() : frm.Close()
                               Next
                           End Sub
        t.Start()
        f.ButtonPrintReport.PerformClick()
        t.Dispose()
        ' The preview must have rendered at least one page.
        Assert.True(l.PrintedPages >= 1)
        f.Close()
    End Sub

    <Fact>
    Public Sub Close_ClosesTheForm()
        Dim f = OpenForm()
        ' button1 is the form's close button.
        Ctl(f, "button1").PerformClick()
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
