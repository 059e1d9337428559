' Declares the data-access contract for reservations, giving a list of operations that
' implementing classes must provide. Many operations identify a day by three separate Integers
' (year, month, day) plus a table ID. Several operations also take a caller-built SQL string as
' theSQL, which means part of the query text comes from the caller. Write operations return an
' Integer, while reads return DTOs from DTO.Reservations, either one at a time or as lists.
Namespace DAO.Reservations
Public Interface reservationDAO

    Function getReservationsNonPopular(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer, ByVal level As Integer) As List(Of DTO.Reservations.reservationTimeDTO)

    ''' <summary>
    ''' theSQL is passed alongside the structured date and table arguments. This contract does not
    ''' fix its format, so callers and the implementing class have to agree on it.
    ''' </summary>
    Function isAvailable(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer, ByVal tableID As Integer, ByVal theSQL As String) As Integer

    Function addReservation(ByVal theDTO As DTO.Reservations.reservationDTO) As Integer

    Function addReservationContact(ByVal theDTO As DTO.Reservations.reservationContactDTO) As Integer

    ''' <summary>
    ''' addReservationTime takes only a SQL string, with no DTO. Whatever it inserts is entirely
    ''' determined by the text the caller builds.
    ''' </summary>
    Function addReservationTime(ByVal theSQL As String) As Integer

    Function getInvisibleTables() As List(Of Integer)

    Function getReservation(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer, ByVal tableID As Integer, ByVal theSQL As String) As DTO.Reservations.reservationViewDTO

    Function deleteReservation(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer, ByVal tableID As Integer, ByVal theSQL As String) As Integer

    ''' <summary>
    ''' isAvailableNow returns a String, while isAvailable returns an Integer, so callers cannot
    ''' treat the two results the same way.
    ''' </summary>
    Function isAvailableNow(ByVal tableID As Integer, ByVal theSQL As String) As String

    Function getBookedTablesSoon(ByVal theSQL As String) As List(Of Integer)

    ''' <summary>
    ''' The report operations take dateFrom and dateTo as strings rather than Integer parts. The
    ''' caller decides the date text format, and that format has to match what the implementing
    ''' class expects.
    ''' </summary>
    Function getReservationReport(ByVal dateFrom As String, ByVal dateTo As String) As List(Of DTO.Reservations.reservationReportDTO)

    Function getAllReservations() As List(Of DTO.Reservations.reservationPanelDTO)

    Function getReservations(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer) As List(Of DTO.Reservations.reservationPanelDTO)

    ''' <summary>
    ''' doDelete is an Integer rather than a Boolean, so the implementing class defines which values
    ''' count as a delete.
    ''' </summary>
    Function updateReservation(ByVal bookingID As Integer, ByVal tableID As Integer, ByVal doDelete As Integer) As Integer

    Function tickAsSeated(ByVal bookingID As Integer) As Integer

    Function getReservationForUpdate(ByVal bookingID As Integer) As DTO.Reservations.reservationViewDTO

    Function updateReservationForUpdate1(ByVal bookingID As Integer, ByVal t_name As String, ByVal t_contact As String, ByVal t_covers As Integer, ByVal t_email As String) As Integer

    Function updateReservationForUpdate2(ByVal bookingID As Integer, ByVal t_notes As String) As Integer

    Function getOnlineBooking() As List(Of DTO.Reservations.onlineBookingDTO)

    Function saveBookingMessage(ByVal theMessage As String) As Integer

    Function saveSessionName(ByVal theSession As String, ByVal index As Integer) As Integer

    Function saveCovers(ByVal t_covers As Integer, ByVal index As Integer) As Integer

    Function saveTime(ByVal t_field As String, ByVal t_showOrNot As Integer, ByVal ID As Integer) As Integer

    Function exportReservationContacts() As List(Of DTO.Reservations.reservationPanelHomeDTO)

    Function updateReservationBeforeDelete(ByVal ID As Integer, ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer) As Integer

    Function deleteReservationTime(ByVal ID As Integer) As Integer

    ''' <summary>
    ''' getReservationDuration is the only operation here that returns a Double.
    ''' </summary>
    Function getReservationDuration(ByVal ID As Integer) As Double

    Function searchReservations(ByVal t_search As String) As List(Of DTO.Reservations.searchReservationDTO)

    Function isAvailablePeekBoo(ByVal ID As Integer, ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer, ByVal theTable As Integer) As Integer

    Function getReservationReportForOneDay(ByVal dateFrom As String, ByVal dateTo As String) As List(Of DTO.Reservations.reservationReportDTO)

    ''' <summary>
    ''' getReservationReportNew takes both a string date range and separate year, month and day
    ''' Integers, so callers must supply both forms consistently.
    ''' </summary>
    Function getReservationReportNew(ByVal dateFrom As String, ByVal dateTo As String, ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer) As List(Of DTO.Reservations.reservationReportNewDTO)

    Function tickAsArrived(ByVal bookingID As Integer) As Integer

    Function getReservationsHomepage(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer) As List(Of DTO.Reservations.reservationPanelHomepageDTO)

    Function getAllSessions() As List(Of String)

    ''' <summary>
    ''' The blocked-session operations take the date in day, month, year order, which is the reverse
    ''' of the theYear, theMonth, theDay order used elsewhere. Positional calls must follow each
    ''' signature exactly.
    ''' </summary>
    Function saveBlockedSession(ByVal t_session As String, ByVal t_day As Integer, ByVal t_month As Integer, ByVal t_year As Integer) As Integer

    Function returnBlockedTimes(ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer) As List(Of DTO.Reservations.onlineBookingDTO)

    Function deleteBlockedSession(ByVal t_session As String, ByVal t_day As Integer, ByVal t_month As Integer, ByVal t_year As Integer) As Integer

    ''' <summary>
    ''' returnedBlockedSessionsForDay returns a single String, whereas returnBlockedTimes returns a
    ''' list of onlineBookingDTO for the same kind of date input.
    ''' </summary>
    Function returnedBlockedSessionsForDay(ByVal t_day As Integer, ByVal t_month As Integer, ByVal t_year As Integer) As String


End Interface
End Namespace
