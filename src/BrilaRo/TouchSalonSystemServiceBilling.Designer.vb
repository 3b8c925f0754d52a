'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''Written by hand in the plainest form that tblServiceBillingTableAdapter uses.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class TouchSalonSystemServiceBilling
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "TouchSalonSystemServiceBilling"
        MyBase.Tables.Add(New tblServiceBillingDataTable())
    End Sub
    
    Public ReadOnly Property tblServiceBilling() As tblServiceBillingDataTable
        Get
            Return CType(MyBase.Tables("tblServiceBilling"),tblServiceBillingDataTable)
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class tblServiceBillingDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("tblServiceBilling")
            Dim columnID As Global.System.Data.DataColumn = MyBase.Columns.Add("ID", GetType(Integer))
            For Each columnName As String In New String() {"MembersID", "FullName", "Category1", "Category2", "Category3", "Category4", "Service1", "Service2", "Service3", "Service4", "Price1", "Price2", "Price3", "Price4", "Total", "Date"}
                MyBase.Columns.Add(columnName, GetType(String))
            Next
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnID}, true))
            columnID.AutoIncrement = true
            columnID.AutoIncrementSeed = -1
            columnID.AutoIncrementStep = -1
            columnID.AllowDBNull = false
            columnID.ReadOnly = true
            columnID.Unique = true
        End Sub
    End Class
End Class
