' The DataSet of the invoice dialog: the tables and columns that frmInvoice binds.
' A column is "Name:Type"; without a type it holds a String.
Public Class Excel_Billing_Software_DB1DataSet
    Inherits DataSet

    ''' <summary>
    ''' Each property's initializer calls AddTable while the DataSet is built, so the tables are
    ''' added in declaration order, and a table name used twice would make Tables.Add throw.
    ''' </summary>
    Public ReadOnly Property InvoiceMain As DataTable = AddTable("InvoiceMain", "InvoiceNo:Int64 InvoiceDate:DateTime DueDate:DateTime PONo RefNo CustomerID CustomerCompany CustomerStreeAddress City Country Zip Phone Email ContactPerson CompanyName SalesRep SubTotal:Decimal TaxAmount:Decimal DiscountAmount:Decimal ShipmentAmount:Decimal GrandTotal:Decimal TotalPaidAmount:Decimal TotalBalanceDue:Decimal PaymentStatus Notes PrimaryLanguage SecondaryLanguage")
    Public ReadOnly Property InvoiceBody As DataTable = AddTable("InvoiceBody", "ID:Int64 InvoiceNo:Int64 Items Quantities:Decimal UnitPrice:Decimal Amount:Decimal")
    Public ReadOnly Property InvoiceFields As DataTable = AddTable("InvoiceFields", "ID:Int64 InvoiceNo:Int64 Name Fix:Boolean Rate:Decimal Value:Decimal Plus:Boolean")
    Public ReadOnly Property InvoiceShipment As DataTable = AddTable("InvoiceShipment", "ID:Int64 InvoiceNo:Int64 ShipmentType ShipmentDate:DateTime ShippingCharge:Decimal ShipmentStatus")
    Public ReadOnly Property InvoicePayment As DataTable = AddTable("InvoicePayment", "ID:Int64 InvoiceNo:Int64 PaymentMode PaymentDate:DateTime TotalPayment:Decimal PaidAmount:Decimal BalanceDue:Decimal")
    Public ReadOnly Property Clients As DataTable = AddTable("Clients", "ID:Int64 Name")
    Public ReadOnly Property Company As DataTable = AddTable("Company", "ID:Int64 Name")
    Public ReadOnly Property SalesPersonals As DataTable = AddTable("SalesPersonals", "ID:Int64 Name")
    Public ReadOnly Property PaymentMode As DataTable = AddTable("PaymentMode", "ID:Int64 Name")
    Public ReadOnly Property ShipmentMode As DataTable = AddTable("ShipmentMode", "ID:Int64 Name")

    ''' <summary>
    ''' Splits the spec on single spaces and adds one column per word. Each column's type is the
    ''' name after the colon, resolved as a System type such as Int64, DateTime, Decimal or Boolean.
    ''' </summary>
    Private Function AddTable(name As String, columns As String) As DataTable
        Dim table = Tables.Add(name)
        For Each column In columns.Split(" "c)
            ' Appending ":String" gives every word a type part: "Amount:Decimal" becomes Amount
            ' and Decimal, with the extra String ignored, while "Items" becomes Items and String.
            Dim parts = (column & ":String").Split(":"c)
            table.Columns.Add(parts(0), Type.GetType("System." & parts(1)))
        Next
        Return table
    End Function
End Class
