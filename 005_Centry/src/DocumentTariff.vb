''' <summary>
''' Plain data holders for invoicing. An invoice holds an optional person id and a list of tariff
''' lines. Each line carries a date, name, quantity, price, tax id and optional document id.
''' </summary>
Public Class DocumentTariffInvoice
    Public Property PersonId As Long?
    Public Property Items As List(Of DocumentTariff)
End Class

Public Class DocumentTariff
    Public Property Id As Long
    Public Property TariffDate As DateTime
    Public Property Name As String
    Public Property Quantity As Decimal
    Public Property Price As Decimal
    Public Property TaxId As Long
    Public Property DocumentId As Long?
    Public Property CaseNumber As String
End Class
