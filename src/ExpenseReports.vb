''' <summary>
''' Fills the ExpensesByMonth data set when the form opens; the toolbar's Fill button fills
''' ExpensesByTypeDataSet with the typed text as the query argument, showing any exception's message
''' rather than failing.
''' </summary>
Public Class ExpenseReports

    Private Sub ExpenseReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ExpensesByMonthTableAdapter.Fill(Me.ExpensesByMonth.Expenses)
    End Sub

    Private Sub FillToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillToolStripButton.Click
        Try
            Me.ExpensesByTypeTableAdapter.Fill(Me.ExpensesByTypeDataSet.Expenses, TypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
