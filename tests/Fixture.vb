<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Opens frmInvoice on a new database made from the schema, holding three invoices and their clients.
Public Module Fixture
    ''' <summary>
    ''' Each call makes a new folder and points DataDirectory at it, so every test starts from the
    ''' schema script with no rows left by an earlier test; it must run before the dialog opens.
    ''' </summary>
    Public Sub NewDatabase()
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Execute(IO.File.ReadAllText("Excel_Billing_Software_DB1.sql"))
        For Each client In {"Acme Ltd", "Blue Sky", "O'Brien"}
            Execute("INSERT INTO Clients(Name) VALUES (@p0)", client)
        Next
        AddInvoice(1001, #2026-11-02#, "Acme Ltd", 220D, "Partial")
        AddInvoice(1002, #2026-12-10#, "Blue Sky", 50D, "Unpaid")
        AddInvoice(1003, #2026-10-15#, "O'Brien", 300D, "Paid")
    End Sub

    Public Sub AddInvoice(invoiceNo As Long, invoiceDate As Date, client As String, grandTotal As Decimal, status As String)
        ' @p4 is bound twice, so a new invoice owes its whole grand total; the due date is 30 days
        ' after the invoice date.
        Execute("INSERT INTO InvoiceMain(InvoiceNo, InvoiceDate, DueDate, CustomerCompany, GrandTotal, TotalBalanceDue, PaymentStatus) VALUES (@p0, @p1, @p2, @p3, @p4, @p4, @p5)",
                invoiceNo, invoiceDate, invoiceDate.AddDays(30), client, grandTotal, status)
    End Sub

    Public Function Execute(sql As String, ParamArray values() As Object) As Object
        Using connection As New SqliteConnection(Excel_Billing_Software_DB1DataSetTableAdapters.SqliteTableAdapter.ConnectionString)
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Function OpenDialog() As frmInvoice
        Dim dialog As New frmInvoice()
        ' Show raises Load, which fills the tables; DoEvents handles pending messages before the
        ' test drives the form.
        dialog.Show()
        Application.DoEvents()
        Return dialog
    End Function
End Module
