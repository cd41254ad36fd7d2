'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ds_perawatan")>  _
Public Class ds_perawatan
    Inherits Global.System.Data.DataSet
    
    Private tableperawatan As Global.System.Data.DataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property perawatan() As Global.System.Data.DataTable
        Get
            Return Me.tableperawatan
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "ds_perawatan"
        Me.tableperawatan = New Global.System.Data.DataTable("perawatan")
        Dim columnstate As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("state", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
        Me.tableperawatan.Columns.Add(columnstate)
        Me.tableperawatan.Columns.Add(New Global.System.Data.DataColumn("tips1", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        Me.tableperawatan.Columns.Add(New Global.System.Data.DataColumn("tips2", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        Me.tableperawatan.Columns.Add(New Global.System.Data.DataColumn("next", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        Me.tableperawatan.Columns.Add(New Global.System.Data.DataColumn("back", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        Me.tableperawatan.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnstate}, true))
        MyBase.Tables.Add(Me.tableperawatan)
    End Sub
End Class
