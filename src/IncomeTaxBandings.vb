''' <summary>
''' Lists the income tax bands (each taxes the profit up to its "Up to" amount at its "Tax Rate"
''' per cent). Rows cannot be deleted here: the grid blocks row deletion and the navigator has no
''' delete button.
''' </summary>
Public Class IncomeTaxBandings

    Private Sub Tax_BandingsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tax_BandingsBindingNavigatorSaveItem.Click
        ' Validate commits the cell being edited and EndEdit the current row, so UpdateAll sees them.
        Me.Validate()
        Me.Tax_BandingsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AccountsDataSet)

    End Sub

    Private Sub IncomeTaxBandings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Tax_BandingsTableAdapter.Fill(Me.AccountsDataSet.Tax_Bandings)

    End Sub
End Class
