Public Class frmInvoice

    ' The invoice that Load & Close hands to the caller.
    Public ReadOnly Property InvoiceNo As Long

    ' Set while the totals are worked out or the child rows are read, when a change of a child row needs no new totals.
    Private workingOut As Boolean

    ' The search tab's filter, kept while the Invoice tab lists the shown invoice alone.
    Private searchFilter As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.InvoiceMainTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.InvoiceMain)
        Me.ClientsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Clients)
        Me.CompanyTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Company)
        Me.SalesPersonalsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.SalesPersonals)
        Me.PaymentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.PaymentMode)
        Me.ShipmentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.ShipmentMode)
        ShowCount()
    End Sub

    Private Sub cmbRecordsBy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbRecordsBy.SelectedIndexChanged
        Dim column = cmbRecordsBy.Text
        Dim values = Excel_Billing_Software_DB1DataSet.InvoiceMain.Rows.Cast(Of DataRow)().Select(Function(row) row(column)).Distinct().ToArray()
        For Each combo In {cmbContains, cmbFrom, cmbTo}
            combo.Items.Clear()
            combo.Items.AddRange(values)
        Next
        ShowSearchPanels()
    End Sub

    ' A date column is searched through panelDate, any other through an operator and one or two values.
    Private Sub ShowSearchPanels() Handles cmbOperator.SelectedIndexChanged
        Dim byDate = IsDateColumn()
        Dim between = cmbOperator.Text = "Between"
        panelDate.Visible = byDate
        For Each part As Control In {Label39, Label40, panelOperatorField}
            part.Visible = Not byDate
        Next
        panelContains.Visible = Not byDate AndAlso Not between
        panelBetween.Visible = Not byDate AndAlso between
    End Sub

    Private Function IsDateColumn() As Boolean
        Return Excel_Billing_Software_DB1DataSet.InvoiceMain.Columns(cmbRecordsBy.Text)?.DataType Is GetType(Date)
    End Function

    Private Sub tlbSearch_Click(sender As Object, e As EventArgs) Handles tlbSearch.Click
        Dim filter = If(IsDateColumn(), DateFilter(), ValueFilter())
        If filter = "" Then
            lblStatus.Text = "Enter a value to search for."
        Else
            Try
                FilterInvoices(filter)
                ShowCount()
            Catch ex As EvaluateException
                ' A value that the column's type can't take, as an empty one, leaves the list as it was.
                lblStatus.Text = "Enter a value to search for."
            End Try
        End If
    End Sub

    ' A condition on the chosen column; the quoted values convert to the column's type.
    Private Function ValueFilter() As String
        Dim column = cmbRecordsBy.Text
        Dim between = cmbOperator.Text = "Between"
        If column = "" OrElse If(between, cmbFrom.Text = "" OrElse cmbTo.Text = "", cmbContains.Text = "") Then Return ""
        Select Case cmbOperator.Text
            Case "Between" : Return $"{column} >= {Quoted(cmbFrom.Text)} AND {column} <= {Quoted(cmbTo.Text)}"
            Case "Contains" : Return $"CONVERT({column}, 'System.String') LIKE {Quoted("*" & cmbContains.Text & "*")}"
            Case "Greater Than" : Return $"{column} > {Quoted(cmbContains.Text)}"
            Case "Less Than" : Return $"{column} < {Quoted(cmbContains.Text)}"
            Case Else : Return $"{column} = {Quoted(cmbContains.Text)}"
        End Select
    End Function

    ' A condition on the date part of the chosen date column; weeks start on Monday.
    Private Function DateFilter() As String
        Dim column = cmbRecordsBy.Text
        Dim first = dateFrom.Value.Date, last = dateTo.Value.Date, today = Date.Today
        Select Case cmbFilter.Text
            Case "On" : last = first
            Case "Before" : Return $"{column} < {DateLiteral(first)}"
            Case "After" : Return $"{column} >= {DateLiteral(first.AddDays(1))}"
            Case "Between"
            Case "Period"
                Dim week = today.AddDays(-((today.DayOfWeek + 6) Mod 7))
                Dim month = today.AddDays(1 - today.Day)
                Dim year = New Date(today.Year, 1, 1)
                Select Case cmbDuration.Text
                    Case "Today" : first = today : last = today
                    Case "Yesterday" : first = today.AddDays(-1) : last = first
                    Case "This Week" : first = week : last = week.AddDays(6)
                    Case "Last Week" : first = week.AddDays(-7) : last = week.AddDays(-1)
                    Case "This Month" : first = month : last = month.AddMonths(1).AddDays(-1)
                    Case "Last Month" : first = month.AddMonths(-1) : last = month.AddDays(-1)
                    Case "This Year" : first = year : last = year.AddYears(1).AddDays(-1)
                    Case "Last Year" : first = year.AddYears(-1) : last = year.AddDays(-1)
                    Case Else : Return ""
                End Select
            Case Else : Return ""
        End Select
        Return $"{column} >= {DateLiteral(first)} AND {column} < {DateLiteral(last.AddDays(1))}"
    End Function

    Private Sub btnFilterList_Click(sender As Object, e As EventArgs) Handles btnFilterList.Click
        Dim filter = $"CustomerCompany {If(chkExclude.Checked, "<>", "=")} {Quoted(NameListBox.Text)}"
        If Not chkClearFilter.Checked AndAlso InvoiceMainBindingSource.Filter <> "" Then filter = $"({InvoiceMainBindingSource.Filter}) AND {filter}"
        FilterInvoices(filter)
        ShowCount()
    End Sub

    ' Narrows the invoice list from its first row, since Mono keeps a position past the end of a narrowed list.
    Private Sub FilterInvoices(filter As String)
        InvoiceMainBindingSource.Position = 0
        InvoiceMainBindingSource.Filter = filter
    End Sub

    Private Sub ResetFilter() Handles btnResetFilter.Click, ToolStripButton1.Click
        InvoiceMainBindingSource.RemoveFilter()
        ShowCount()
    End Sub

    Private Sub btnModify_Click(sender As Object, e As EventArgs) Handles btnModify.Click
        If InvoiceMainBindingSource.Current Is Nothing Then
            lblStatus.Text = "Select an invoice first."
        Else
            tabInvoice.SelectedTab = edit
        End If
    End Sub

    Private Sub tabInvoice_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabInvoice.SelectedIndexChanged
        If tabInvoice.SelectedTab Is edit Then
            searchFilter = InvoiceMainBindingSource.Filter
            ShowInvoice()
        Else
            ' What Update did not write is dropped, as the child rows are read again when an invoice is shown.
            Dim invoice As DataRowView = InvoiceMainBindingSource.Current
            Excel_Billing_Software_DB1DataSet.InvoiceMain.RejectChanges()
            InvoiceMainBindingSource.Filter = searchFilter
            If invoice IsNot Nothing Then InvoiceMainBindingSource.Position = InvoiceMainBindingSource.Find("InvoiceNo", invoice("InvoiceNo"))
            ShowCount()
        End If
    End Sub

    Private Sub Back_Click(sender As Object, e As EventArgs) Handles Button2.Click, tlbInvoice.Click
        tabInvoice.SelectedTab = search
    End Sub

    ' Reads the child rows of the current invoice, and of no other. The invoice is listed alone, so that new totals
    ' that move it in a sorted or filtered search list leave it current.
    Private Sub ShowInvoice()
        Dim invoice As DataRowView = InvoiceMainBindingSource.Current
        Dim invoiceNo = If(invoice?("InvoiceNo"), 0)
        If invoice IsNot Nothing Then FilterInvoices($"InvoiceNo = {invoiceNo}")
        workingOut = True
        InvoiceBodyTableAdapter.FillByInvoiceNo(Excel_Billing_Software_DB1DataSet.InvoiceBody, invoiceNo)
        InvoiceFieldsTableAdapter.FillByInvoiceNo(Excel_Billing_Software_DB1DataSet.InvoiceFields, invoiceNo)
        InvoiceShipmentTableAdapter.FillByInvoiceNo(Excel_Billing_Software_DB1DataSet.InvoiceShipment, invoiceNo)
        InvoicePaymentTableAdapter.FillByInvoiceNo(Excel_Billing_Software_DB1DataSet.InvoicePayment, invoiceNo)
        workingOut = False
    End Sub

    Private ReadOnly Property ChildGrids As DataGridView()
        Get
            Return {gridItems, gridShipment, gridPayment, gridFields}
        End Get
    End Property

    ' The grid beside a navigator's button.
    Private Shared Function GridOf(button As Object) As DataGridView
        Return CType(button, ToolStripItem).Owner.Parent.Controls.OfType(Of DataGridView)().Single()
    End Function

    Private Sub AddRow_Click(sender As Object, e As EventArgs) Handles tlbItemAdd.Click, tlbShipAdd.Click, tlbPayAdd.Click, tlbFieldAdd.Click
        Dim invoice As DataRowView = InvoiceMainBindingSource.Current
        If invoice Is Nothing Then Return
        Dim grid = GridOf(sender), source As BindingSource = grid.DataSource
        Dim row = Excel_Billing_Software_DB1DataSet.Tables(source.DataMember).NewRow()
        row("InvoiceNo") = invoice("InvoiceNo")
        If source Is InvoicePaymentBindingSource Then row("TotalPayment") = invoice("TotalBalanceDue")
        row.Table.Rows.Add(row)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(line) line.DataBoundItem.Row Is row).Cells(0)
        StartEdit(grid)
    End Sub

    Private Sub EditRow_Click(sender As Object, e As EventArgs) Handles tlbItemEdit.Click, tlbShipEdit.Click, tlbPayEdit.Click, tlbFieldEdit.Click
        Dim grid = GridOf(sender)
        If grid.CurrentRow IsNot Nothing Then StartEdit(grid)
    End Sub

    ' Mono keeps each column read-only where the grid was; the columns follow the grid as they do on .NET.
    Private Sub StartEdit(grid As DataGridView)
        grid.ReadOnly = False
        For Each column As DataGridViewColumn In grid.Columns
            column.ReadOnly = False
        Next
        grid.Focus()
        grid.BeginEdit(True)
    End Sub

    Private Sub DeleteRow_Click(sender As Object, e As EventArgs) Handles tlbItemDel.Click, tlbShipDel.Click, tlbPayDel.Click, tlbFieldDel.Click
        Dim grid = GridOf(sender), source As BindingSource = grid.DataSource
        ' The typing in the row ends first: Mono leaves the grid's current cell on a row that is removed while edited.
        grid.CancelEdit()
        If source.Current IsNot Nothing Then source.RemoveCurrent()
    End Sub

    ' A child row is left when its grid's position moves: the grid is read-only again.
    Private Sub ChildRow_Left(sender As Object, e As EventArgs) Handles InvoiceBodyBindingSource.PositionChanged, InvoiceShipmentBindingSource.PositionChanged, InvoicePaymentBindingSource.PositionChanged, InvoiceFieldsBindingSource.PositionChanged
        For Each grid In ChildGrids
            If grid.DataSource Is sender Then grid.ReadOnly = True
        Next
    End Sub

    ' Works the current invoice's totals out again from its child rows, after any change of one: a row added
    ' or deleted, or a cell typed into (a typed row is committed only when it is left).
    Private Sub WorkOutTotals() Handles InvoiceBodyBindingSource.ListChanged, InvoiceFieldsBindingSource.ListChanged, InvoiceShipmentBindingSource.ListChanged, InvoicePaymentBindingSource.ListChanged,
            gridItems.CellEndEdit, gridShipment.CellEndEdit, gridPayment.CellEndEdit, gridFields.CellEndEdit
        Dim invoice As DataRowView = InvoiceMainBindingSource.Current
        If invoice Is Nothing OrElse workingOut Then Return
        workingOut = True
        Dim subTotal = 0D, tax = 0D, discount = 0D, shipment = 0D, paid = 0D
        For Each item As DataRowView In InvoiceBodyBindingSource.List
            SetValue(item.Row, "Amount", Number(item("Quantities")) * Number(item("UnitPrice")))
            subTotal += item("Amount")
        Next
        For Each field As DataRowView In InvoiceFieldsBindingSource.List
            If Not field("Fix").Equals(True) Then SetValue(field.Row, "Value", subTotal * Number(field("Rate")) / 100)
            If field("Plus").Equals(True) Then tax += Number(field("Value")) Else discount += Number(field("Value"))
        Next
        For Each shipping As DataRowView In InvoiceShipmentBindingSource.List
            shipment += Number(shipping("ShippingCharge"))
        Next
        For Each payment As DataRowView In InvoicePaymentBindingSource.List
            SetValue(payment.Row, "BalanceDue", Number(payment("TotalPayment")) - Number(payment("PaidAmount")))
            paid += Number(payment("PaidAmount"))
        Next
        Dim grandTotal = subTotal + tax - discount + shipment
        SetValue(invoice.Row, "SubTotal", subTotal)
        SetValue(invoice.Row, "TaxAmount", tax)
        SetValue(invoice.Row, "DiscountAmount", discount)
        SetValue(invoice.Row, "ShipmentAmount", shipment)
        SetValue(invoice.Row, "GrandTotal", grandTotal)
        SetValue(invoice.Row, "TotalPaidAmount", paid)
        SetValue(invoice.Row, "TotalBalanceDue", grandTotal - paid)
        SetValue(invoice.Row, "PaymentStatus", If(grandTotal - paid <= 0, "Paid", If(paid > 0, "Partial", "Unpaid")))
        ' Mono's bound labels do not follow a changed row by themselves.
        InvoiceMainBindingSource.ResetBindings(False)
        workingOut = False
    End Sub

    Private Sub btnUpdateInvoice_Click(sender As Object, e As EventArgs) Handles btnUpdateInvoice.Click
        For Each grid In ChildGrids
            grid.EndEdit()
            CType(grid.DataSource, BindingSource).EndEdit()
        Next
        InvoiceMainBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Excel_Billing_Software_DB1DataSet)
        ShowInvoice()
    End Sub

    ' Hands the current invoice to the caller; the button's DialogResult closes the dialog.
    Private Sub LoadInvoice_Click(sender As Object, e As EventArgs) Handles Button1.Click, btnLoadInvoice.Click
        Dim invoice As DataRowView = InvoiceMainBindingSource.Current
        If invoice IsNot Nothing Then _InvoiceNo = invoice("InvoiceNo")
    End Sub

    Private Sub ShowCount()
        lblStatus.Text = $"{InvoiceMainBindingSource.Count} of {Excel_Billing_Software_DB1DataSet.InvoiceMain.Rows.Count} invoices"
    End Sub

    Private Shared Function Quoted(value As String) As String
        Return "'" & value.Replace("'", "''") & "'"
    End Function

    Private Shared Function Number(value As Object) As Decimal
        Return If(IsDBNull(value), 0D, CDec(value))
    End Function

    Private Shared Sub SetValue(row As DataRow, column As String, value As Object)
        If Not value.Equals(row(column)) Then row(column) = value
    End Sub

    Private Shared Function DateLiteral(value As Date) As String
        Return "#" & value.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture) & "#"
    End Function
End Class
