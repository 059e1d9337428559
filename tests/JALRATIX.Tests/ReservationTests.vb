Imports JALRATIX.DAO.Reservations
Imports JALRATIX.DTO.Reservations

''' <summary>
''' Books table 3 for tomorrow through the reservation DAO. It then checks availability, the booking
''' lookup, a search by name, and changes to the contact and the table.
''' </summary>
Public Class ReservationTests
    ''' <summary>frmAddReservation.btnSave for table 3 tomorrow 7 pm, one hour; then frmSearchReservation and frmUpdateReservation.</summary>
    <Fact>
    Public Sub ReservationIsAddedSearchedAndChanged()
        Db.Ready()
        ' Table names must be loaded first because the search maps a table ID to its name; table 3
        ' is index 2.
        JALRATIX.Common.Constants.tableNames = New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl().getTableNames()
        JALRATIX.frmMain.theStaffID = 1
        Dim since = Db.LastError()
        Dim day = Now.Date.AddDays(1)
        Dim dao As New reservationDAOImpl
        ' The availability filter is a raw where clause over the time columns, and every
        ' availability check below shares it.
        Dim slot = "where (t_19 = 1 or t_19_half = 1)"
        Assert.Equal(0, dao.isAvailable(day.Year, day.Month, day.Day, 3, slot))
        Dim id = dao.addReservation(New reservationDTO With {.t_staffIDProperty = 1, .tableIDProperty = 3, .t_yearProperty = day.Year,
            .t_monthProperty = day.Month, .t_dayProperty = day.Day, .t_durationProperty = 1, .t_notesProperty = "Window seat", .t_KitchenNotesProperty = ""})
        Assert.True(id > 0)
        Dim name = Db.Unique("Smith")
        Assert.Equal(1, dao.addReservationContact(New reservationContactDTO With {.reservationIDProperty = id, .t_nameProperty = name,
            .t_contactProperty = "0400555666", .t_emailProperty = "smith@example.com", .t_coversProperty = "4"}))
        ' The time slots go in as a complete insert statement that marks both columns the filter
        ' tests.
        Assert.Equal(1, dao.addReservationTime("insert into reservationTime (reservationID,t_19, t_19_half) values (" & id & ", 1,1)"))
        Assert.Equal(1, dao.isAvailable(day.Year, day.Month, day.Day, 3, slot))

        Dim booked = dao.getReservation(day.Year, day.Month, day.Day, 3, "t_19_half")
        Assert.Equal(name, booked.t_nameProperty)
        ' Staff ID 1 comes back by its name.
        Assert.Equal("Admin", booked.t_staffProperty)

        Dim found = dao.searchReservations(name.Substring(6).ToUpper())
        Dim hit = Assert.Single(found)
        Assert.Equal(id, hit.t_reservationIDProperty)
        Assert.Equal(JALRATIX.Common.Constants.tableNames(2).tableNameProperty, hit.t_tableProperty)

        Assert.Equal(1, dao.updateReservationForUpdate1(id, name & " Jr", "0400777888", 6, "jr@example.com"))
        Dim changed = dao.getReservationForUpdate(id)
        Assert.Equal(name & " Jr", changed.t_nameProperty)
        Assert.Equal("6", CStr(changed.t_coversProperty))
        ' Moving the booking to table 4 frees table 3 for that slot and takes table 4.
        Assert.Equal(1, dao.updateReservation(id, 4, 0))
        Assert.Equal(0, dao.isAvailable(day.Year, day.Month, day.Day, 3, slot))
        Assert.Equal(1, dao.isAvailable(day.Year, day.Month, day.Day, 4, slot))
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub
End Class
