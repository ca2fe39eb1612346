''' <summary>
''' Checks that opening the invoice dialog on a fresh database lists three invoices and reports that
''' count.
''' </summary>
Public Class OpeningTests
    Public Sub New()
        NewDatabase()
    End Sub

    <Fact>
    Public Sub ListsEveryInvoiceOfTheDatabase()
        Using dialog = OpenDialog()
            Assert.Equal(3, dialog.gridInvoice.Rows.Count)
            Assert.Equal("3 of 3 invoices", dialog.lblStatus.Text)
        End Using
    End Sub
End Class
