' Checks the month-reporting demo form. Its date pickers feed the calendar control's print range,
' its print and preview buttons set the report titles, its image button writes calendar images of
' the chosen type and size, and its exit button disposes it. The tests work through the form's
' public controls and read results back from the calendar or from image files on disk. The image
' test points the process's current directory at a temporary folder, reads the images from that
' folder, and restores the old directory in a Finally block so later tests start from the usual
' directory.
Imports dbiMonthReporting
Imports Dbi.WinControl.Month

Public Class P035Tests

    <Fact>
    Public Shared Sub PrintRangeReachesTheMonth()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiMonth1
        ' AddDays(1 - Day) steps back to the first of the current month. On the 17th it adds -16
        ' days.
        Dim first As Date = Date.Today.AddDays(1 - Date.Today.Day)
        Assert.Equal(first, c.PrintDateStart)
        f.DateTimePickerEndDate.Value = first.AddDays(40)
        Assert.Equal(first.AddDays(40), c.PrintDateEnd)
        f.DateTimePickerStartDate.Value = first.AddDays(45)   ' past the end: the end moves to 28 days later
        ' The start at day 45 is after the end at day 40, so the expected end is day 73 counted
        ' from the first of the month.
        Assert.Equal(first.AddDays(45 + 28), c.PrintDateEnd)
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub PrintAndPreviewSetTheTitles()
        Dim f = Open(Of FormMain)()
        Dim c = f.DbiMonth1
        ' Both printer choices are run through preview and print while DismissDialogs is active.
        ' The object it returns is stopped once both passes finish.
        Dim t = DismissDialogs(f, 300)
        For Each useDefault As Boolean In {True, False}
            f.CheckBoxUseDefaultPrinter.Checked = useDefault
            f.ButtonPreview.PerformClick()
            f.ButtonPrint.PerformClick()
        Next
        t.Stop()
        Assert.Equal("dbiMonth Reporting Demo", c.PrintPageTitleText)
        ' The subtitle is built from the calendar's own range in long-date form, so it follows
        ' whatever range is current rather than a fixed date.
        Assert.Equal("Report From " & c.PrintDateStart.ToLongDateString & " to " & c.PrintDateEnd.ToLongDateString, c.PrintPageSubTitleText)
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub PrintedPdfHoldsEveryPageOfTheRange()
        Dim f = Open(Of FormMain)()
        f.CheckBoxUseDefaultPrinter.Checked = True
        AssertPrintedRange(f.DbiMonth1, Sub() f.ButtonPrint.PerformClick())
        f.Close()
    End Sub

    <Fact>
    Public Shared Sub CreateImageWritesEachTypeAndSize()
        Dim f = Open(Of FormMain)()
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "p035img")
        IO.Directory.CreateDirectory(dir)
        Dim old As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = dir
        Try
            f.RadioButtonFixedSizeImage.Checked = True
            Assert.True(f.NumericUpDownImageWidth.Enabled)
            f.NumericUpDownImageWidth.Value = 300 : f.NumericUpDownImageHeight.Value = 200
            ' The expected file name is dbiMonthImage with the enum member's name as the
            ' extension, as the Gif, Bmp and Jpg paths here show.
            f.ComboBoxImageType.SelectedItem = enumImageType.Gif
            ClickOpening(f.ButtonCreateImage)
            Using img = Image.FromFile(IO.Path.Combine(dir, "dbiMonthImage.Gif"))
                Assert.Equal(New Size(300, 200), img.Size)
                ' RawFormat identifies the format actually stored in the file, so this checks the
                ' content rather than the extension.
                Assert.Equal(Imaging.ImageFormat.Gif.Guid, img.RawFormat.Guid)
            End Using
            f.RadioButtonActualSizeImage.Checked = True
            Assert.False(f.NumericUpDownImageWidth.Enabled)
            f.ComboBoxImageType.SelectedItem = enumImageType.Bmp
            ClickOpening(f.ButtonCreateImage)
            Dim shown As Bitmap
            Using img = Image.FromFile(IO.Path.Combine(dir, "dbiMonthImage.Bmp"))
                Assert.Equal(f.DbiMonth1.Size, img.Size)
                ' A Bitmap copy is kept because Image.FromFile locks the file until disposal, and
                ' the next save writes to the same Bmp path.
                shown = New Bitmap(img)
            End Using
            ' a fixed size is the calendar as shown, cut to its top-left width x height
            f.RadioButtonFixedSizeImage.Checked = True
            f.NumericUpDownImageWidth.Value = 100 : f.NumericUpDownImageHeight.Value = 100
            ClickOpening(f.ButtonCreateImage)
            AssertTopLeftOf(shown, IO.Path.Combine(dir, "dbiMonthImage.Bmp"))
            f.RadioButtonFullSizeImage.Checked = True
            f.ComboBoxImageType.SelectedItem = enumImageType.Jpg
            ClickOpening(f.ButtonCreateImage)
            ' Full size has no fixed dimensions to compare against, so only a height above 400
            ' pixels is required.
            Using img = Image.FromFile(IO.Path.Combine(dir, "dbiMonthImage.Jpg"))
                Assert.Equal(Imaging.ImageFormat.Jpeg.Guid, img.RawFormat.Guid)
                Assert.True(img.Height > 400)
            End Using
        Finally
            ' Restoring the directory in Finally runs even when an assertion fails, so later tests
            ' never see the temporary folder as current.
            Environment.CurrentDirectory = old
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Shared Sub CloseButtonClosesTheForm()
        Dim f = Open(Of FormMain)()
        f.ButtonExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
