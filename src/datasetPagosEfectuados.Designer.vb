Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class datasetPagosEfectuados
    Inherits Global.System.Data.DataSet
    
    Private tablePAGOS_CAB As PAGOS_CABDataTable
    
    Private tablePAGOS_DET As PAGOS_DETDataTable
    
    Private relationFK__PAGOS_DET__ID_RE__76969D2E As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property PAGOS_CAB() As PAGOS_CABDataTable
        Get
            Return Me.tablePAGOS_CAB
        End Get
    End Property
    
    Public ReadOnly Property PAGOS_DET() As PAGOS_DETDataTable
        Get
            Return Me.tablePAGOS_DET
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "datasetPagosEfectuados"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/datasetPagosEfectuados.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePAGOS_CAB = New PAGOS_CABDataTable()
        MyBase.Tables.Add(Me.tablePAGOS_CAB)
        Me.tablePAGOS_DET = New PAGOS_DETDataTable()
        MyBase.Tables.Add(Me.tablePAGOS_DET)
        Me.relationFK__PAGOS_DET__ID_RE__76969D2E = New Global.System.Data.DataRelation("FK__PAGOS_DET__ID_RE__76969D2E", New Global.System.Data.DataColumn() {Me.tablePAGOS_CAB.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePAGOS_DET.ID_RECColumn}, false)
        Me.Relations.Add(Me.relationFK__PAGOS_DET__ID_RE__76969D2E)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class PAGOS_CABDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCLIENTE As Global.System.Data.DataColumn
        
        Private columnNOMBRE As Global.System.Data.DataColumn
        
        Private columnFECHA_CREACION As Global.System.Data.DataColumn
        
        Private columnFECHA_VENCE As Global.System.Data.DataColumn
        
        Private columnCAJA_ID As Global.System.Data.DataColumn
        
        Private columnUSR_ID As Global.System.Data.DataColumn
        
        Private columnUSR_ID_UPDATE As Global.System.Data.DataColumn
        
        Private columnUPDATE_FECH As Global.System.Data.DataColumn
        
        Private columnSERIE As Global.System.Data.DataColumn
        
        Private columnTIMBRADO As Global.System.Data.DataColumn
        
        Private columnNRO_RECIBO As Global.System.Data.DataColumn
        
        Private columnTOTAL As Global.System.Data.DataColumn
        
        Private columnCANCELADO As Global.System.Data.DataColumn
        
        Private columnMONEDA As Global.System.Data.DataColumn
        
        Private columnESTADO As Global.System.Data.DataColumn
        
        Private columnCOMENTARIO As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PAGOS_CAB"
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
            Me.columnFECHA_CREACION = New Global.System.Data.DataColumn("FECHA_CREACION", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_CREACION)
            Me.columnFECHA_VENCE = New Global.System.Data.DataColumn("FECHA_VENCE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA_VENCE)
            Me.columnCAJA_ID = New Global.System.Data.DataColumn("CAJA_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAJA_ID)
            Me.columnUSR_ID = New Global.System.Data.DataColumn("USR_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSR_ID)
            Me.columnUSR_ID_UPDATE = New Global.System.Data.DataColumn("USR_ID_UPDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSR_ID_UPDATE)
            Me.columnUPDATE_FECH = New Global.System.Data.DataColumn("UPDATE_FECH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPDATE_FECH)
            Me.columnSERIE = New Global.System.Data.DataColumn("SERIE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIE)
            Me.columnTIMBRADO = New Global.System.Data.DataColumn("TIMBRADO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIMBRADO)
            Me.columnNRO_RECIBO = New Global.System.Data.DataColumn("NRO_RECIBO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNRO_RECIBO)
            Me.columnTOTAL = New Global.System.Data.DataColumn("TOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL)
            Me.columnCANCELADO = New Global.System.Data.DataColumn("CANCELADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANCELADO)
            Me.columnMONEDA = New Global.System.Data.DataColumn("MONEDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEDA)
            Me.columnESTADO = New Global.System.Data.DataColumn("ESTADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTADO)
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
            Me.columnUSR_ID.MaxLength = 15
            Me.columnUSR_ID_UPDATE.MaxLength = 15
            Me.columnCANCELADO.MaxLength = 1
            Me.columnMONEDA.MaxLength = 3
            Me.columnESTADO.MaxLength = 1
            Me.columnCOMENTARIO.MaxLength = 250
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class PAGOS_DETDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnSECUENCIA As Global.System.Data.DataColumn
        
        Private columnID_REC As Global.System.Data.DataColumn
        
        Private columnID_FACT As Global.System.Data.DataColumn
        
        Private columnTOTAL As Global.System.Data.DataColumn
        
        Private columnPAGADO As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PAGOS_DET"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property ID_RECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_REC
            End Get
        End Property
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSECUENCIA = New Global.System.Data.DataColumn("SECUENCIA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSECUENCIA)
            Me.columnID_REC = New Global.System.Data.DataColumn("ID_REC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_REC)
            Me.columnID_FACT = New Global.System.Data.DataColumn("ID_FACT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_FACT)
            Me.columnTOTAL = New Global.System.Data.DataColumn("TOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL)
            Me.columnPAGADO = New Global.System.Data.DataColumn("PAGADO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGADO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
        End Sub
    End Class
End Class
