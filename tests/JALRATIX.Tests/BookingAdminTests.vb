Imports JALRATIX.DAO.Reservations

''' <summary>
''' Bookings after they are made: frmUpdateReservation's buttons and the reservation report of
''' the back office. Each booking is for
''' 7 pm on a day some weeks ahead, under a name of its own.
''' </summary>
Public Class BookingAdminTests
    Private Shared ReadOnly random As New Random()

    ''' <summary>A day some weeks ahead (another for each call, most likely).</summary>
    Private Shared Function aheadDay() As Date
        SyncLock random
            Return Now.Date.AddDays(random.Next(28, 330))
        End SyncLock
    End Function

    ''' <summary>frmMain's Add Reservation: the table at 7 pm of the day (or the slot given), one hour (or the duration given), as the user books it; returns the booking's ID.</summary>
    Private Shared Function book(ByVal name As String, ByVal contact As String, ByVal day As Date, ByVal table As Func(Of JALRATIX.frmFloorReservation, Button), Optional ByVal duration As String = "1 Hour", Optional ByVal slot As Func(Of JALRATIX.frmFloorReservation, Button) = Nothing) As Integer
        Screens.Answer("frmAddReservation", Sub(f)
                                                Dim a = CType(f, JALRATIX.frmAddReservation)
                                                a.t_name.Text = name
                                                a.t_contact.Text = contact
                                                a.t_covers.Text = "2"
                                                a.t_duration.SelectedItem = duration
                                                Screens.Press(a.btnSave)
                                            End Sub)
        Screens.Answer("frmFloorReservation", Sub(f)
                                                  Dim r = CType(f, JALRATIX.frmFloorReservation)
                                                  r.cboDate.Value = day
                                                  Screens.Press(If(slot Is Nothing, r.Button36, slot(r)))
                                                  Screens.Press(table(r))
                                              End Sub)
        Screens.Press(Till.Main.lnkAddReservation)
        Return New reservationDAOImpl().searchReservations(name).Single().t_reservationIDProperty
    End Function

    ''' <summary>frmMain's Search Bookings: the booking found by name and opened in frmUpdateReservation, where the steps run.</summary>
    Private Shared Sub update(ByVal name As String, ByVal id As Integer, ByVal steps As Action(Of JALRATIX.frmUpdateReservation))
        Screens.Answer("frmSearchReservation", Sub(f) FloorTests.pickBooking(f, name, id))
        Screens.Answer("frmUpdateReservation", Sub(f) steps(CType(f, JALRATIX.frmUpdateReservation)))
        Screens.Press(Till.Main.lnkSearchBookings)
    End Sub

    ''' <summary>frmUpdateReservation.btnArrived ticks the booking as arrived.</summary>
    <Fact>
    Public Sub ArrivedIsTicked()
        Screens.Run(Sub()
                        Till.Login()
                        Dim name = Db.Unique("Arriving")
                        Dim id = book(name, "0400111222", aheadDay(), Function(r) r.tbl15)
                        Assert.Equal(0, CInt(Till.Scalar("select t_isArrived from reservations where ID = @p0", id)))
                        update(name, id, Sub(u) Screens.Press(u.btnArrived))
                        Assert.Equal(1, CInt(Till.Scalar("select t_isArrived from reservations where ID = @p0", id)))
                    End Sub)
    End Sub

    ''' <summary>
    ''' frmUpdateReservation.btnTableReady: the table-ready SMS is offered only to the restaurants
    ''' it is activated for; this till's restaurant is told so and nothing is sent.
    ''' </summary>
    <Fact>
    Public Sub TableReadyIsNotSentWhereNotActivated()
        Dim mobile = StandIns.NewMobile()
        Screens.Run(Sub()
                        Till.Login()
                        Dim name = Db.Unique("Ready")
                        Dim id = book(name, mobile, aheadDay(), Function(r) r.tbl16)
                        update(name, id, Sub(u)
                                             Assert.Equal(mobile, u.t_contact.Text)
                                             Screens.Press(u.btnTableReady)
                                         End Sub)
                        Assert.True(Screens.SaidAny("Option not available to your restaurant"), String.Join(" // ", Screens.Said))
                    End Sub)
        Assert.DoesNotContain(StandIns.Outbox(), Function(l) l.StartsWith(mobile.Substring(1) & vbTab))
    End Sub

    ''' <summary>frmUpdateReservation.btnDelete takes the booking off the day's list.</summary>
    <Fact>
    Public Sub DeletedBookingLeavesTheDay()
        Screens.Run(Sub()
                        Till.Login()
                        Dim name = Db.Unique("Cancelling")
                        Dim day = aheadDay()
                        Dim id = book(name, "0400333444", day, Function(r) r.tbl17)
                        Dim dao As New reservationDAOImpl
                        Assert.Contains(dao.getReservations(day.Year, day.Month, day.Day), Function(r) r.t_nameProperty = name)
                        update(name, id, Sub(u) Screens.Press(u.btnDelete))
                        Assert.DoesNotContain(dao.getReservations(day.Year, day.Month, day.Day), Function(r) r.t_nameProperty = name)
                    End Sub)
    End Sub

    ''' <summary>frmChangeDateReservation (frmUpdateReservation's change-date link): a 2.5-hour booking moved to 9:30 PM holds all five half hours, to 11:30 PM.</summary>
    <Fact>
    Public Sub BookingMovedToHalfPastNineKeepsItsLength()
        Screens.Run(Sub()
                        Till.Login()
                        Dim name = Db.Unique("Late")
                        Dim day = aheadDay()
                        Dim id = book(name, "0400777999", day, Function(r) r.tbl19, "2.5 Hours")
                        update(name, id, Sub(u)
                                             Screens.Answer("frmChangeDateReservation", Sub(f)
                                                                                            Dim c = CType(f, JALRATIX.frmChangeDateReservation)
                                                                                            c.t_time.SelectedItem = "9:30 PM"
                                                                                            Screens.Press(c.btnSave)
                                                                                        End Sub)
                                             Screens.Follow(u.LinkLabel1)
                                         End Sub)
                        Dim slots = Db.Query("select t_21_half, t_22, t_22_half, t_23, t_23_half from reservationTime where reservationID = " & id)
                        Assert.Equal(New Integer() {1, 1, 1, 1, 1}, Assert.Single(slots).Select(Function(v) If(IsDBNull(v), 0, CInt(v))).ToArray())
                    End Sub)
    End Sub

    ''' <summary>frmFloorReservation: a table booked at 7 pm and at 9 pm shows both times on its button.</summary>
    <Fact>
    Public Sub TableBookedTwiceShowsBothTimes()
        Screens.Run(Sub()
                        Till.Login()
                        Dim day = aheadDay()
                        book(Db.Unique("Early"), "0400222333", day, Function(r) r.tbl20)
                        book(Db.Unique("Later"), "0400222444", day, Function(r) r.tbl20, "1 Hour", Function(r) r.Button32)
                        Dim shown As String = Nothing
                        Screens.Answer("frmFloorReservation", Sub(f)
                                                                  Dim r = CType(f, JALRATIX.frmFloorReservation)
                                                                  r.cboDate.Value = day
                                                                  shown = r.tbl20.Text
                                                              End Sub)
                        Screens.Press(Till.Main.lnkAddReservation)
                        Assert.Contains(vbNewLine & "7.00", shown)
                        Assert.Contains(vbNewLine & "9.00", shown)
                    End Sub)
    End Sub

    ''' <summary>frmAddReservation: a 30 minute booking at 7:30 pm on a table booked 7 to 8 pm is refused as a clash (book finds no booking of its name).</summary>
    <Fact>
    Public Sub HalfHourInsideABookedHourIsRefused()
        Screens.Run(Sub()
                        Till.Login()
                        Dim day = aheadDay()
                        book(Db.Unique("Hour"), "0400121212", day, Function(r) r.tbl21)
                        Assert.Throws(Of InvalidOperationException)(Sub() book(Db.Unique("Half"), "0400121213", day, Function(r) r.tbl21, "30 Minutes", Function(r) r.Button35))
                        Assert.True(Screens.SaidAny("Selected time conflicts with another reservation"), String.Join(" // ", Screens.Said))
                    End Sub)
    End Sub

    ''' <summary>frmAddReservation: an hour from 9:30 pm on a table booked from 10 pm is refused as a clash (book finds no booking of its name).</summary>
    <Fact>
    Public Sub HourFromHalfPastNineMeetsTheTenOClockBooking()
        Screens.Run(Sub()
                        Till.Login()
                        Dim day = aheadDay()
                        book(Db.Unique("Ten"), "0400131313", day, Function(r) r.tbl22, "1 Hour", Function(r) r.Button30)
                        Assert.Throws(Of InvalidOperationException)(Sub() book(Db.Unique("Ninethirty"), "0400131314", day, Function(r) r.tbl22, "1 Hour", Function(r) r.Button31))
                        Assert.True(Screens.SaidAny("Selected time conflicts with another reservation"), String.Join(" // ", Screens.Said))
                    End Sub)
    End Sub

    ''' <summary>frmReservationReports (Report > Reservation): the report of a booking's day holds the booking.</summary>
    <Fact>
    Public Sub ReservationReportOfTheDayHoldsTheBooking()
        Screens.Run(Sub()
                        Till.Login()
                        Dim since = Db.LastError()
                        Dim name = Db.Unique("Reported")
                        ' A day whose day and month are the same number: frmReservationReports writes the day
                        ' in the order the server reads dates and reads it back in the till's own.
                        Dim day = aheadDay()
                        Do Until day.Day = day.Month
                            day = day.AddDays(1)
                        Loop
                        book(name, "0400555666", day, Function(r) r.tbl18)
                        Dim back = BackOfficeTests.Enter()
                        Screens.Menu(back.ReservationToolStripMenuItem)
                        Dim f = Screens.Forms.frmReservationReports
                        f.dateFromReal.Value = day
                        f.dateFrom.Value = day
                        Screens.Press(f.btnNext)
                        Dim shown As List(Of String) = Nothing
                        Screens.Answer("printController", Sub(v) shown = New List(Of String)(JALRATIX.printController.receiptToPrintTill))
                        Screens.Press(f.bt_export_pdf)
                        f.Close()
                        Assert.NotNull(shown)
                        Assert.Contains("Reservation Report", shown)
                        Assert.True(shown.Exists(Function(l) l.Contains(name & " (0400555666)")), String.Join(" | ", shown) & " errors " & Db.ErrorsSince(since))
                    End Sub)
    End Sub
End Class
