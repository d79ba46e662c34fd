Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class datasetReciboss
    Inherits Global.System.Data.DataSet
    
    Private tableRECIBOS_CAB As RECIBOS_CABDataTable
    
    Private tableRECIBOS_DET As RECIBOS_DETDataTable
    
    Private relationFK__RECIBOS_D__ID_RE__30C33EC3 As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property RECIBOS_CAB() As RECIBOS_CABDataTable
        Get
            Return Me.tableRECIBOS_CAB
        End Get
    End Property
    
    Public ReadOnly Property RECIBOS_DET() As RECIBOS_DETDataTable
        Get
            Return Me.tableRECIBOS_DET
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "datasetReciboss"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/datasetReciboss.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRECIBOS_CAB = New RECIBOS_CABDataTable()
        MyBase.Tables.Add(Me.tableRECIBOS_CAB)
        Me.tableRECIBOS_DET = New RECIBOS_DETDataTable()
        MyBase.Tables.Add(Me.tableRECIBOS_DET)
        Me.relationFK__RECIBOS_D__ID_RE__30C33EC3 = New Global.System.Data.DataRelation("FK__RECIBOS_D__ID_RE__30C33EC3", New Global.System.Data.DataColumn() {Me.tableRECIBOS_CAB.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRECIBOS_DET.ID_RECColumn}, false)
        Me.Relations.Add(Me.relationFK__RECIBOS_D__ID_RE__30C33EC3)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class RECIBOS_CABDataTable
        Inherits Global.System.Data.TypedTableBase(Of RECIBOS_CABRow)
        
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
            Me.TableName = "RECIBOS_CAB"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Public ReadOnly Property CLIENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLIENTE
            End Get
        End Property
        
        Public ReadOnly Property NOMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMBRE
            End Get
        End Property
        
        Public ReadOnly Property FECHA_CREACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_CREACION
            End Get
        End Property
        
        Public ReadOnly Property FECHA_VENCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_VENCE
            End Get
        End Property
        
        Public ReadOnly Property CAJA_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAJA_ID
            End Get
        End Property
        
        Public ReadOnly Property USR_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSR_ID
            End Get
        End Property
        
        Public ReadOnly Property USR_ID_UPDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSR_ID_UPDATE
            End Get
        End Property
        
        Public ReadOnly Property UPDATE_FECHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPDATE_FECH
            End Get
        End Property
        
        Public ReadOnly Property SERIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERIE
            End Get
        End Property
        
        Public ReadOnly Property TIMBRADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIMBRADO
            End Get
        End Property
        
        Public ReadOnly Property NRO_RECIBOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNRO_RECIBO
            End Get
        End Property
        
        Public ReadOnly Property TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL
            End Get
        End Property
        
        Public ReadOnly Property CANCELADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANCELADO
            End Get
        End Property
        
        Public ReadOnly Property MONEDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEDA
            End Get
        End Property
        
        Public ReadOnly Property ESTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTADO
            End Get
        End Property
        
        Public ReadOnly Property COMENTARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMENTARIO
            End Get
        End Property
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RECIBOS_CABRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RECIBOS_CABRow)
        End Function
        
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
    Public Class RECIBOS_DETDataTable
        Inherits Global.System.Data.TypedTableBase(Of RECIBOS_DETRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnSECUENCIA As Global.System.Data.DataColumn
        
        Private columnID_REC As Global.System.Data.DataColumn
        
        Private columnID_FACT As Global.System.Data.DataColumn
        
        Private columnTOTAL As Global.System.Data.DataColumn
        
        Private columnPAGADO As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RECIBOS_DET"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Public ReadOnly Property SECUENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSECUENCIA
            End Get
        End Property
        
        Public ReadOnly Property ID_RECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_REC
            End Get
        End Property
        
        Public ReadOnly Property ID_FACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_FACT
            End Get
        End Property
        
        Public ReadOnly Property TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL
            End Get
        End Property
        
        Public ReadOnly Property PAGADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAGADO
            End Get
        End Property
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RECIBOS_DETRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RECIBOS_DETRow)
        End Function
        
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RECIBOS_CABRow
        Inherits Global.System.Data.DataRow
        
        Private tableRECIBOS_CAB As RECIBOS_CABDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRECIBOS_CAB = CType(Me.Table,RECIBOS_CABDataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.IDColumn) = value
            End Set
        End Property
        
        Public Property CLIENTE() As String
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.CLIENTEColumn),String)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.CLIENTEColumn) = value
            End Set
        End Property
        
        Public Property NOMBRE() As String
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.NOMBREColumn),String)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.NOMBREColumn) = value
            End Set
        End Property
        
        Public Property FECHA_CREACION() As Date
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.FECHA_CREACIONColumn),Date)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.FECHA_CREACIONColumn) = value
            End Set
        End Property
        
        Public Property FECHA_VENCE() As Date
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.FECHA_VENCEColumn),Date)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.FECHA_VENCEColumn) = value
            End Set
        End Property
        
        Public Property CAJA_ID() As Integer
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.CAJA_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.CAJA_IDColumn) = value
            End Set
        End Property
        
        Public Property USR_ID() As String
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.USR_IDColumn),String)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.USR_IDColumn) = value
            End Set
        End Property
        
        Public Property USR_ID_UPDATE() As String
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.USR_ID_UPDATEColumn),String)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.USR_ID_UPDATEColumn) = value
            End Set
        End Property
        
        Public Property UPDATE_FECH() As Date
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.UPDATE_FECHColumn),Date)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.UPDATE_FECHColumn) = value
            End Set
        End Property
        
        Public Property SERIE() As Integer
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.SERIEColumn),Integer)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.SERIEColumn) = value
            End Set
        End Property
        
        Public Property TIMBRADO() As Integer
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.TIMBRADOColumn),Integer)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.TIMBRADOColumn) = value
            End Set
        End Property
        
        Public Property NRO_RECIBO() As Integer
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.NRO_RECIBOColumn),Integer)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.NRO_RECIBOColumn) = value
            End Set
        End Property
        
        Public Property TOTAL() As Decimal
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.TOTALColumn),Decimal)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.TOTALColumn) = value
            End Set
        End Property
        
        Public Property CANCELADO() As String
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.CANCELADOColumn),String)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.CANCELADOColumn) = value
            End Set
        End Property
        
        Public Property MONEDA() As String
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.MONEDAColumn),String)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.MONEDAColumn) = value
            End Set
        End Property
        
        Public Property ESTADO() As String
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.ESTADOColumn),String)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.ESTADOColumn) = value
            End Set
        End Property
        
        Public Property COMENTARIO() As String
            Get
                Return CType(Me(Me.tableRECIBOS_CAB.COMENTARIOColumn),String)
            End Get
            Set
                Me(Me.tableRECIBOS_CAB.COMENTARIOColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RECIBOS_DETRow
        Inherits Global.System.Data.DataRow
        
        Private tableRECIBOS_DET As RECIBOS_DETDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRECIBOS_DET = CType(Me.Table,RECIBOS_DETDataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableRECIBOS_DET.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableRECIBOS_DET.IDColumn) = value
            End Set
        End Property
        
        Public Property SECUENCIA() As Integer
            Get
                Return CType(Me(Me.tableRECIBOS_DET.SECUENCIAColumn),Integer)
            End Get
            Set
                Me(Me.tableRECIBOS_DET.SECUENCIAColumn) = value
            End Set
        End Property
        
        Public Property ID_REC() As Integer
            Get
                Return CType(Me(Me.tableRECIBOS_DET.ID_RECColumn),Integer)
            End Get
            Set
                Me(Me.tableRECIBOS_DET.ID_RECColumn) = value
            End Set
        End Property
        
        Public Property ID_FACT() As Integer
            Get
                Return CType(Me(Me.tableRECIBOS_DET.ID_FACTColumn),Integer)
            End Get
            Set
                Me(Me.tableRECIBOS_DET.ID_FACTColumn) = value
            End Set
        End Property
        
        Public Property TOTAL() As Decimal
            Get
                Return CType(Me(Me.tableRECIBOS_DET.TOTALColumn),Decimal)
            End Get
            Set
                Me(Me.tableRECIBOS_DET.TOTALColumn) = value
            End Set
        End Property
        
        Public Property PAGADO() As Decimal
            Get
                Return CType(Me(Me.tableRECIBOS_DET.PAGADOColumn),Decimal)
            End Get
            Set
                Me(Me.tableRECIBOS_DET.PAGADOColumn) = value
            End Set
        End Property
    End Class
End Class
