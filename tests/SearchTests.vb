''' <summary>
''' Drives the invoice dialog's search controls and checks which invoice numbers the grid lists and
''' what the status label reports. The constructor seeds a fresh database with a fourth invoice and
''' opens a dialog, which Dispose closes after each test. Search and SearchDate pick a column, fill
''' that column's controls and click search. Listed then reads the grid back as a string like
''' "1001,1004".
''' </summary>
Public Class SearchTests
    Implements IDisposable

    Private ReadOnly dialog As frmInvoice

    Public Sub New()
        NewDatabase()
        ' A grand total of 20 makes this the only invoice under 50, and it gives Acme Ltd a second
        ' invoice.
        AddInvoice(1004, #2026-11-20#, "Acme Ltd", 20D, "Unpaid")
        dialog = OpenDialog()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialog.Dispose()
    End Sub

    Private Function Listed() As String
        ' Takes the first cell of each row, the invoice number, in grid order.
        Return String.Join(",", dialog.gridInvoice.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells(0).Value))
    End Function

    Private Function Search(column As String, operation As String, value As String, Optional upTo As String = "") As String
        dialog.cmbRecordsBy.SelectedItem = column
        dialog.cmbOperator.SelectedItem = operation
        ' The value fills both the single-value box and the lower bound, so one helper serves the
        ' plain operators and Between, with upTo as the upper bound.
        dialog.cmbContains.Text = value
        dialog.cmbFrom.Text = value
        dialog.cmbTo.Text = upTo
        dialog.tlbSearch.PerformClick()
        Return Listed()
    End Function

    Private Function SearchDate(column As String, filter As String, first As Date, Optional last As Date = Nothing, Optional period As String = "") As String
        dialog.cmbRecordsBy.SelectedItem = column
        dialog.cmbFilter.SelectedItem = filter
        dialog.dateFrom.Value = first
        ' An omitted Date arrives as Nothing, so the end picker is set only when a last day was
        ' passed.
        If last <> Nothing Then dialog.dateTo.Value = last
        dialog.cmbDuration.Text = period
        dialog.tlbSearch.PerformClick()
        Return Listed()
    End Function

    <Fact>
    Public Sub SearchesAColumnForAValue()
        dialog.cmbRecordsBy.SelectedItem = "CustomerCompany"
        ' Each customer is offered once and in alphabetical order, although Acme Ltd owns two
        ' invoices.
        Assert.Equal({"Acme Ltd", "Blue Sky", "O'Brien"}, dialog.cmbContains.Items.Cast(Of Object)())
        Assert.True(dialog.panelContains.Visible)
        Assert.False(dialog.panelDate.Visible)
        Assert.Equal("1002", Search("CustomerCompany", "Equals", "Blue Sky"))
        Assert.Equal("1 of 4 invoices", dialog.lblStatus.Text)
    End Sub

    <Theory>
    <InlineData("GrandTotal", "Equals", "50", "", "1002")>
    <InlineData("InvoiceNo", "Contains", "03", "", "1003")>
    <InlineData("GrandTotal", "Greater Than", "100", "", "1001,1003")>
    <InlineData("GrandTotal", "Less Than", "50", "", "1004")>
    <InlineData("GrandTotal", "Between", "50", "220", "1001,1002")>
    <InlineData("CustomerCompany", "Equals", "O'Brien", "", "1003")>
    Public Sub EachOperatorComparesAsTheColumnsType(column As String, operation As String, value As String, upTo As String, expected As String)
        Assert.Equal(expected, Search(column, operation, value, upTo))
        ' Between swaps the single-value panel for the two-bound panel.
        Assert.Equal(operation = "Between", dialog.panelBetween.Visible)
        Assert.Equal(operation <> "Between", dialog.panelContains.Visible)
    End Sub

    <Fact>
    Public Sub WithoutAColumnOrAValueAsksForOne()
        Assert.Equal("1001,1002,1003,1004", Search("", "Equals", "50"))
        Assert.Equal("Enter a value to search for.", dialog.lblStatus.Text)
        ' Sets a known filter, where Less Than 100 gives 1002 and 1004. The next two searches then
        ' show that an empty or non-numeric amount keeps that result and only prompts.
        Search("GrandTotal", "Less Than", "100")
        Assert.Equal("1002,1004", Search("GrandTotal", "Equals", ""))
        Assert.Equal("Enter a value to search for.", dialog.lblStatus.Text)
        Assert.Equal("1002,1004", Search("GrandTotal", "Equals", "abc"))
        Assert.Equal("Enter a value to search for.", dialog.lblStatus.Text)
    End Sub

    <Fact>
    Public Sub SearchesADateColumn()
        dialog.cmbRecordsBy.SelectedItem = "InvoiceDate"
        Assert.True(dialog.panelDate.Visible)
        Assert.False(dialog.panelOperatorField.Visible Or dialog.panelContains.Visible)
        Assert.Equal("1001", SearchDate("InvoiceDate", "On", #2026-11-02#))
        Assert.Equal("1 of 4 invoices", dialog.lblStatus.Text)
    End Sub

    <Theory>
    <InlineData("Before", "2026-11-02", "2026-11-02", "1003")>
    <InlineData("After", "2026-11-02", "2026-11-02", "1002,1004")>
    <InlineData("Between", "2026-10-15", "2026-11-20", "1001,1003,1004")>
    Public Sub EachDateFilterComparesTheDatePart(filter As String, first As String, last As String, expected As String)
        Assert.Equal(expected, SearchDate("InvoiceDate", filter, Date.Parse(first), Date.Parse(last)))
    End Sub

    <Fact>
    Public Sub APeriodHoldsItsFirstAndLastDay()
        ' Gives day 1 of the previous month: on the 15th, AddDays(-14) reaches the 1st and
        ' AddMonths(-1) steps back one month. lastDay is the day before the following 1st.
        Dim firstDay = Date.Today.AddDays(1 - Date.Today.Day).AddMonths(-1)
        Dim lastDay = firstDay.AddMonths(1).AddDays(-1)
        dialog.Excel_Billing_Software_DB1DataSet.InvoiceMain.Rows.Clear()
        ' Puts rows just outside the month, on its first day and on its last evening. They are
        ' numbered 1 to 4 by Count + 1, and only 2 and 3 should match, so the last day counts up
        ' to its end.
        For Each day In {firstDay.AddDays(-1), firstDay, lastDay.AddHours(23), lastDay.AddDays(1)}
            dialog.Excel_Billing_Software_DB1DataSet.InvoiceMain.Rows.Add(dialog.Excel_Billing_Software_DB1DataSet.InvoiceMain.Rows.Count + 1, day, day)
        Next
        Assert.Equal("2,3", SearchDate("InvoiceDate", "Period", Date.Today, period:="Last Month"))
    End Sub

    <Fact>
    Public Sub FiltersByTheSelectedClient()
        dialog.NameListBox.SelectedIndex = 0
        dialog.btnFilterList.PerformClick()
        Assert.Equal("1001,1004", Listed())
        Assert.Equal("2 of 4 invoices", dialog.lblStatus.Text)
    End Sub

    <Fact>
    Public Sub ExcludesTheSelectedClient()
        dialog.NameListBox.SelectedIndex = 2
        dialog.chkExclude.Checked = True
        dialog.btnFilterList.PerformClick()
        Assert.Equal("1001,1002,1004", Listed())
    End Sub

    <Fact>
    Public Sub AddsTheClientToTheCurrentFilterOrReplacesIt()
        ' Over 30 leaves 1001 and 1003. With clear unchecked, the client filter narrows that to
        ' 1001; with it checked, the filter starts over and lists both Acme invoices.
        Search("GrandTotal", "Greater Than", "30")
        dialog.NameListBox.SelectedIndex = 0
        dialog.chkClearFilter.Checked = False
        dialog.btnFilterList.PerformClick()
        Assert.Equal("1001", Listed())
        dialog.chkClearFilter.Checked = True
        dialog.btnFilterList.PerformClick()
        Assert.Equal("1001,1004", Listed())
    End Sub

    <Fact>
    Public Sub ResetShowsEveryInvoiceAgain()
        ' Typed as Object so that PerformClick is late-bound for both the button and the
        ' tool-strip button.
        For Each reset As Object In {dialog.btnResetFilter, dialog.ToolStripButton1}
            Search("GrandTotal", "Equals", "50")
            reset.PerformClick()
            Assert.Equal("1001,1002,1003,1004", Listed())
            Assert.Equal("4 of 4 invoices", dialog.lblStatus.Text)
        Next
    End Sub
End Class
