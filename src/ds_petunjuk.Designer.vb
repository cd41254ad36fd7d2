'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ds_petunjuk")>  _
Public Class ds_petunjuk
    Inherits Global.System.Data.DataSet
    
    Private tablepetunjuk As Global.System.Data.DataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property petunjuk() As Global.System.Data.DataTable
        Get
            Return Me.tablepetunjuk
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "ds_petunjuk"
        Me.tablepetunjuk = New Global.System.Data.DataTable("petunjuk")
        Dim columnstate As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("state", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
        Me.tablepetunjuk.Columns.Add(columnstate)
        Me.tablepetunjuk.Columns.Add(New Global.System.Data.DataColumn("teks", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        Me.tablepetunjuk.Columns.Add(New Global.System.Data.DataColumn("next", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        Me.tablepetunjuk.Columns.Add(New Global.System.Data.DataColumn("back", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        Me.tablepetunjuk.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnstate}, true))
        MyBase.Tables.Add(Me.tablepetunjuk)
    End Sub
End Class
