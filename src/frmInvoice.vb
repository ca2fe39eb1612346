Public Class frmInvoice

    ' The invoice that Load & Close hands to the caller.
    Public ReadOnly Property InvoiceNo As Long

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
            InvoiceMainBindingSource.Filter = filter
            ShowCount()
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
        InvoiceMainBindingSource.Filter = filter
        ShowCount()
    End Sub

    Private Sub ResetFilter() Handles btnResetFilter.Click, ToolStripButton1.Click
        InvoiceMainBindingSource.RemoveFilter()
        ShowCount()
    End Sub

    Private Sub ShowCount()
        lblStatus.Text = $"{InvoiceMainBindingSource.Count} of {Excel_Billing_Software_DB1DataSet.InvoiceMain.Rows.Count} invoices"
    End Sub

    Private Shared Function Quoted(value As String) As String
        Return "'" & value.Replace("'", "''") & "'"
    End Function

    Private Shared Function DateLiteral(value As Date) As String
        Return "#" & value.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture) & "#"
    End Function
End Class
