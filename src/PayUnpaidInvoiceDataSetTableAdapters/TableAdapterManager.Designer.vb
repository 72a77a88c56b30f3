Namespace PayUnpaidInvoiceDataSetTableAdapters

    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Private _updateOrder As UpdateOrderOption

        Private _invoicesTableAdapter As InvoicesTableAdapter

        Private _backupDataSetBeforeUpdate As Boolean

        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property

        Public Property InvoicesTableAdapter() As InvoicesTableAdapter
            Get
                Return Me._invoicesTableAdapter
            End Get
            Set
                Me._invoicesTableAdapter = value
            End Set
        End Property

        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption

            InsertUpdateDelete = 0

            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
