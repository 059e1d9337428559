' Declares the data-access contract for staff records, login, clocking, rosters, wages and a staff
' report. Staff records travel as DTO.Staff.staffDTO, and roster reads return roster DTOs keyed by
' Date values. Writes return an Integer, and reads return a single DTO or a list of them.
Namespace DAO.Staff
Public Interface staffDAO

    Function addStaff(ByVal thestaff As DTO.Staff.staffDTO) As Integer

    Function addStaffStartup(ByVal thestaff As DTO.Staff.staffDTO) As Integer

    Function updateStaff(ByVal thestaff As DTO.Staff.staffDTO) As Integer

    Function deleteStaff(ByVal staffID As Integer) As Integer

    Function setDefault() As Integer

    Function getStaff(ByVal searchQuery As String, ByVal searchOption As String) As List(Of DTO.Staff.staffDTO)

    Function getLastStaff() As DTO.Staff.staffDTO

    Function anyNonAdmin() As Integer

    ''' <summary>
    ''' staffLogin takes the password as an Integer and returns a full staffDTO.
    ''' </summary>
    Function staffLogin(ByVal t_pass As Integer) As DTO.Staff.staffDTO

    Function areTheyAllZero() As Integer

    Function checkClock(ByVal staffID As Integer) As Integer

    ''' <summary>
    ''' ClockIn and ClockOut take no staff identifier, unlike checkClock, so which staff member they
    ''' act on is left to the implementing class.
    ''' </summary>
    Function ClockIn() As Integer

    Function ClockOut() As Integer

    Function getStaffID(ByVal theName As String) As Integer

    Function getStaffRoster() As List(Of DTO.Staff.staffRosterDTO)

    Function getStaffRosterFor(ByVal theFirstDate As Date, ByVal t_staffID As Integer) As List(Of DTO.Staff.staffRosterStaffDTO)

    ''' <summary>
    ''' fromTime and toTime are Integers carried separately from theDate, so the implementing class
    ''' defines their unit.
    ''' </summary>
    Function addRoster(ByVal staffID As Integer, ByVal fromTime As Integer, ByVal toTime As Integer, ByVal theDate As Date) As Integer

    Function deleteRoster(ByVal staffID As Integer, ByVal theDate As Date) As Integer

    Function getTodayRoster(ByVal fromDate As Date) As List(Of DTO.Staff.staffRosterDTO)

    Function getTodayRosterFor(ByVal fromDate As Date, ByVal staffID As Integer) As List(Of DTO.Staff.staffRosterStaffDTO)

    Function printRoster(ByVal theDate As Date) As List(Of DTO.Staff.staffRosterExportDTO)

    Function getRosterForWeek(ByVal theFirstDate As Date) As List(Of DTO.Staff.staffRosterDTO)

    Function getStaffDefaultPage(ByVal staffID As Integer) As List(Of Integer)

    Function exportStaffLogins() As List(Of DTO.Staff.loginExportDTO)

    Function getAllClockedIn() As List(Of DTO.Staff.staffDTO)

    ''' <summary>
    ''' updateClockIn takes an Integer count of minutes for the record identified by theID.
    ''' </summary>
    Function updateClockIn(ByVal theID As Integer, ByVal minutes As Integer) As Integer

    Function getAllClockedOut() As List(Of DTO.Staff.staffDTO)

    Function ClockOutBefore3Am() As Integer

    Function getStaffAdvancedWages(ByVal staffID As Integer) As List(Of Double)

    ''' <summary>
    ''' saveStaffAdvancedWages takes the whole list of Doubles, which pairs it with
    ''' getStaffAdvancedWages for a read-modify-write round trip.
    ''' </summary>
    Function saveStaffAdvancedWages(ByVal staffID As Integer, ByVal allWages As List(Of Double)) As Integer

    ''' <summary>
    ''' The report range is passed as six Integers in day, month, year order for each end, rather
    ''' than as Date values.
    ''' </summary>
    Function getPage5StaffReport(ByVal day1from As Integer, ByVal month1from As Integer, ByVal year1from As Integer, ByVal day1to As Integer, ByVal month1to As Integer, ByVal year1to As Integer) As List(Of DTO.Page5.page5StaffReport)

    Function addPrintTillReportToLogs() As Integer

End Interface
End Namespace
