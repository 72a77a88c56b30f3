<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IncomeTaxBandings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AccountsDataSet = New Accounts.AccountsDataSet()
        Me.Tax_BandingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tax_BandingsTableAdapter = New Accounts.AccountsDataSetTableAdapters.Tax_BandingsTableAdapter()
        Me.TableAdapterManager = New Accounts.AccountsDataSetTableAdapters.TableAdapterManager()
        Me.Tax_BandingsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Tax_BandingsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Tax_BandingsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tax_BandingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tax_BandingsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tax_BandingsBindingNavigator.SuspendLayout()
        CType(Me.Tax_BandingsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AccountsDataSet
        '
        Me.AccountsDataSet.DataSetName = "AccountsDataSet"
        Me.AccountsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tax_BandingsBindingSource
        '
        Me.Tax_BandingsBindingSource.DataMember = "Tax Bandings"
        Me.Tax_BandingsBindingSource.DataSource = Me.AccountsDataSet
        '
        'Tax_BandingsTableAdapter
        '
        Me.Tax_BandingsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Tax_BandingsTableAdapter = Me.Tax_BandingsTableAdapter
        Me.TableAdapterManager.UpdateOrder = Accounts.AccountsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Tax_BandingsBindingNavigator
        '
        Me.Tax_BandingsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Tax_BandingsBindingNavigator.BindingSource = Me.Tax_BandingsBindingSource
        Me.Tax_BandingsBindingNavigator.CountItem = Nothing
        Me.Tax_BandingsBindingNavigator.DeleteItem = Nothing
        Me.Tax_BandingsBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tax_BandingsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.Tax_BandingsBindingNavigatorSaveItem})
        Me.Tax_BandingsBindingNavigator.Location = New System.Drawing.Point(0, 327)
        Me.Tax_BandingsBindingNavigator.MoveFirstItem = Nothing
        Me.Tax_BandingsBindingNavigator.MoveLastItem = Nothing
        Me.Tax_BandingsBindingNavigator.MoveNextItem = Nothing
        Me.Tax_BandingsBindingNavigator.MovePreviousItem = Nothing
        Me.Tax_BandingsBindingNavigator.Name = "Tax_BandingsBindingNavigator"
        Me.Tax_BandingsBindingNavigator.PositionItem = Nothing
        Me.Tax_BandingsBindingNavigator.Size = New System.Drawing.Size(353, 25)
        Me.Tax_BandingsBindingNavigator.TabIndex = 2
        Me.Tax_BandingsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(56, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'Tax_BandingsBindingNavigatorSaveItem
        '
        Me.Tax_BandingsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Tax_BandingsBindingNavigatorSaveItem.Name = "Tax_BandingsBindingNavigatorSaveItem"
        Me.Tax_BandingsBindingNavigatorSaveItem.Size = New System.Drawing.Size(61, 22)
        Me.Tax_BandingsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Tax_BandingsDataGridView
        '
        Me.Tax_BandingsDataGridView.AllowUserToAddRows = False
        Me.Tax_BandingsDataGridView.AllowUserToDeleteRows = False
        Me.Tax_BandingsDataGridView.AutoGenerateColumns = False
        Me.Tax_BandingsDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Tax_BandingsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tax_BandingsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.Tax_BandingsDataGridView.DataSource = Me.Tax_BandingsBindingSource
        Me.Tax_BandingsDataGridView.Location = New System.Drawing.Point(59, 70)
        Me.Tax_BandingsDataGridView.Name = "Tax_BandingsDataGridView"
        Me.Tax_BandingsDataGridView.Size = New System.Drawing.Size(235, 150)
        Me.Tax_BandingsDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Up to"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Up to"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Tax Rate"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Tax Rate"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(56, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(250, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "You can add new income tax bands here"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(41, 242)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(267, 48)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Click Add new to add a band, type its Up to amount and Tax Rate, then click Save Data to save it"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IncomeTaxBandings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 352)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Tax_BandingsDataGridView)
        Me.Controls.Add(Me.Tax_BandingsBindingNavigator)
        Me.Name = "IncomeTaxBandings"
        Me.Text = "Income Tax Bandings"
        CType(Me.AccountsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tax_BandingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tax_BandingsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tax_BandingsBindingNavigator.ResumeLayout(False)
        Me.Tax_BandingsBindingNavigator.PerformLayout()
        CType(Me.Tax_BandingsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AccountsDataSet As Accounts.AccountsDataSet
    Friend WithEvents Tax_BandingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tax_BandingsTableAdapter As Accounts.AccountsDataSetTableAdapters.Tax_BandingsTableAdapter
    Friend WithEvents TableAdapterManager As Accounts.AccountsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Tax_BandingsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tax_BandingsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tax_BandingsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
