''' <summary>
''' Declares address lookups: an existence check, suburbs by postcode, and streets by postcode and
''' suburb.
''' </summary>
Public Interface deliveryAddressDAO

    Function checkIfDeliveryAddressExist() As Integer

    Function getSuburbNames(ByVal postcode As String) As List(Of String)

    Function getStreetNames(ByVal postcode As String, ByVal suburbName As String) As List(Of String)

End Interface
