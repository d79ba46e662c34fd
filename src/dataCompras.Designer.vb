Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class dataCompras
    Inherits Global.System.Data.DataSet
    
    Private tableCOMPRAS_CAB As COMPRAS_CABDataTable
    
    Private tableCOMPRAS_DET As COMPRAS_DETDataTable
    
    Private relationFK__COMPRAS_D__ID_FA__18EBB532 As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property COMPRAS_CAB() As COMPRAS_CABDataTable
        Get
            Return Me.tableCOMPRAS_CAB
        End Get
    End Property
    
    Public ReadOnly Property COMPRAS_DET() As COMPRAS_DETDataTable
        Get
            Return Me.tableCOMPRAS_DET
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "dataCompras"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dataCompras.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCOMPRAS_CAB = New COMPRAS_CABDataTable()
        MyBase.Tables.Add(Me.tableCOMPRAS_CAB)
        Me.tableCOMPRAS_DET = New COMPRAS_DETDataTable()
        MyBase.Tables.Add(Me.tableCOMPRAS_DET)
        Me.relationFK__COMPRAS_D__ID_FA__18EBB532 = New Global.System.Data.DataRelation("FK__COMPRAS_D__ID_FA__18EBB532", New Global.System.Data.DataColumn() {Me.tableCOMPRAS_CAB.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCOMPRAS_DET.ID_FACColumn}, false)
        Me.Relations.Add(Me.relationFK__COMPRAS_D__ID_FA__18EBB532)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class COMPRAS_CABDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCLIENTE As Global.System.Data.DataColumn
        
        Private columnNOMBRE As Global.System.Data.DataColumn
        
        Private columnRUC As Global.System.Data.DataColumn
        
        Private columnFECHA_CREACION As Global.System.Data.DataColumn
        
        Private columnFECHA_VENCIMIENTO As Global.System.Data.DataColumn
        
        Private columnCONDICION_PAGO As Global.System.Data.DataColumn
        
        Private columnUSR_ID As Global.System.Data.DataColumn
        
        Private columnUSR_ID_UPDATE As Global.System.Data.DataColumn
        
        Private columnUPDATE_FECH As Global.System.Data.DataColumn
        
        Private columnTIMBRADO As Global.System.Data.DataColumn
        
        Private columnPUNTO_EMISION As Global.System.Data.DataColumn
        
        Private columnPUNTO_EXPED As Global.System.Data.DataColumn
        
        Private columnTIMBRADO_INICIO As Global.System.Data.DataColumn
        
        Private columnTIMBRADO_FINAL As Global.System.Data.DataColumn
        
        Private columnTOTAL_FACTURA As Global.System.Data.DataColumn
        
        Private columnESTADO As Global.System.Data.DataColumn
        
        Private columnTOTPAGO As Global.System.Data.DataColumn
        
        Private columnCANCELADO As Global.System.Data.DataColumn
        
        Private columnMONEDA As Global.System.Data.DataColumn
        
        Private columnCOMENTARIO As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "COMPRAS_CAB"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCLIENTE = New Global.System.Data.DataColumn("CLIENTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLIENTE)
            Me.columnNOMBRE = New Global.System.Data.DataColumn("NOMBRE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMBRE)
            Me.columnRUC = New Global.System.Data.DataColumn("RUC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUC)
            Me.columnFECHA_CREACION = New Global.System.Data.DataColumn("FECHA_CREACION", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_CREACION)
            Me.columnFECHA_VENCIMIENTO = New Global.System.Data.DataColumn("FECHA_VENCIMIENTO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_VENCIMIENTO)
            Me.columnCONDICION_PAGO = New Global.System.Data.DataColumn("CONDICION_PAGO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONDICION_PAGO)
            Me.columnUSR_ID = New Global.System.Data.DataColumn("USR_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSR_ID)
            Me.columnUSR_ID_UPDATE = New Global.System.Data.DataColumn("USR_ID_UPDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSR_ID_UPDATE)
            Me.columnUPDATE_FECH = New Global.System.Data.DataColumn("UPDATE_FECH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPDATE_FECH)
            Me.columnTIMBRADO = New Global.System.Data.DataColumn("TIMBRADO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIMBRADO)
            Me.columnPUNTO_EMISION = New Global.System.Data.DataColumn("PUNTO_EMISION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUNTO_EMISION)
            Me.columnPUNTO_EXPED = New Global.System.Data.DataColumn("PUNTO_EXPED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUNTO_EXPED)
            Me.columnTIMBRADO_INICIO = New Global.System.Data.DataColumn("TIMBRADO_INICIO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIMBRADO_INICIO)
            Me.columnTIMBRADO_FINAL = New Global.System.Data.DataColumn("TIMBRADO_FINAL", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIMBRADO_FINAL)
            Me.columnTOTAL_FACTURA = New Global.System.Data.DataColumn("TOTAL_FACTURA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_FACTURA)
            Me.columnESTADO = New Global.System.Data.DataColumn("ESTADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTADO)
            Me.columnTOTPAGO = New Global.System.Data.DataColumn("TOTPAGO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTPAGO)
            Me.columnCANCELADO = New Global.System.Data.DataColumn("CANCELADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANCELADO)
            Me.columnMONEDA = New Global.System.Data.DataColumn("MONEDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEDA)
            Me.columnCOMENTARIO = New Global.System.Data.DataColumn("COMENTARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMENTARIO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnCLIENTE.MaxLength = 15
            Me.columnNOMBRE.MaxLength = 60
            Me.columnRUC.MaxLength = 20
            Me.columnUSR_ID.MaxLength = 15
            Me.columnUSR_ID_UPDATE.MaxLength = 15
            Me.columnPUNTO_EMISION.MaxLength = 10
            Me.columnPUNTO_EXPED.MaxLength = 10
            Me.columnESTADO.MaxLength = 1
            Me.columnCANCELADO.MaxLength = 1
            Me.columnMONEDA.MaxLength = 3
            Me.columnCOMENTARIO.MaxLength = 250
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class COMPRAS_DETDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnID_FAC As Global.System.Data.DataColumn
        
        Private columnSECUENCIA As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnDescripción As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnCosto As Global.System.Data.DataColumn
        
        Private columnDESCUENTO As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "COMPRAS_DET"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property ID_FACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_FAC
            End Get
        End Property
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnID_FAC = New Global.System.Data.DataColumn("ID_FAC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_FAC)
            Me.columnSECUENCIA = New Global.System.Data.DataColumn("SECUENCIA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSECUENCIA)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripción = New Global.System.Data.DataColumn("Descripción", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripción)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnCosto = New Global.System.Data.DataColumn("Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto)
            Me.columnDESCUENTO = New Global.System.Data.DataColumn("DESCUENTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCUENTO)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnCodigo.MaxLength = 50
            Me.columnDescripción.MaxLength = 100
        End Sub
    End Class
End Class
