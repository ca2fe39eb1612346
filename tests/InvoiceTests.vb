''' <summary>
''' Drives frmInvoice the way a user would, by setting list positions, clicking its buttons and
''' typing into grid cells, then checks the bound rows, the labels and the SQLite file. xUnit builds
''' a new instance for each test, so the constructor gives every test a fresh database and dialog,
''' and Dispose closes that dialog. The database holds the fixture's three invoices plus child rows
''' of invoice 1001, whose stored totals equal what WorkOutTotals works out, so showing the invoice
''' unchanged changes no total. Modify opens an invoice on the edit tab, Type commits a cell through
''' the grid's editing control, and Cells reads one grid column across all rows.
''' </summary>
Public Class InvoiceTests
    Implements IDisposable

    Private ReadOnly dialog As frmInvoice

    ' Invoice 1001: items 2 x 50 and 4 x 25, VAT 5 % added, a fixed discount of 5, shipping 15, 100 paid of 220.
    Public Sub New()
        NewDatabase()
        For Each item In {(1001, "Widget", 2, 50), (1001, "Gadget", 4, 25), (1002, "Service", 1, 50)}
            Execute("INSERT INTO InvoiceBody(InvoiceNo, Items, Quantities, UnitPrice, Amount) VALUES (@p0, @p1, @p2, @p3, @p2 * @p3)", item.Item1, item.Item2, item.Item3, item.Item4)
        Next
        Dim field = "INSERT INTO InvoiceFields(InvoiceNo, Name, Fix, Rate, Value, Plus) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)"
        Execute(field, 1001, "VAT", False, 5, 10, True)
        Execute(field, 1001, "Loyalty", True, 0, 5, False)
        Execute("INSERT INTO InvoiceShipment(InvoiceNo, ShipmentType, ShippingCharge) VALUES (@p0, @p1, @p2)", 1001, "Courier", 15)
        Execute("INSERT INTO InvoicePayment(InvoiceNo, PaymentMode, TotalPayment, PaidAmount, BalanceDue) VALUES (@p0, @p1, @p2, @p3, @p4)", 1001, "Cash", 220, 100, 120)
        ' These equal the worked-out totals: 200 + 10 − 5 + 15 gives the grand total of 220 that
        ' AddInvoice stored, and 220 − 100 leaves 120 due.
        Execute("UPDATE InvoiceMain SET SubTotal = @p0, TaxAmount = @p1, DiscountAmount = @p2, ShipmentAmount = @p3, TotalPaidAmount = @p4, TotalBalanceDue = @p5 WHERE InvoiceNo = @p6",
                200, 10, 5, 15, 100, 120, 1001)
        dialog = OpenDialog()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialog.Dispose()
    End Sub

    ''' <summary>
    ''' While the edit tab is shown the invoice list holds only the shown invoice, so Current is
    ''' that invoice.
    ''' </summary>
    Private Function Invoice(column As String) As Object
        Return CType(dialog.InvoiceMainBindingSource.Current, DataRowView)(column)
    End Function

    ''' <summary>
    ''' Selecting the edit tab makes the dialog read this invoice's child rows; positions 0, 1 and 2
    ''' are invoices 1001, 1002 and 1003.
    ''' </summary>
    Private Sub Modify(position As Integer)
        dialog.InvoiceMainBindingSource.Position = position
        dialog.btnModify.PerformClick()
    End Sub

    ' Types a value into a cell of the grid's current row, as the user does.
    Private Sub Type(grid As DataGridView, column As String, text As String)
        ' Finds the column by DataPropertyName, the bound DataTable column, whereas Cells takes
        ' the grid's own column name.
        grid.CurrentCell = grid.CurrentRow.Cells(grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = column).Index)
        ' BeginEdit returns False on a read-only cell, so a test must click Add or Edit before
        ' typing.
        Assert.True(grid.IsCurrentCellInEditMode OrElse grid.BeginEdit(True))
        grid.EditingControl.Text = text
        ' Committing the cell raises CellEndEdit, which makes the dialog work the totals out
        ' again.
        grid.EndEdit()
    End Sub

    ''' <summary>
    ''' An empty cell adds an empty entry; for invoice 1001's amounts this gives "100,100".
    ''' </summary>
    Private Function Cells(grid As DataGridView, column As String) As String
        Return String.Join(",", grid.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells(column).Value))
    End Function

    <Fact>
    Public Sub OpensTheCurrentInvoiceWithOnlyItsOwnRows()
        Modify(1)
        Assert.Same(dialog.edit, dialog.tabInvoice.SelectedTab)
        Assert.Equal("1002", dialog.txtInvoiceID.Text)
        ' Invoice 1002 has one item and no payment, so none of invoice 1001's rows may remain
        ' after the refill.
        Assert.Equal("Service", Cells(dialog.gridItems, "ItemsDataGridViewTextBoxColumn"))
        Assert.Equal(0, dialog.gridPayment.Rows.Count)
        dialog.Button2.PerformClick()
        Modify(0)
        Assert.Equal("Widget,Gadget", Cells(dialog.gridItems, "ItemsDataGridViewTextBoxColumn"))
    End Sub

    <Fact>
    Public Sub ModifyWithoutAnInvoiceAsksForOne()
        ' No invoice has number 0, so the list is empty and Current is Nothing.
        dialog.InvoiceMainBindingSource.Filter = "InvoiceNo = 0"
        dialog.btnModify.PerformClick()
        Assert.Equal("Select an invoice first.", dialog.lblStatus.Text)
        Assert.Same(dialog.search, dialog.tabInvoice.SelectedTab)
    End Sub

    <Fact>
    Public Sub BackReturnsToTheSearchTab()
        For Each back As Object In {dialog.Button2, dialog.tlbInvoice}
            Modify(1)
            back.PerformClick()
            Assert.Same(dialog.search, dialog.tabInvoice.SelectedTab)
            ' Going back finds the shown invoice again in the search list, so position 1 stays on
            ' invoice 1002.
            Assert.Equal(1002L, Invoice("InvoiceNo"))
        Next
    End Sub

    <Fact>
    Public Sub TheInvoiceStaysShownWhenItsTotalsTakeItOutOfTheSearchList()
        ' Only invoice 1002 is Unpaid. Paying its 50 makes it Paid and would drop it from this
        ' filter, but the edit tab lists it alone, so it stays current.
        dialog.InvoiceMainBindingSource.Filter = "PaymentStatus = 'Unpaid'"
        Modify(0)
        dialog.tlbPayAdd.PerformClick()
        Type(dialog.gridPayment, "PaidAmount", "50")
        Assert.Equal(1002L, Invoice("InvoiceNo"))
        Assert.Equal("Paid", Invoice("PaymentStatus"))
        dialog.Button2.PerformClick()
        ' Going back restores the search filter that was set before the edit tab opened.
        Assert.Equal("PaymentStatus = 'Unpaid'", dialog.InvoiceMainBindingSource.Filter)
    End Sub

    <Fact>
    Public Sub ModifiesTheInvoiceThatASearchLeavesAfterBack()
        ' "Equals" falls to the "=" case, and NameListBox index 1 picks the second client, so both
        ' ways of narrowing keep only invoice 1002.
        dialog.cmbRecordsBy.SelectedItem = "CustomerCompany"
        dialog.cmbOperator.SelectedItem = "Equals"
        dialog.cmbContains.Text = "Blue Sky"
        dialog.NameListBox.SelectedIndex = 1
        For Each narrow As Object In {dialog.tlbSearch, dialog.btnFilterList}
            dialog.btnResetFilter.PerformClick()
            ' Each pass leaves invoice 1003 current before narrowing, which checks that narrowing
            ' moves the position to the first invoice left, not an old one.
            Modify(2)
            dialog.Button2.PerformClick()
            narrow.PerformClick()
            dialog.btnModify.PerformClick()
            Assert.Equal("1002", dialog.txtInvoiceID.Text)
            dialog.Button2.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub LeavingAnInvoiceBeforeUpdateDropsItsTotalsWithItsRows()
        Modify(0)
        dialog.tlbItemAdd.PerformClick()
        Type(dialog.gridItems, "Quantities", "3")
        Type(dialog.gridItems, "UnitPrice", "10")
        ' Going back rejects the new totals; opening the invoice again reads its rows from the
        ' file, so the unsaved item is gone and Update writes a sub-total of 200.
        dialog.Button2.PerformClick()
        Modify(0)
        dialog.btnUpdateInvoice.PerformClick()
        Assert.Equal(200D, CDec(Execute("SELECT SubTotal FROM InvoiceMain WHERE InvoiceNo = @p0", 1001)))
    End Sub

    <Fact>
    Public Sub AddsEditsAndDeletesAnItemWithTheTotals()
        Modify(0)
        Dim grid = dialog.gridItems
        dialog.tlbItemAdd.PerformClick()
        Type(grid, "Items", "Bolt")
        Type(grid, "Quantities", "3")
        Type(grid, "UnitPrice", "10")
        Assert.Equal(1001L, grid.CurrentRow.DataBoundItem("InvoiceNo"))
        ' Each amount is Quantities × UnitPrice: 2 × 50, 4 × 25 and 3 × 10, giving a sub-total of
        ' 230.
        Assert.Equal("100,100,30", Cells(grid, "AmountDataGridViewTextBoxColumn"))
        Assert.Equal(230D, Invoice("SubTotal"))
        ' VAT has no fixed value, so it is 5 % of 230 = 11.5, and the grand total is 230 + 11.5 −
        ' 5 + 15 = 251.5.
        Assert.Equal(11.5D, Invoice("TaxAmount"))
        Assert.Equal(251.5D, Invoice("GrandTotal"))
        Assert.Equal("251.5", dialog.lblPayTotal.Text)

        dialog.InvoiceBodyBindingSource.Position = 0
        ' Moving the position leaves the edited row and makes the grid read-only again, so Edit
        ' must be clicked before typing.
        Assert.True(grid.ReadOnly)
        dialog.tlbItemEdit.PerformClick()
        Type(grid, "Quantities", "1")
        ' Widget's quantity goes from 2 to 1: 50 + 100 + 30 = 180.
        Assert.Equal(180D, Invoice("SubTotal"))

        dialog.tlbItemDel.PerformClick()
        Assert.Equal("Gadget,Bolt", Cells(grid, "ItemsDataGridViewTextBoxColumn"))
        ' The current row, Widget, is deleted: 100 + 30 = 130.
        Assert.Equal(130D, Invoice("SubTotal"))

        grid.CurrentCell = grid.Rows(1).Cells(0)
        dialog.tlbItemEdit.PerformClick()
        ' Deleting the row while its cell is being edited must end the edit first, so that the
        ' next Edit click does not work on the removed row.
        dialog.tlbItemDel.PerformClick()
        dialog.tlbItemEdit.PerformClick()
        Assert.Equal("Gadget", Cells(grid, "ItemsDataGridViewTextBoxColumn"))
    End Sub

    <Fact>
    Public Sub AddEditsTheNewRowOfASortedGrid()
        Modify(0)
        dialog.gridItems.Sort(dialog.gridItems.Columns(0), ComponentModel.ListSortDirection.Ascending)
        dialog.tlbItemAdd.PerformClick()
        ' Sorting can put the new row anywhere in the grid, so Add must find the line bound to
        ' that row; its Items value is still empty.
        Assert.Equal(DBNull.Value, dialog.gridItems.CurrentRow.DataBoundItem("Items"))
    End Sub

    <Fact>
    Public Sub AddsAShipment()
        Modify(0)
        dialog.tlbShipAdd.PerformClick()
        Type(dialog.gridShipment, "ShippingCharge", "10")
        ' 15 + 10 = 25 for shipping, and 220 + 10 = 230 for the grand total.
        Assert.Equal(25D, Invoice("ShipmentAmount"))
        Assert.Equal(230D, Invoice("GrandTotal"))
    End Sub

    <Fact>
    Public Sub AddsAPaymentOfTheBalanceDue()
        Modify(0)
        dialog.tlbPayAdd.PerformClick()
        ' A new payment starts at the invoice's balance due of 120; paying all of it brings the
        ' total paid to 220 and the balance due to 0.
        Assert.Equal(120D, dialog.gridPayment.CurrentRow.DataBoundItem("TotalPayment"))
        Type(dialog.gridPayment, "PaidAmount", "120")
        Assert.Equal(0D, dialog.gridPayment.CurrentRow.DataBoundItem("BalanceDue"))
        Assert.Equal(220D, Invoice("TotalPaidAmount"))
        Assert.Equal(0D, Invoice("TotalBalanceDue"))
        Assert.Equal("Paid", Invoice("PaymentStatus"))
        Assert.Equal("0", dialog.lblBalanceDue.Text)
    End Sub

    <Theory>
    <InlineData("0", "Unpaid")>
    <InlineData("219", "Partial")>
    <InlineData("220", "Paid")>
    Public Sub ThePaidAmountSetsTheStatus(paid As String, status As String)
        Modify(0)
        dialog.tlbPayEdit.PerformClick()
        Type(dialog.gridPayment, "PaidAmount", paid)
        ' The one payment is of 220: 0 paid leaves 220 due (Unpaid), 219 leaves 1 due with
        ' something paid (Partial), and 220 leaves 0 due (Paid).
        Assert.Equal(status, Invoice("PaymentStatus"))
    End Sub

    <Fact>
    Public Sub AddsATaxAndADiscountLine()
        Modify(0)
        Dim grid = dialog.gridFields
        dialog.tlbFieldAdd.PerformClick()
        Type(grid, "Rate", "10")
        Type(grid, "Plus", "True")
        dialog.tlbFieldAdd.PerformClick()
        Type(grid, "Fix", "True")
        Type(grid, "Value", "7")
        Type(grid, "Plus", "False")
        ' The new rate line is 10 % of 200 = 20, and the fixed line keeps its typed 7, after VAT
        ' 10 and Loyalty 5.
        Assert.Equal("10,5,20,7", Cells(grid, "ValueDataGridViewTextBoxColumn"))
        Assert.Equal(30D, Invoice("TaxAmount"))
        Assert.Equal(12D, Invoice("DiscountAmount"))
        ' Tax is 10 + 20 = 30, discount is 5 + 7 = 12, and the grand total is 200 + 30 − 12 + 15 =
        ' 233.
        Assert.Equal(233D, Invoice("GrandTotal"))
    End Sub

    <Fact>
    Public Sub AFixedValueStaysWhereARateFollowsTheSubTotal()
        Modify(0)
        dialog.tlbItemEdit.PerformClick()
        Type(dialog.gridItems, "Quantities", "4")
        ' Widget now gives 4 × 50, so the sub-total is 300 and VAT becomes 5 % = 15, while the
        ' fixed Loyalty value stays 5.
        Assert.Equal("15,5", Cells(dialog.gridFields, "ValueDataGridViewTextBoxColumn"))
    End Sub

    <Fact>
    Public Sub UpdateWritesTheInvoiceAndReadsItsRowsBack()
        Modify(0)
        dialog.tlbItemAdd.PerformClick()
        Type(dialog.gridItems, "Quantities", "3")
        Type(dialog.gridItems, "UnitPrice", "10")
        Dim saved = "SELECT COUNT(*) FROM InvoiceBody WHERE InvoiceNo = @p0 AND Amount = @p1"
        ' The new item is only in the DataSet until Update writes it.
        Assert.Equal(0L, Execute(saved, 1001, 30))
        dialog.btnUpdateInvoice.PerformClick()
        Assert.Equal(1L, Execute(saved, 1001, 30))
        Assert.Equal(251.5D, CDec(Execute("SELECT GrandTotal FROM InvoiceMain WHERE InvoiceNo = @p0", 1001)))
        ' After Update the rows are read again, so the new row carries the ID that the file gave
        ' it.
        Assert.Equal(Execute("SELECT MAX(ID) FROM InvoiceBody"), dialog.gridItems.Rows(2).DataBoundItem("ID"))
    End Sub

    ' Invoice No ties the invoice to its rows: it takes no typing, so Update neither parts them nor meets a used number.
    <Fact>
    Public Sub InvoiceNoTakesNoTyping()
        Modify(1)
        dialog.txtInvoiceID.Focus()
        dialog.txtInvoiceID.SelectAll()
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each key In "1001"
            ' Each character is sent as a window message straight to the text box's window
            ' procedure, as typed keys arrive.
            wndProc.Invoke(dialog.txtInvoiceID, {Message.Create(dialog.txtInvoiceID.Handle, &H102, New IntPtr(AscW(key)), IntPtr.Zero)})
        Next
        dialog.btnUpdateInvoice.Focus()
        dialog.btnUpdateInvoice.PerformClick()
        Assert.Equal(1002L, Invoice("InvoiceNo"))
        Assert.Equal("Service", Cells(dialog.gridItems, "ItemsDataGridViewTextBoxColumn"))
    End Sub

    <Fact>
    Public Sub ADeletedRowIsGoneFromTheDatabaseAfterUpdate()
        Modify(0)
        dialog.tlbShipDel.PerformClick()
        dialog.btnUpdateInvoice.PerformClick()
        ' Invoice 1001's shipment is the only one in the file, so the Deleted pass of UpdateAll
        ' must leave the table empty.
        Assert.Equal(0L, Execute("SELECT COUNT(*) FROM InvoiceShipment"))
    End Sub

    <Fact>
    Public Sub LoadAndCloseHandsTheInvoiceToTheCaller()
        Dim caller As New frmInvoice()
        ' Shown runs once the modal dialog is displayed; Button1's DialogResult then closes it, so
        ' ShowDialog returns with invoice 1003 handed over.
        AddHandler caller.Shown, Sub()
                                     caller.InvoiceMainBindingSource.Position = 2
                                     caller.Button1.PerformClick()
                                 End Sub
        caller.ShowDialog()
        Assert.Equal(1003L, caller.InvoiceNo)
        caller.Dispose()
    End Sub
End Class
