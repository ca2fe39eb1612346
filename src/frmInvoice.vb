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

    Private Sub ShowCount()
        lblStatus.Text = $"{InvoiceMainBindingSource.Count} of {Excel_Billing_Software_DB1DataSet.InvoiceMain.Rows.Count} invoices"
    End Sub
End Class
