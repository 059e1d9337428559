' Defines the request and response message shapes for five service operations: getBookings,
' updateBooking, doGetStoreHours, doAddBooking and doGetBooking. Each operation has a request
' class and a response class, and each of these holds a single public Body field. That Body is a
' separate class whose public fields carry the operation's parameters or its result. Because the
' outer classes are unwrapped, the Body member's Name becomes the top-level element of the message
' body, and the Body's fields appear inside it in their declared Order. A caller fills a Body,
' wraps it in the matching request class, and reads the result field from the response's Body.
Option Strict On
Option Explicit On


Namespace iTakeOutWS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getBookingsRequest
        
        ''' <summary>
        ''' With IsWrapped false, no element named after this class is written, so this Name is the
        ''' outermost element of the message body. Renaming it changes the XML the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getBookings", [Namespace]:="http://posvendor.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.getBookingsRequestBody
        
        ''' <summary>
        ''' Leaves Body as Nothing, so it has to be assigned afterwards for the request to carry any
        ''' parameters.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given Body reference rather than a copy, so later changes to that object show
        ''' up in this request.
        ''' </summary>
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.getBookingsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://posvendor.example/iTakeOut")>  _
    Partial Public Class getBookingsRequestBody
        
        ''' <summary>
        ''' EmitDefaultValue is false, so a secret left as Nothing produces no element at all
        ''' instead of an empty or nil one.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public secret As String
        
        ''' <summary>
        ''' This member has no EmitDefaultValue setting, so storeID is always written, including
        ''' when it is 0. Order 1 places it after secret, and reading expects the elements in this
        ''' sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns in the same sequence as the Order values, secret then storeID.
        ''' </summary>
        Public Sub New(ByVal secret As String, ByVal storeID As Integer)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getBookingsResponse
        
        ''' <summary>
        ''' The response is unwrapped in the same way, so this Name must match the top-level element
        ''' the service returns or the Body is not filled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getBookingsResponse", [Namespace]:="http://posvendor.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.getBookingsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.getBookingsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://posvendor.example/iTakeOut")>  _
    Partial Public Class getBookingsResponseBody
        
        ''' <summary>
        ''' A Nothing result is omitted when written. A response that lacks this element leaves
        ''' getBookingsResult as Nothing, so callers need to check for Nothing before reading the
        ''' bookings.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getBookingsResult As JALRATIX.iTakeOutWS.ArrayOfBookings
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array object as passed; no copy is made.
        ''' </summary>
        Public Sub New(ByVal getBookingsResult As JALRATIX.iTakeOutWS.ArrayOfBookings)
            MyBase.New
            Me.getBookingsResult = getBookingsResult
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class updateBookingRequest
        
        ''' <summary>
        ''' This Name is the element under which the four update parameters are sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="updateBooking", [Namespace]:="http://posvendor.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.updateBookingRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.updateBookingRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://posvendor.example/iTakeOut")>  _
    Partial Public Class updateBookingRequestBody
        
        ''' <summary>
        ''' secret is a String for this operation, and a Nothing value is omitted from the XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public secret As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        ''' <summary>
        ''' Written as 0 when left unset, because default values are still emitted for this member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public bookingID As Integer
        
        ''' <summary>
        ''' confirmed is sent as a plain integer, and this class applies no range or meaning to it,
        ''' so any Integer value passes through unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public confirmed As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 3. storeID, bookingID and confirmed are all Integer, so
        ''' swapping two of them at a call site still compiles and sends the wrong values; named
        ''' arguments avoid this.
        ''' </summary>
        Public Sub New(ByVal secret As String, ByVal storeID As Integer, ByVal bookingID As Integer, ByVal confirmed As Integer)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
            Me.bookingID = bookingID
            Me.confirmed = confirmed
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class updateBookingResponse
        
        ''' <summary>
        ''' Carries the single integer result of updateBooking inside this element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="updateBookingResponse", [Namespace]:="http://posvendor.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.updateBookingResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.updateBookingResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://posvendor.example/iTakeOut")>  _
    Partial Public Class updateBookingResponseBody
        
        ''' <summary>
        ''' Without EmitDefaultValue false, the result is always written. If the element is absent
        ''' when reading, updateBookingResult stays at 0, which cannot be told apart from a real 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public updateBookingResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateBookingResult As Integer)
            MyBase.New
            Me.updateBookingResult = updateBookingResult
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class doGetStoreHoursRequest
        
        ''' <summary>
        ''' This Name is the top-level element for the store hours request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doGetStoreHours", [Namespace]:="http://posvendor.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doGetStoreHoursRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doGetStoreHoursRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://posvendor.example/iTakeOut")>  _
    Partial Public Class doGetStoreHoursRequestBody
        
        ''' <summary>
        ''' Here secret is an Integer, unlike the String secret in getBookings and updateBooking, so
        ''' the same value cannot be passed to both without conversion. An unset secret is sent as
        ''' 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public secret As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are Integer, so the order secret then storeID matters at every call.
        ''' </summary>
        Public Sub New(ByVal secret As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.secret = secret
            Me.storeID = storeID
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class doGetStoreHoursResponse
        
        ''' <summary>
        ''' Wraps the store hours result under this element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doGetStoreHoursResponse", [Namespace]:="http://posvendor.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doGetStoreHoursResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doGetStoreHoursResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://posvendor.example/iTakeOut")>  _
    Partial Public Class doGetStoreHoursResponseBody
        
        ''' <summary>
        ''' The hours come back as ArrayOfInt. If the element is missing, the field is Nothing
        ''' rather than an empty array.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public doGetStoreHoursResult As JALRATIX.iTakeOutWS.ArrayOfInt
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doGetStoreHoursResult As JALRATIX.iTakeOutWS.ArrayOfInt)
            MyBase.New
            Me.doGetStoreHoursResult = doGetStoreHoursResult
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class doAddBookingRequest
        
        ''' <summary>
        ''' This Name is the top-level element under which all thirteen booking fields are sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doAddBooking", [Namespace]:="http://posvendor.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doAddBookingRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doAddBookingRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://posvendor.example/iTakeOut")>  _
    Partial Public Class doAddBookingRequestBody
        
        ''' <summary>
        ''' Integer secret, as in doGetStoreHours. It is always written, 0 included.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public secret As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public customerID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public storeID As Integer
        
        ''' <summary>
        ''' Every String member of this class has EmitDefaultValue false, so any of t_dateText
        ''' through t_notes left as Nothing is dropped from the XML entirely.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public t_dateText As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public t_first As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public t_last As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public t_email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public t_mobile As String
        
        ''' <summary>
        ''' Omitted when Nothing, like the other text fields above it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public t_notes As String
        
        ''' <summary>
        ''' The booking day is sent as three separate integers alongside t_dateText. Nothing here
        ''' keeps them consistent with each other, and no range check is done, so a month of 13 is
        ''' sent as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public t_bookingYear As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public t_bookingMonth As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public t_bookingDay As Integer
        
        ''' <summary>
        ''' Always written, even as 0, because this member uses the default emit behaviour.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public t_covers As Integer
        
        ''' <summary>
        ''' Leaves every string as Nothing and every integer as 0. Sent unchanged, this request
        ''' contains only the seven integer elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Thirteen positional parameters in Order sequence. Runs of same-typed neighbours, such as
        ''' the three leading integers and the six strings, compile silently if swapped, so named
        ''' arguments are the safer way to call it.
        ''' </summary>
        Public Sub New(ByVal secret As Integer, ByVal customerID As Integer, ByVal storeID As Integer, ByVal t_dateText As String, ByVal t_first As String, ByVal t_last As String, ByVal t_email As String, ByVal t_mobile As String, ByVal t_notes As String, ByVal t_bookingYear As Integer, ByVal t_bookingMonth As Integer, ByVal t_bookingDay As Integer, ByVal t_covers As Integer)
            MyBase.New
            Me.secret = secret
            Me.customerID = customerID
            Me.storeID = storeID
            Me.t_dateText = t_dateText
            Me.t_first = t_first
            Me.t_last = t_last
            Me.t_email = t_email
            Me.t_mobile = t_mobile
            Me.t_notes = t_notes
            Me.t_bookingYear = t_bookingYear
            Me.t_bookingMonth = t_bookingMonth
            Me.t_bookingDay = t_bookingDay
            Me.t_covers = t_covers
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class doAddBookingResponse
        
        ''' <summary>
        ''' Carries the integer returned by doAddBooking.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doAddBookingResponse", [Namespace]:="http://posvendor.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doAddBookingResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doAddBookingResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://posvendor.example/iTakeOut")>  _
    Partial Public Class doAddBookingResponseBody
        
        ''' <summary>
        ''' Always emitted. If the element is missing from a response, the value reads as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public doAddBookingResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal doAddBookingResult As Integer)
            MyBase.New
            Me.doAddBookingResult = doAddBookingResult
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class doGetBookingRequest
        
        ''' <summary>
        ''' This Name is the top-level element for fetching a single booking.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doGetBooking", [Namespace]:="http://posvendor.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doGetBookingRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doGetBookingRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://posvendor.example/iTakeOut")>  _
    Partial Public Class doGetBookingRequestBody
        
        ''' <summary>
        ''' This request carries no secret member, only customerID then storeID.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public customerID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public storeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both parameters are Integer, so passing storeID first would compile and send the values
        ''' reversed.
        ''' </summary>
        Public Sub New(ByVal customerID As Integer, ByVal storeID As Integer)
            MyBase.New
            Me.customerID = customerID
            Me.storeID = storeID
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class doGetBookingResponse
        
        ''' <summary>
        ''' Wraps the string result of doGetBooking under this element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="doGetBookingResponse", [Namespace]:="http://posvendor.example/iTakeOut", Order:=0)>  _
        Public Body As JALRATIX.iTakeOutWS.doGetBookingResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As JALRATIX.iTakeOutWS.doGetBookingResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://posvendor.example/iTakeOut")>  _
    Partial Public Class doGetBookingResponseBody
        
        ''' <summary>
        ''' The booking comes back as a single String. A missing element leaves it Nothing, so
        ''' callers must handle Nothing before parsing or displaying it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public doGetBookingResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the string as given; no parsing or validation happens here.
        ''' </summary>
        Public Sub New(ByVal doGetBookingResult As String)
            MyBase.New
            Me.doGetBookingResult = doGetBookingResult
        End Sub
        
    End Class
    
End Namespace
