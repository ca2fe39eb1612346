' The TableAdapters of Excel_Billing_Software_DB1DataSet. They read and write the SQLite file
' that stands in for the workbook's own database; each adapter's table is named by its class.
Namespace Excel_Billing_Software_DB1DataSetTableAdapters

    ''' <summary>
    ''' Each call opens its own SqliteDataAdapter and disposes it, so no connection stays open
    ''' between Fill and Update; every adapter works on the one file that ConnectionString names.
    ''' </summary>
    Public MustInherit Class SqliteTableAdapter
        ''' <summary>
        ''' Fixture.NewDatabase sets the AppDomain's DataDirectory value that |DataDirectory| stands
        ''' for, and Fixture.Execute uses this same string, so tests read what the adapters wrote.
        ''' </summary>
        Public Const ConnectionString As String = "Data Source=|DataDirectory|/Excel_Billing_Software_DB1.db"

        ''' <summary>
        ''' On by default, so each Fill replaces the table's rows, and FillByInvoiceNo then leaves
        ''' only one invoice's child rows; with it off, earlier rows stay and the read rows are
        ''' added.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Strips "TableAdapter" from the runtime class name: InvoiceBodyTableAdapter gives
        ''' InvoiceBody, which must name both the SQLite table and the DataSet table that UpdateAll
        ''' looks up.
        ''' </summary>
        Friend ReadOnly Property TableName As String = Me.GetType().Name.Replace("TableAdapter", "")

        Public Function Fill(table As DataTable) As Integer
            Return Fill(table, "SELECT * FROM " & TableName)
        End Function

        Protected Function Fill(table As DataTable, sql As String, ParamArray values() As Object) As Integer
            If ClearBeforeFill Then table.Clear()
            Using adapter As New SqliteDataAdapter(sql, ConnectionString)
                For i = 0 To values.Length - 1
                    adapter.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return adapter.Fill(table)
            End Using
        End Function

        ''' <summary>
        ''' The command builder derives INSERT, UPDATE and DELETE from the SELECT, and each row is
        ''' sent by its RowState, so one call can mix kinds. Written rows are accepted, and the
        ''' number of rows affected is returned.
        ''' </summary>
        Public Function Update(rows() As DataRow) As Integer
            Using adapter As New SqliteDataAdapter("SELECT * FROM " & TableName, ConnectionString),
                  builder As New SqliteCommandBuilder(adapter)
                ' OverwriteChanges makes UPDATE and DELETE find a row by its primary key alone, so
                ' the file's current values are overwritten whatever they are.
                builder.ConflictOption = ConflictOption.OverwriteChanges
                Return adapter.Update(rows)
            End Using
        End Function
    End Class

    ' The adapters of the invoice's child tables also read the rows of one invoice.
    Public MustInherit Class InvoiceChildTableAdapter
        Inherits SqliteTableAdapter

        Public Function FillByInvoiceNo(table As DataTable, invoiceNo As Long) As Integer
            Return Fill(table, "SELECT * FROM " & TableName & " WHERE InvoiceNo = @p0", invoiceNo)
        End Function
    End Class

    ''' <summary>
    ''' Each concrete adapter adds nothing but its name, which picks its table through TableName;
    ''' the four child-table adapters also get FillByInvoiceNo.
    ''' </summary>
    Public Class InvoiceMainTableAdapter : Inherits SqliteTableAdapter : End Class
    Public Class InvoiceBodyTableAdapter : Inherits InvoiceChildTableAdapter : End Class
    Public Class InvoiceFieldsTableAdapter : Inherits InvoiceChildTableAdapter : End Class
    Public Class InvoiceShipmentTableAdapter : Inherits InvoiceChildTableAdapter : End Class
    Public Class InvoicePaymentTableAdapter : Inherits InvoiceChildTableAdapter : End Class
    Public Class ClientsTableAdapter : Inherits SqliteTableAdapter : End Class
    Public Class CompanyTableAdapter : Inherits SqliteTableAdapter : End Class
    Public Class SalesPersonalsTableAdapter : Inherits SqliteTableAdapter : End Class
    Public Class PaymentModeTableAdapter : Inherits SqliteTableAdapter : End Class
    Public Class ShipmentModeTableAdapter : Inherits SqliteTableAdapter : End Class

    ' Adapters of tables that this dialog does not use: the designer names them in TableAdapterManager.
    Public Class CurrencyTableAdapter : End Class
    Public Class DefaultsTableAdapter : End Class
    Public Class defaultUserTableAdapter : End Class
    Public Class FieldsTableAdapter : End Class
    Public Class LanguagesTableAdapter : End Class
    Public Class logEntiesTableAdapter : End Class
    Public Class ProductsTableAdapter : End Class
    Public Class ProfileTableAdapter : End Class
    Public Class TermsTableAdapter : End Class
    Public Class userMasterTableAdapter : End Class

    ' Writes the changes of a DataSet through its adapters: inserts and updates parents first, deletes children first.
    Public Class TableAdapterManager
        Public Enum UpdateOrderOption
            InsertUpdateDelete
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property UpdateOrder As UpdateOrderOption
        Public Property InvoiceMainTableAdapter As InvoiceMainTableAdapter
        Public Property InvoiceBodyTableAdapter As InvoiceBodyTableAdapter
        Public Property InvoiceFieldsTableAdapter As InvoiceFieldsTableAdapter
        Public Property InvoiceShipmentTableAdapter As InvoiceShipmentTableAdapter
        Public Property InvoicePaymentTableAdapter As InvoicePaymentTableAdapter
        Public Property ClientsTableAdapter As ClientsTableAdapter
        Public Property CompanyTableAdapter As CompanyTableAdapter
        Public Property SalesPersonalsTableAdapter As SalesPersonalsTableAdapter
        Public Property PaymentModeTableAdapter As PaymentModeTableAdapter
        Public Property ShipmentModeTableAdapter As ShipmentModeTableAdapter
        Public Property CurrencyTableAdapter As CurrencyTableAdapter
        Public Property DefaultsTableAdapter As DefaultsTableAdapter
        Public Property defaultUserTableAdapter As defaultUserTableAdapter
        Public Property FieldsTableAdapter As FieldsTableAdapter
        Public Property LanguagesTableAdapter As LanguagesTableAdapter
        Public Property logEntiesTableAdapter As logEntiesTableAdapter
        Public Property ProductsTableAdapter As ProductsTableAdapter
        Public Property ProfileTableAdapter As ProfileTableAdapter
        Public Property TermsTableAdapter As TermsTableAdapter
        Public Property userMasterTableAdapter As userMasterTableAdapter

        ''' <summary>
        ''' Runs three passes: inserts, then updates, then deletes. In the first two, lookup tables
        ''' go before InvoiceMain and InvoiceMain before its children, so a new invoice exists
        ''' before its rows; the Deleted pass reverses the list, so a child row goes before its
        ''' invoice. Unset adapters are skipped.
        ''' </summary>
        Public Function UpdateAll(dataSet As DataSet) As Integer
            Dim adapters As SqliteTableAdapter() = {ClientsTableAdapter, CompanyTableAdapter, SalesPersonalsTableAdapter, PaymentModeTableAdapter, ShipmentModeTableAdapter,
                InvoiceMainTableAdapter, InvoiceBodyTableAdapter, InvoiceFieldsTableAdapter, InvoiceShipmentTableAdapter, InvoicePaymentTableAdapter}
            Dim count = 0
            For Each state In {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                ' Array.Reverse works in place and runs once, because Deleted is the last state.
                If state = DataViewRowState.Deleted Then Array.Reverse(adapters)
                For Each adapter In adapters
                    If adapter Is Nothing Then Continue For
                    Dim rows = dataSet.Tables(adapter.TableName).Select("", "", state)
                    ' Update accepts the rows it writes, so a row inserted in the first pass is
                    ' Unchanged by the second and is not written twice.
                    If rows.Length > 0 Then count += adapter.Update(rows)
                Next
            Next
            Return count
        End Function
    End Class
End Namespace
