Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class datasetTimbradoProv
    Inherits Global.System.Data.DataSet
    
    Private tableTIMBRADO_PROVEEDOR As TIMBRADO_PROVEEDORDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property TIMBRADO_PROVEEDOR() As TIMBRADO_PROVEEDORDataTable
        Get
            Return Me.tableTIMBRADO_PROVEEDOR
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "datasetTimbradoProv"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/datasetTimbradoProv.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTIMBRADO_PROVEEDOR = New TIMBRADO_PROVEEDORDataTable()
        MyBase.Tables.Add(Me.tableTIMBRADO_PROVEEDOR)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class TIMBRADO_PROVEEDORDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnPROVEEDOR As Global.System.Data.DataColumn
        
        Private columnNOMBRE As Global.System.Data.DataColumn
        
        Private columnTIMBRADO As Global.System.Data.DataColumn
        
        Private columnESTABLECIMIENTO As Global.System.Data.DataColumn
        
        Private columnP_EMISION As Global.System.Data.DataColumn
        
        Private columnFEC_INICIO As Global.System.Data.DataColumn
        
        Private columnFEC_VENCE As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TIMBRADO_PROVEEDOR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
            Me.columnPROVEEDOR = New Global.System.Data.DataColumn("PROVEEDOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROVEEDOR)
            Me.columnNOMBRE = New Global.System.Data.DataColumn("NOMBRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE)
            Me.columnTIMBRADO = New Global.System.Data.DataColumn("TIMBRADO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIMBRADO)
            Me.columnESTABLECIMIENTO = New Global.System.Data.DataColumn("ESTABLECIMIENTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTABLECIMIENTO)
            Me.columnP_EMISION = New Global.System.Data.DataColumn("P_EMISION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_EMISION)
            Me.columnFEC_INICIO = New Global.System.Data.DataColumn("FEC_INICIO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEC_INICIO)
            Me.columnFEC_VENCE = New Global.System.Data.DataColumn("FEC_VENCE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEC_VENCE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPROVEEDOR}, true))
            Me.columnPROVEEDOR.AllowDBNull = false
            Me.columnPROVEEDOR.Unique = true
            Me.columnPROVEEDOR.MaxLength = 15
            Me.columnNOMBRE.MaxLength = 60
            Me.columnESTABLECIMIENTO.MaxLength = 10
            Me.columnP_EMISION.MaxLength = 10
        End Sub
    End Class
End Class
