' The caller of the invoice dialog: it does the workbook's part, opening the dialog and taking the invoice it loads.
Module Program
    <STAThread>
    Sub Main()
        Using dialog As New ExcelWorkbook6.frmInvoice()
            dialog.ShowDialog()
            If dialog.InvoiceNo <> 0 Then Console.WriteLine($"Loaded invoice {dialog.InvoiceNo}")
        End Using
    End Sub
End Module
