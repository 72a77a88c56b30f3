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

    Private Sub Tax_BandingsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Tax_BandingsBindingSource.ListChanged
        ' The navigator's Add new makes the new row current on .NET; Mono's BindingSource.AddNew leaves
        ' the position where it was, so what is typed next would go into another row.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then Me.Tax_BandingsBindingSource.Position = e.NewIndex
    End Sub

    Private Sub IncomeTaxBandings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Tax_BandingsTableAdapter.Fill(Me.AccountsDataSet.Tax_Bandings)

    End Sub
End Class
