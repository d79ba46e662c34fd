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
        Inherits Global.System.Data.TypedTableBase(Of COMPRAS_CABRow)
        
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
        
        Public ReadOnly Property RUCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRUC
            End Get
        End Property
        
        Public ReadOnly Property FECHA_CREACIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_CREACION
            End Get
        End Property
        
        Public ReadOnly Property FECHA_VENCIMIENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA_VENCIMIENTO
            End Get
        End Property
        
        Public ReadOnly Property CONDICION_PAGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONDICION_PAGO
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
        
        Public ReadOnly Property TIMBRADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIMBRADO
            End Get
        End Property
        
        Public ReadOnly Property PUNTO_EMISIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUNTO_EMISION
            End Get
        End Property
        
        Public ReadOnly Property PUNTO_EXPEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUNTO_EXPED
            End Get
        End Property
        
        Public ReadOnly Property TIMBRADO_INICIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIMBRADO_INICIO
            End Get
        End Property
        
        Public ReadOnly Property TIMBRADO_FINALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIMBRADO_FINAL
            End Get
        End Property
        
        Public ReadOnly Property TOTAL_FACTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_FACTURA
            End Get
        End Property
        
        Public ReadOnly Property ESTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTADO
            End Get
        End Property
        
        Public ReadOnly Property TOTPAGOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTPAGO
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
        
        Public ReadOnly Property COMENTARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMENTARIO
            End Get
        End Property
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New COMPRAS_CABRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(COMPRAS_CABRow)
        End Function
        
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
        Inherits Global.System.Data.TypedTableBase(Of COMPRAS_DETRow)
        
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
        
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Public ReadOnly Property ID_FACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_FAC
            End Get
        End Property
        
        Public ReadOnly Property SECUENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSECUENCIA
            End Get
        End Property
        
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        Public ReadOnly Property DescripciónColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripción
            End Get
        End Property
        
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        Public ReadOnly Property CostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCosto
            End Get
        End Property
        
        Public ReadOnly Property DESCUENTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCUENTO
            End Get
        End Property
        
        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property
        
        Public ReadOnly Property SubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotal
            End Get
        End Property
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New COMPRAS_DETRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(COMPRAS_DETRow)
        End Function
        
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class COMPRAS_CABRow
        Inherits Global.System.Data.DataRow
        
        Private tableCOMPRAS_CAB As COMPRAS_CABDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCOMPRAS_CAB = CType(Me.Table,COMPRAS_CABDataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.IDColumn) = value
            End Set
        End Property
        
        Public Property CLIENTE() As String
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.CLIENTEColumn),String)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.CLIENTEColumn) = value
            End Set
        End Property
        
        Public Property NOMBRE() As String
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.NOMBREColumn),String)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.NOMBREColumn) = value
            End Set
        End Property
        
        Public Property RUC() As String
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.RUCColumn),String)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.RUCColumn) = value
            End Set
        End Property
        
        Public Property FECHA_CREACION() As Date
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.FECHA_CREACIONColumn),Date)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.FECHA_CREACIONColumn) = value
            End Set
        End Property
        
        Public Property FECHA_VENCIMIENTO() As Date
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.FECHA_VENCIMIENTOColumn),Date)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.FECHA_VENCIMIENTOColumn) = value
            End Set
        End Property
        
        Public Property CONDICION_PAGO() As Integer
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.CONDICION_PAGOColumn),Integer)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.CONDICION_PAGOColumn) = value
            End Set
        End Property
        
        Public Property USR_ID() As String
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.USR_IDColumn),String)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.USR_IDColumn) = value
            End Set
        End Property
        
        Public Property USR_ID_UPDATE() As String
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.USR_ID_UPDATEColumn),String)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.USR_ID_UPDATEColumn) = value
            End Set
        End Property
        
        Public Property UPDATE_FECH() As Date
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.UPDATE_FECHColumn),Date)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.UPDATE_FECHColumn) = value
            End Set
        End Property
        
        Public Property TIMBRADO() As Integer
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.TIMBRADOColumn),Integer)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.TIMBRADOColumn) = value
            End Set
        End Property
        
        Public Property PUNTO_EMISION() As String
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.PUNTO_EMISIONColumn),String)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.PUNTO_EMISIONColumn) = value
            End Set
        End Property
        
        Public Property PUNTO_EXPED() As String
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.PUNTO_EXPEDColumn),String)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.PUNTO_EXPEDColumn) = value
            End Set
        End Property
        
        Public Property TIMBRADO_INICIO() As Date
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.TIMBRADO_INICIOColumn),Date)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.TIMBRADO_INICIOColumn) = value
            End Set
        End Property
        
        Public Property TIMBRADO_FINAL() As Date
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.TIMBRADO_FINALColumn),Date)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.TIMBRADO_FINALColumn) = value
            End Set
        End Property
        
        Public Property TOTAL_FACTURA() As Decimal
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.TOTAL_FACTURAColumn),Decimal)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.TOTAL_FACTURAColumn) = value
            End Set
        End Property
        
        Public Property ESTADO() As String
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.ESTADOColumn),String)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.ESTADOColumn) = value
            End Set
        End Property
        
        Public Property TOTPAGO() As Decimal
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.TOTPAGOColumn),Decimal)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.TOTPAGOColumn) = value
            End Set
        End Property
        
        Public Property CANCELADO() As String
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.CANCELADOColumn),String)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.CANCELADOColumn) = value
            End Set
        End Property
        
        Public Property MONEDA() As String
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.MONEDAColumn),String)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.MONEDAColumn) = value
            End Set
        End Property
        
        Public Property COMENTARIO() As String
            Get
                Return CType(Me(Me.tableCOMPRAS_CAB.COMENTARIOColumn),String)
            End Get
            Set
                Me(Me.tableCOMPRAS_CAB.COMENTARIOColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class COMPRAS_DETRow
        Inherits Global.System.Data.DataRow
        
        Private tableCOMPRAS_DET As COMPRAS_DETDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCOMPRAS_DET = CType(Me.Table,COMPRAS_DETDataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCOMPRAS_DET.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCOMPRAS_DET.IDColumn) = value
            End Set
        End Property
        
        Public Property ID_FAC() As Integer
            Get
                Return CType(Me(Me.tableCOMPRAS_DET.ID_FACColumn),Integer)
            End Get
            Set
                Me(Me.tableCOMPRAS_DET.ID_FACColumn) = value
            End Set
        End Property
        
        Public Property SECUENCIA() As Integer
            Get
                Return CType(Me(Me.tableCOMPRAS_DET.SECUENCIAColumn),Integer)
            End Get
            Set
                Me(Me.tableCOMPRAS_DET.SECUENCIAColumn) = value
            End Set
        End Property
        
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableCOMPRAS_DET.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableCOMPRAS_DET.CodigoColumn) = value
            End Set
        End Property
        
        Public Property Descripción() As String
            Get
                Return CType(Me(Me.tableCOMPRAS_DET.DescripciónColumn),String)
            End Get
            Set
                Me(Me.tableCOMPRAS_DET.DescripciónColumn) = value
            End Set
        End Property
        
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableCOMPRAS_DET.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableCOMPRAS_DET.CantidadColumn) = value
            End Set
        End Property
        
        Public Property Costo() As Decimal
            Get
                Return CType(Me(Me.tableCOMPRAS_DET.CostoColumn),Decimal)
            End Get
            Set
                Me(Me.tableCOMPRAS_DET.CostoColumn) = value
            End Set
        End Property
        
        Public Property DESCUENTO() As Decimal
            Get
                Return CType(Me(Me.tableCOMPRAS_DET.DESCUENTOColumn),Decimal)
            End Get
            Set
                Me(Me.tableCOMPRAS_DET.DESCUENTOColumn) = value
            End Set
        End Property
        
        Public Property IVA() As Integer
            Get
                Return CType(Me(Me.tableCOMPRAS_DET.IVAColumn),Integer)
            End Get
            Set
                Me(Me.tableCOMPRAS_DET.IVAColumn) = value
            End Set
        End Property
        
        Public Property SubTotal() As Decimal
            Get
                Return CType(Me(Me.tableCOMPRAS_DET.SubTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableCOMPRAS_DET.SubTotalColumn) = value
            End Set
        End Property
    End Class
End Class
