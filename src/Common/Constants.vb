Namespace Common
    ''' <summary>
    ''' The settings and caches the whole program shares. frmMain.checkClientOrServer and
    ''' checkIfTrial fill the connection and licence values, and simplyTouchDAOImpl loads the
    ''' options, invoice details, printer names and happy hours into it.
    ''' </summary>
    Public Module Constants

#Region "Settings loaded from the database"
        Public invoiceDTO As New DTO.SimplyTouchForTakeaway.invoiceDTO
        Public optionsDTO As New DTO.SimplyTouchForTakeaway.optionsDTO
        Public otherSettings As New DTO.SimplyTouchForTakeaway.otherSettingsDTO
        ''' <summary>One entry per day, read by Now.DayOfWeek.</summary>
        Public happyHour As New List(Of DTO.SimplyTouchForTakeaway.happyHourDTO)
        Public printerNames As New List(Of String)
        Public isPrinterDisplay As New List(Of Integer)
        Public tableNames As New List(Of DTO.SimplyTouchForTakeaway.tableNamesDTO)
#End Region

#Region "Strings"
        Public defaultCulture As String = "en-AU"
        Public dbConnectionString As String = ""
        Public reportPassword As String = ""
        Public softwareName As String = ""
        Public serverIP As String = ""
#End Region

#Region "Flags"
        Public isAdmin As Integer
        Public iTakeOut As Integer
        Public restType As Integer
        Public isServer As Integer
        Public isHoliday As Integer
        Public screenSize As Integer
        Public isScaleEnabled As Integer
        Public isHeadOfficeMenuCreated As Integer
        Public isCarWash As Integer
        Public isLoggedIn As Integer
        Public isTrial As Integer
#End Region

    End Module
End Namespace
