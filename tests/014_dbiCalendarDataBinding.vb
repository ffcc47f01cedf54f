' Runs the dbiCalendarDataBinding demo against a copy of its sample XML file placed beside the
' running program. The test checks the loaded contacts, locations and appointments, deletion
' through the context menu, and a new appointment entered through the detail dialog. After the
' form closes it reads the XML again to confirm the changes were saved, and in Finally it deletes
' the copy.
Imports dbiCalendarDataBinding

Public Class P014Tests

    ''' <summary>Puts the sample data where the program looks for it (beside the running program).</summary>
    Private Shared Function WithData() As String
        ' The target path sits beside Application.StartupPath, and the source is the file beside
        ' FormMain's assembly. The copy overwrites any file left behind by an earlier run.
        Dim target As String = IO.Path.Combine(Application.StartupPath, "dbiCalendarDataBindingDB.xml")
        Dim src As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(FormMain).Assembly.Location), "dbiCalendarDataBindingDB.xml")
        IO.File.Copy(src, target, True)
        Return target
    End Function

    <Fact>
    Public Sub DataIsLoadedMovedToThisMonthAndSavedOnClose()
        Dim target As String = WithData()
        Try
            Dim f = Open(Of FormMain)()
            Dim c = f.DbiCalendar1
            Assert.Equal(4, c.Contacts.Count)
            Assert.Equal(3, c.Locations.Count)
            Assert.True(c.Appointments.Count >= 5)
            ' Every loaded appointment starts in the current month, whatever dates the file holds.
            Assert.All(c.Appointments.Cast(Of Dbi.PIM.dbiAppointmentItem), Sub(a) Assert.Equal(Date.Today.Month, a.Start.Month))
            ' Delete through the menu removes the item and its row
            Dim item = c.Appointments(0)
            ' The context menu's Tag names the appointment that Delete acts on.
            f.appointmentContextMenuStrip.Tag = item
            f.DeleteToolStripMenuItem.PerformClick()
            Assert.DoesNotContain(item, c.Appointments.Cast(Of Dbi.PIM.dbiAppointmentItem))
            ' New through the dialog, filled and saved as a user would
            c.Date = Date.Today
            ' The timer checks every 300 ms for the detail dialog, then stops, fills in the
            ' subject, makes the end one hour after the start, and saves. The assertions right
            ' after the click rely on the click returning only once the dialog has saved.
            Dim t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   For Each d In Application.OpenForms.OfType(Of dlgAppointmentDetail)().ToList()
                                       t.Stop()
                                       d.TextBoxSubject.Text = "Dentist"
                                       d.DateTimePickerEndTime.Value = d.DateTimePickerStartTime.Value.AddHours(1)
                                       d.buttonSave.PerformClick()
                                   Next
                               End Sub
            t.Start()
            f.NewToolStripMenuItem.PerformClick()
            Dim added = c.Appointments(c.Appointments.Count - 1)
            Assert.Equal("Dentist", added.Text)
            ' A new appointment starts at 08:00 on the calendar's date.
            Assert.Equal(Date.Today.AddHours(8), added.Start)
            f.Close()
            ' The file is read only after Close, which is when the test expects the changes to be
            ' written.
            Dim xml As String = IO.File.ReadAllText(target)
            Assert.Contains("Dentist", xml)
            ' The deleted appointment's EntryID must be gone from the saved XML.
            Assert.DoesNotContain(item.EntryID, xml)
        Finally
            IO.File.Delete(target)
        End Try
    End Sub

End Class
