' Tests of the day-view reporting form, opened with OpenDrawn because the sample schedule is
' loaded on first draw. Each test sets the form's report options and checks how they land on
' DbiDayView1's print properties. Some tests then print to PDF, preview, or write image files and
' read the output back. Print and preview show modal windows, so tests rely on the default
' printer, close the preview from a timer, or accept the print dialog before the click.
Imports System.Drawing.Printing
Imports Dbi.WinControl.DayView
Imports dbiDayViewReporting

Public Class P004Tests

    <Fact>
    Public Sub FirstDrawLoadsTheSampleSchedule()
        Dim f = OpenDrawn(Of FormMain)()
        Assert.Equal(9, f.DbiDayView1.Appointments.Count)
        ' Every sample appointment must end after it starts.
        Assert.True(f.DbiDayView1.Appointments.Cast(Of Dbi.PIM.dbiAppointmentItem).All(Function(a) a.End > a.Start))
        Assert.Equal(3, f.DbiDayView1.Contacts.Count)
        Assert.Equal(Today, f.DbiDayView1.Date.Date)
        ' The print-columns spinner starts at the control's DisplayColumns.
        Assert.Equal(CDec(f.DbiDayView1.DisplayColumns), f.NumericUpDownPrintColumns.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub ScopeRadiosSetReportTypeAndEnableTheTimes()
        Dim f = OpenDrawn(Of FormMain)()
        ' Visible-only disables the time pickers, while Full enables the column count.
        f.RadioButtonVisibleOnly.Checked = True
        Assert.Equal(enumPrintReportType.VisibleColumnsOnly, f.DbiDayView1.PrintReportType)
        Assert.False(f.DateTimePickerTimeStart.Enabled)
        f.RadioButtonFull.Checked = True
        Assert.Equal(enumPrintReportType.AllColumns, f.DbiDayView1.PrintReportType)
        Assert.True(f.NumericUpDownPrintColumns.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub StartPickerPastEndPushesEndAnHourLater()
        Dim f = OpenDrawn(Of FormMain)()
        ' Both times use the end picker's date, so only the hour differs. End is set to 18:00 and
        ' start moved to 19:00, and the form pushes end to 19:00 + 1 hour = 20:00.
        Dim d = f.DateTimePickerTimeEnd.Value.Date
        f.DateTimePickerTimeEnd.Value = d.AddHours(18)
        f.DateTimePickerTimeStart.Value = d.AddHours(19)
        Assert.Equal(d.AddHours(20), f.DateTimePickerTimeEnd.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintWithDefaultPrinterPrintsOnePagePerColumnGroupWithTitles()
        Dim f = OpenDrawn(Of FormMain)()
        f.RadioButtonFull.Checked = True
        ' With one column per page, the full report prints one page per day column, three here.
        ' Blank pages are dropped, and both sides go through Squash so text is compared in the
        ' same form.
        f.NumericUpDownPrintColumns.Value = 1
        f.CheckBoxUseDefaultPrinter.Checked = True
        Dim pages = PrintedPdfPages(Sub() f.ButtonPrint.PerformClick()).Where(Function(t) t.Trim() <> "").Select(Function(t) Squash(t)).ToList()
        Assert.Equal(3, pages.Count)
        Assert.Equal("dbiDayView Reporting Demo", f.DbiDayView1.PrintTitle)
        Assert.StartsWith("Scope: Full - From ", f.DbiDayView1.PrintSubTitle)
        For i As Integer = 0 To 2
            Dim day As Date = f.DbiDayView1.Date.Date.AddDays(i)
            ' Page i must show both titles, day i's date, the 6 am and 5 pm time labels, and the
            ' first three characters of each appointment that starts that day.
            For Each t In {f.DbiDayView1.PrintTitle, f.DbiDayView1.PrintSubTitle, day.ToString("d MMM yyyy"), "600am", "500pm"}
                Assert.Contains(Squash(t), pages(i))
            Next
            For Each a As Dbi.PIM.dbiAppointmentItem In f.DbiDayView1.Appointments
                If a.Start.Date = day Then Assert.Contains(Squash(a.Text.Substring(0, 3)), pages(i))
            Next
        Next
        ' PrintTimeStart is in minutes since midnight, so a 6:00 start picker gives 360.
        Assert.Equal(CInt(f.DateTimePickerTimeStart.Value.TimeOfDay.TotalMinutes), f.DbiDayView1.PrintTimeStart)
        f.Close()
    End Sub

    <Fact>
    Public Sub PreviewOpensThePreviewOfTheVisiblePage()
        Dim f = OpenDrawn(Of FormMain)()
        f.RadioButtonVisibleOnly.Checked = True
        f.CheckBoxUseDefaultPrinter.Checked = False
        ' PrintPage events are counted on the control's own PrintDocument.
        Dim pages As Integer = 0, sawPreview As Boolean = False
        AddHandler f.DbiDayView1.PrintDocument.PrintPage, Sub(s, e) pages += 1
        ' The preview is modal and PerformClick doesn't return until it closes. A timer therefore
        ' checks the open forms every 1.5 seconds, closes the preview and stops; Exit For leaves
        ' the loop once the form is closed.
        Dim t As New Timer With {.Interval = 1500}
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms
                                   If TypeOf frm Is PrintPreviewDialog Then sawPreview = True : t.Stop() : frm.Close() : Exit For
                               Next
                           End Sub
        t.Start()
        f.ButtonPreview.PerformClick()
        t.Dispose()
        Assert.True(sawPreview)
        ' Visible-only previews exactly one page and says so in the subtitle.
        Assert.Equal(1, pages)
        Assert.Equal("Scope: Visible - One Page Only", f.DbiDayView1.PrintSubTitle)
        ' after the preview, Print through the print dialog still reaches the printer
        AcceptNextDialog(f)
        Assert.NotEmpty(PrintedPdfPages(Sub() f.ButtonPrint.PerformClick()))
        f.Close()
    End Sub

    <Fact>
    Public Sub CreateImageWritesEachTypeAndSize()
        Dim f = OpenDrawn(Of FormMain)()
        ' Images are written into the current directory as dbiDayViewImage plus the type name. The
        ' directory is pointed at a temp folder and restored in Finally, even if an assertion
        ' fails.
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "p004img")
        IO.Directory.CreateDirectory(dir)
        Dim old = Environment.CurrentDirectory
        Environment.CurrentDirectory = dir
        Try
            ' A full-size image covers all times, so it is taller than the control.
            f.RadioButtonFullSizeImage.Checked = True
            f.ComboBoxImageType.SelectedItem = enumImageType.Gif
            ClickOpening(f.ButtonCreateImage)
            Using img = Image.FromFile(IO.Path.Combine(dir, "dbiDayViewImage.Gif"))
                Assert.True(img.Height > f.DbiDayView1.Height) ' all times
                Assert.Equal(Imaging.ImageFormat.Gif.Guid, img.RawFormat.Guid)
            End Using
            ' A fixed-size image takes the spinner values exactly, here 300 by 200.
            f.RadioButtonFixedSizeImage.Checked = True
            f.NumericUpDownImageWidth.Value = 300 : f.NumericUpDownImageHeight.Value = 200
            f.ComboBoxImageType.SelectedItem = enumImageType.Jpg
            ClickOpening(f.ButtonCreateImage)
            Using img = Image.FromFile(IO.Path.Combine(dir, "dbiDayViewImage.Jpg"))
                Assert.Equal(New Size(300, 200), img.Size)
            End Using
            f.RadioButtonActualSizeImage.Checked = True
            f.ComboBoxImageType.SelectedItem = enumImageType.Bmp
            ClickOpening(f.ButtonCreateImage)
            Assert.True(IO.File.Exists(IO.Path.Combine(dir, "dbiDayViewImage.Bmp")))
        Finally
            Environment.CurrentDirectory = old
        End Try
        f.Close()
    End Sub

    <Fact>
    Public Sub SizeSpinnersFollowTheControl()
        Dim f = OpenDrawn(Of FormMain)()
        ' Resizing the control updates both size spinners.
        f.DbiDayView1.Size = New Size(500, 400)
        Assert.Equal(500D, f.NumericUpDownImageWidth.Value)
        Assert.Equal(400D, f.NumericUpDownImageHeight.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = OpenDrawn(Of FormMain)()
        ' The test checks only that Exit hides the form, and disposes the form itself.
        f.ButtonExit.PerformClick()
        Assert.False(f.Visible)
        f.Dispose()
    End Sub

End Class
