Namespace MCMainDataSetTableAdapters

    ''' <summary>
    ''' Holds the table adapters of MCMainDataSet that a form's designer hands to it, with the update order
    ''' the designer sets.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property AttachmentsTableAdapter As AttachmentsTableAdapter
        Public Property EquipInventoryTableAdapter As Object
        Public Property InventoryTableAdapter As InventoryTableAdapter
        Public Property Parts_AssetsTableAdapter As Parts_AssetsTableAdapter
        Public Property Parts_AssignTableAdapter As Object
        Public Property Parts_CompareTableAdapter As Object
        Public Property Parts_CostsTableAdapter As Parts_CostsTableAdapter
        Public Property Parts_GroupsTableAdapter As Parts_GroupsTableAdapter
        Public Property Parts_MoveTableAdapter As Parts_MoveTableAdapter
        Public Property Parts_SubsTableAdapter As Parts_SubsTableAdapter
        Public Property Parts_VendorsTableAdapter As Parts_VendorsTableAdapter
        Public Property SpecialTableAdapter As SpecialTableAdapter
    End Class
End Namespace
