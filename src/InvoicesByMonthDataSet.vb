Partial Class InvoicesByMonthDataSet
End Class
