' Holds one product's details in shared fields: text values for the product, its two lines,
' category, location and stock options, two sets of tax amounts, and integer flags. Because the
' fields are Shared, the whole program sees one copy, and each write replaces the previous value.
Imports JALRATIX.DTO.Menu
Imports JALRATIX.DTO.Product

Namespace Common
    Public Class duplicateProducts

        Public Shared t_product As String
        Public Shared t_line1 As String
        Public Shared t_line2 As String
        Public Shared t_category As String
        Public Shared t_location As String
        Public Shared t_stock As String
        Public Shared t_notify As String
        Public Shared t_ignoreStock As String
        ''' <summary>
        ''' Two parallel sets of tax, ex-tax and inc-tax amounts, told apart only by their _c and _s
        ''' endings.
        ''' </summary>
        Public Shared t_Tax_c As Double
        Public Shared t_ExTax_c As Double
        Public Shared t_IncTax_c As Double
        Public Shared t_Tax_s As Double
        Public Shared t_ExTax_s As Double
        Public Shared t_IncTax_s As Double
        Public Shared chkPrinter As Integer
        Public Shared chkBarPrinter As Integer
        Public Shared chkPizzaPrinter As Integer
        Public Shared chkDiscount As Integer
        Public Shared chkScale As Integer
        Public Shared chkA As Integer
        Public Shared chkB As Integer
        Public Shared chkC As Integer
        Public Shared chkD As Integer
        Public Shared chkE As Integer
    End Class
End Namespace
