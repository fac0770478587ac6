' Needs the SQL Server stand-in running with Cottages.sql on the port of the program's app.config (see README).
Public Class RoomsTests

    ' Under the test host, My.Settings doesn't read this config (seen under Mono): hand it the program's setting.
    Public Sub New()
        Dim settings = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/SeldaRio.My.MySettings"), Configuration.ClientSettingsSection)
        ' Copies the program's setting from the test host's config section into the settings
        ' object in memory; xUnit makes a new instance for each test, so this runs before every
        ' test.
        SeldaRio.My.MySettings.Default("CottagesConnectionString") = settings.Settings.Get("CottagesConnectionString").Value.ValueXml.InnerText
    End Sub

    <Fact>
    Public Sub StartLoadsTheRoomsOfTheDatabase()
        Using form As New SeldaRio.roomsForm()
            ' Showing the form raises its Load event, and the assertions below read the Rooms
            ' table as it stands afterwards.
            form.Show()
            Dim rooms = form.CottagesDataSet.Rooms
            ' The rooms are sorted before the comparison so that the test does not depend on the
            ' order in which the database returns them.
            Assert.Equal({"101", "102", "103"}, rooms.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Room"))).OrderBy(Function(r) r))
            Dim room101 = rooms.Select("Room = '101'")(0)
            Assert.Equal("101 K", room101("RoomAndBed"))
            Assert.Equal("K101", room101("CodeRoom"))
            Assert.Equal(True, room101("Jacuzzi"))

            ' This row exists only locally, so a count of 3 and no room 999 after the refill show
            ' that Fill replaces the table's rows rather than adding to them.
            rooms.Rows.Add("999", "X")
            form.RoomsTableAdapter.Fill(rooms)
            Assert.Equal(3, rooms.Rows.Count)
            Assert.Empty(rooms.Select("Room = '999'"))
        End Using
    End Sub

    <Fact>
    Public Sub PickingARoomShowsItsValues()
        Using form As New SeldaRio.roomsForm()
            form.Show()
            Assert.True(form.JacuzziCheckBox.Checked)
            Dim rooms As String() = form.RoomComboBox.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("Room"))).ToArray()
            ' The index is looked up among the items rather than fixed, so the item order doesn't
            ' matter; the asserts then check that the binding source and the bound controls moved
            ' to room 102.
            form.RoomComboBox.SelectedIndex = Array.IndexOf(rooms, "102")
            Assert.Equal("102", CType(form.RoomsBindingSource.Current, DataRowView)("Room"))
            Assert.Equal("102 Q", form.RoomComboBox.GetItemText(form.RoomComboBox.SelectedItem))
            Assert.Equal("Q", form.BedCodeTextBox.Text)
            Assert.False(form.JacuzziCheckBox.Checked)
            Assert.True(form.Private_AccessCheckBox.Checked)
            Assert.False(form.FireplaceCheckBox.Checked)
            Assert.Equal("Q102", form.CodeRoomTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ToRoomsSPShowsTheRoomsOfTheStoredProcedure()
        Using form As New SeldaRio.roomsForm()
            form.Show()
            Dim listed As String() = Nothing
            Dim gridRows As Integer = -1
            ' The test expects Button1 to show roomsSPForm modally, so PerformClick doesn't return
            ' until that form closes; this WinForms timer still ticks inside the dialog's message
            ' loop, where it reads the data and closes the form.
            Dim timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       Dim spForm = Application.OpenForms.OfType(Of SeldaRio.roomsSPForm)().FirstOrDefault()
                                       ' Ticks that come before the dialog exists or is shown
                                       ' modally are skipped, so the data is read inside the
                                       ' dialog's message loop, after its Load has run.
                                       If spForm Is Nothing OrElse Not spForm.Modal Then Return
                                       timer.Stop()
                                       listed = spForm.CottagesDataSet1.StoredProcedure1.Cast(Of SeldaRio.CottagesDataSet1.StoredProcedure1Row)().Select(Function(r) r.Room).ToArray()
                                       gridRows = spForm.StoredProcedure1DataGridView.Rows.Count
                                       spForm.Close()
                                   End Sub
            timer.Start()
            form.Button1.PerformClick()
            ' If the timer never found the dialog, listed stays Nothing and OrderBy throws, which
            ' fails the test.
            Assert.Equal({"101", "102", "103"}, listed.OrderBy(Function(r) r))
            Assert.Equal(3, gridRows)
        End Using
    End Sub

End Class
