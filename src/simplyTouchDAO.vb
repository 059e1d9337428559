''' <summary>
''' Declares a data-access contract for till, settings, floor map, happy hour and report operations,
''' declared outside any namespace block unlike the DAO.Reservations and DAO.Staff contracts. Most
''' writes return an Integer, and settings round-trip through a matching get and update pair that
''' share one DTO type. Many report reads take a startingDate string and all return lists of the
''' same DTO.Printing.printTillBalanceDTO, so a change to that DTO affects every report at once.
''' Some operations accept caller-built SQL text instead of structured arguments.
''' </summary>
Public Interface simplyTouchDAO

    'simply touch till
    Function getLastTill() As DTO.SimplyTouchTill.tillDTO

    ''' <summary>
    ''' insertTill takes both an order ID and a payment ID, and getLastTill reads back a single
    ''' tillDTO.
    ''' </summary>
    Function insertTill(ByVal orderID As Integer, ByVal t_paymentID As Integer) As Integer

    'simply touch for takeaway
    Function getInvoiceDetails() As DTO.SimplyTouchForTakeaway.invoiceDTO

    Function updateInvoiceDetails(ByVal invoice As DTO.SimplyTouchForTakeaway.invoiceDTO) As Integer

    Function getOptions() As DTO.SimplyTouchForTakeaway.optionsDTO

    Function updateOptions(ByVal options As DTO.SimplyTouchForTakeaway.optionsDTO) As Integer

    ''' <summary>
    ''' getSQLDate takes free query text and returns an Integer. This contract does not define how
    ''' the text is interpreted.
    ''' </summary>
    Function getSQLDate(ByVal t_query As String) As Integer

    Function checkPassword(ByVal t_pass As String) As Integer

    Function updatePassword(ByVal t_pass As String) As Integer

    Function insertError(ByVal t_error As String) As Integer

    Function syncGetErrors() As List(Of String)

    Function updateErrors() As Integer

    Function getRandomKey() As Integer

    Function activateSoftware(ByVal theKey As String, ByVal simplyKey As String) As Integer

    ''' <summary>
    ''' t_wages is an Integer, as is showWages in getTillExpenses, so the implementing class defines
    ''' which values select wages.
    ''' </summary>
    Function insertTillExpense(ByVal t_staff As String, ByVal t_notes As String, ByVal t_total As Double, ByVal t_wages As Integer) As Integer

    ''' <summary>
    ''' The startingDate parameters are strings throughout. The caller chooses their format, and it
    ''' must match what the implementing class parses.
    ''' </summary>
    Function getTillExpenses(ByVal startingDate As String, ByVal showWages As Integer) As List(Of DTO.Printing.printTillBalanceDTO)

    Function getDocketInformation() As DTO.SimplyTouchForTakeaway.docketOffersDTO

    Function saveDocketInformation(ByVal theDocket As DTO.SimplyTouchForTakeaway.docketOffersDTO) As Integer

    Function getLoyaltyTransaction(ByVal startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO)

    Function getPrinterNameLabels() As List(Of String)

    Function updatePrinterLabelNames(ByVal allPrinters As List(Of String)) As Integer

    Function getScaleSettings() As List(Of DTO.SimplyTouchForTakeaway.scaleSettingsDTO)

    Function updateScaleSettings(ByVal scale As DTO.SimplyTouchForTakeaway.scaleSettingsDTO) As Integer

    Function addTillHistory(ByVal theTill As DTO.SimplyTouchForTakeaway.tillHistoryDTO) As Integer

    Function getTillHistory(ByVal startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO)

    Function checkTrainingMode() As Integer

    Function getFloorMap() As List(Of DTO.SimplyTouchForTakeaway.floorMapDTO)

    ''' <summary>
    ''' updateFloorMap is overloaded. This form takes a table and X and Y Integers, while the later
    ''' form takes a SQL string, and the compiler picks between them by argument types.
    ''' </summary>
    Function updateFloorMap(ByVal theTable As Integer, ByVal theX As Integer, ByVal theY As Integer) As Integer

    Function resetTables() As Integer

    Function getTableNames() As List(Of DTO.SimplyTouchForTakeaway.tableNamesDTO)

    ''' <summary>
    ''' The three last-order-ID reads are separate operations, and nothing here says their results
    ''' agree.
    ''' </summary>
    Function getLastOrderID() As Integer

    Function getLastOrderIDFromItems() As Integer

    Function getLastOrderIDFromItemsTemp() As Integer

    ''' <summary>
    ''' saveTableNames takes the whole list at once, which pairs it with getTableNames for a
    ''' read-modify-write round trip.
    ''' </summary>
    Function saveTableNames(ByVal theTables As List(Of DTO.SimplyTouchForTakeaway.tableNamesDTO)) As Integer

    Function getVouchersAdded(ByVal startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO)

    Function changeTableLevel(ByVal tableID As Integer, ByVal t_level As Integer, ByVal t_style As Integer) As Integer

    Function getHappyHour(ByVal theDay As Integer) As List(Of DTO.SimplyTouchForTakeaway.happyHourDTO)

    ''' <summary>
    ''' updateHappyHour takes a list for all days, while getHappyHour reads one day by an Integer.
    ''' </summary>
    Function updateHappyHour(ByVal allDays As List(Of DTO.SimplyTouchForTakeaway.happyHourDTO)) As Integer

    Function isHappyHourNow() As Integer

    Function getAccountTotalForEndOfDay(ByVal startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO)

    Function getOtherSettings() As DTO.SimplyTouchForTakeaway.otherSettingsDTO

    Function updateOtherSettings(ByVal theDTO As DTO.SimplyTouchForTakeaway.otherSettingsDTO) As Integer

    Function getTableStyle(ByVal tableID As Integer) As Integer

    Function updateTableStyle(ByVal tableID As Integer, ByVal theStyle As Integer) As Integer

    Function getTableFloor(ByVal tableID As Integer) As Integer

    Function getIsPrinterDisplay() As List(Of Integer)

    Function updateIsPrinterDisplay(ByVal theList As List(Of Integer)) As Integer

    ''' <summary>
    ''' doesFloorNameExit returns an Integer rather than a Boolean, so callers must compare it
    ''' against the values the implementing class uses.
    ''' </summary>
    Function doesFloorNameExit(ByVal theName As String) As Integer

    Function addFloorName(ByVal t_nickname As String) As Integer

    ''' <summary>
    ''' addFloorDetails takes raw SQL text, so the caller builds the entire statement.
    ''' </summary>
    Function addFloorDetails(ByVal theSQL As String) As Integer

    Function getAllMaps() As List(Of String)

    Function getFloorMapByNickname(ByVal t_nickname As String) As List(Of DTO.SimplyTouchForTakeaway.floorMapDTO)

    Function updateFloorMap(ByVal theSQL As String) As Integer

    Function getTableIDfromName(ByVal tableName As String) As Integer

    Function getVoucherTransaction(ByVal startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO)

    Function getVouchersRedeemed(ByVal startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO)

    Function getENTReport(ByVal startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO)

    Function getDeletedReport(ByVal startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO)

    ''' <summary>
    ''' returnAllOpenOrders returns a single String instead of a list.
    ''' </summary>
    Function returnAllOpenOrders() As String

    Function setAllSettings() As Integer

    Function deleteFloorMap(ByVal mapName As String) As Integer

End Interface
