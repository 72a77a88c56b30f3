''' <summary>
''' Clicking Button1 calls VAT.Show; this class contains no other logic.
''' </summary>
Public Class VATReports

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        VAT.Show()
    End Sub
End Class
