Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class datasetEntradaMercancia
    Inherits Global.System.Data.DataSet
    
    Private tableENTRADA_CAB As ENTRADA_CABDataTable
    
    Private tableENTRADA_DET As ENTRADA_DETDataTable
    
    Private relationFK__ENTRADA_D__REF_I__6A30C649 As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property ENTRADA_CAB() As ENTRADA_CABDataTable
        Get
            Return Me.tableENTRADA_CAB
        End Get
    End Property
    
    Public ReadOnly Property ENTRADA_DET() As ENTRADA_DETDataTable
        Get
            Return Me.tableENTRADA_DET
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "datasetEntradaMercancia"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/datasetEntradaMercancia.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableENTRADA_CAB = New ENTRADA_CABDataTable()
        MyBase.Tables.Add(Me.tableENTRADA_CAB)
        Me.tableENTRADA_DET = New ENTRADA_DETDataTable()
        MyBase.Tables.Add(Me.tableENTRADA_DET)
        Me.relationFK__ENTRADA_D__REF_I__6A30C649 = New Global.System.Data.DataRelation("FK__ENTRADA_D__REF_I__6A30C649", New Global.System.Data.DataColumn() {Me.tableENTRADA_CAB.IDColumn}, New Global.System.Data.DataColumn() {Me.tableENTRADA_DET.REF_IDColumn}, false)
        Me.Relations.Add(Me.relationFK__ENTRADA_D__REF_I__6A30C649)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class ENTRADA_CABDataTable
        Inherits Global.System.Data.TypedTableBase(Of ENTRADA_CABRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFECHA As Global.System.Data.DataColumn
        
        Private columnREF_FACTURA As Global.System.Data.DataColumn
        
        Private columnUSR_ID As Global.System.Data.DataColumn
        
        Private columnUSR_UPDATE As Global.System.Data.DataColumn
        
        Private columnUPDATE_DATE As Global.System.Data.DataColumn
        
        Private columnALMACEN As Global.System.Data.DataColumn
        
        Private columnCOMENTARIO As Global.System.Data.DataColumn
        
        Private columnESTADO As Global.System.Data.DataColumn
        
        Private columnCANCELADO As Global.System.Data.DataColumn
        
        Private columnTOTAL As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "ENTRADA_CAB"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Public ReadOnly Property FECHAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFECHA
            End Get
        End Property
        
        Public ReadOnly Property REF_FACTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREF_FACTURA
            End Get
        End Property
        
        Public ReadOnly Property USR_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSR_ID
            End Get
        End Property
        
        Public ReadOnly Property USR_UPDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSR_UPDATE
            End Get
        End Property
        
        Public ReadOnly Property UPDATE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPDATE_DATE
            End Get
        End Property
        
        Public ReadOnly Property ALMACENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALMACEN
            End Get
        End Property
        
        Public ReadOnly Property COMENTARIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMENTARIO
            End Get
        End Property
        
        Public ReadOnly Property ESTADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnESTADO
            End Get
        End Property
        
        Public ReadOnly Property CANCELADOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANCELADO
            End Get
        End Property
        
        Public ReadOnly Property TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL
            End Get
        End Property
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ENTRADA_CABRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ENTRADA_CABRow)
        End Function
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFECHA = New Global.System.Data.DataColumn("FECHA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA)
            Me.columnREF_FACTURA = New Global.System.Data.DataColumn("REF_FACTURA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREF_FACTURA)
            Me.columnUSR_ID = New Global.System.Data.DataColumn("USR_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSR_ID)
            Me.columnUSR_UPDATE = New Global.System.Data.DataColumn("USR_UPDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSR_UPDATE)
            Me.columnUPDATE_DATE = New Global.System.Data.DataColumn("UPDATE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPDATE_DATE)
            Me.columnALMACEN = New Global.System.Data.DataColumn("ALMACEN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMACEN)
            Me.columnCOMENTARIO = New Global.System.Data.DataColumn("COMENTARIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMENTARIO)
            Me.columnESTADO = New Global.System.Data.DataColumn("ESTADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnESTADO)
            Me.columnCANCELADO = New Global.System.Data.DataColumn("CANCELADO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANCELADO)
            Me.columnTOTAL = New Global.System.Data.DataColumn("TOTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnUSR_ID.MaxLength = 15
            Me.columnUSR_UPDATE.MaxLength = 15
            Me.columnCOMENTARIO.MaxLength = 250
            Me.columnESTADO.MaxLength = 1
            Me.columnCANCELADO.MaxLength = 1
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class ENTRADA_DETDataTable
        Inherits Global.System.Data.TypedTableBase(Of ENTRADA_DETRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnREF_ID As Global.System.Data.DataColumn
        
        Private columnSecuencia As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnCosto As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "ENTRADA_DET"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        Public ReadOnly Property REF_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREF_ID
            End Get
        End Property
        
        Public ReadOnly Property SecuenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecuencia
            End Get
        End Property
        
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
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
        
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ENTRADA_DETRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ENTRADA_DETRow)
        End Function
        
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnREF_ID = New Global.System.Data.DataColumn("REF_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREF_ID)
            Me.columnSecuencia = New Global.System.Data.DataColumn("Secuencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecuencia)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnCosto = New Global.System.Data.DataColumn("Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnCodigo.MaxLength = 50
            Me.columnDescripcion.MaxLength = 100
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ENTRADA_CABRow
        Inherits Global.System.Data.DataRow
        
        Private tableENTRADA_CAB As ENTRADA_CABDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableENTRADA_CAB = CType(Me.Table,ENTRADA_CABDataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableENTRADA_CAB.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableENTRADA_CAB.IDColumn) = value
            End Set
        End Property
        
        Public Property FECHA() As Date
            Get
                Return CType(Me(Me.tableENTRADA_CAB.FECHAColumn),Date)
            End Get
            Set
                Me(Me.tableENTRADA_CAB.FECHAColumn) = value
            End Set
        End Property
        
        Public Property REF_FACTURA() As Integer
            Get
                Return CType(Me(Me.tableENTRADA_CAB.REF_FACTURAColumn),Integer)
            End Get
            Set
                Me(Me.tableENTRADA_CAB.REF_FACTURAColumn) = value
            End Set
        End Property
        
        Public Property USR_ID() As String
            Get
                Return CType(Me(Me.tableENTRADA_CAB.USR_IDColumn),String)
            End Get
            Set
                Me(Me.tableENTRADA_CAB.USR_IDColumn) = value
            End Set
        End Property
        
        Public Property USR_UPDATE() As String
            Get
                Return CType(Me(Me.tableENTRADA_CAB.USR_UPDATEColumn),String)
            End Get
            Set
                Me(Me.tableENTRADA_CAB.USR_UPDATEColumn) = value
            End Set
        End Property
        
        Public Property UPDATE_DATE() As Date
            Get
                Return CType(Me(Me.tableENTRADA_CAB.UPDATE_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableENTRADA_CAB.UPDATE_DATEColumn) = value
            End Set
        End Property
        
        Public Property ALMACEN() As Integer
            Get
                Return CType(Me(Me.tableENTRADA_CAB.ALMACENColumn),Integer)
            End Get
            Set
                Me(Me.tableENTRADA_CAB.ALMACENColumn) = value
            End Set
        End Property
        
        Public Property COMENTARIO() As String
            Get
                Return CType(Me(Me.tableENTRADA_CAB.COMENTARIOColumn),String)
            End Get
            Set
                Me(Me.tableENTRADA_CAB.COMENTARIOColumn) = value
            End Set
        End Property
        
        Public Property ESTADO() As String
            Get
                Return CType(Me(Me.tableENTRADA_CAB.ESTADOColumn),String)
            End Get
            Set
                Me(Me.tableENTRADA_CAB.ESTADOColumn) = value
            End Set
        End Property
        
        Public Property CANCELADO() As String
            Get
                Return CType(Me(Me.tableENTRADA_CAB.CANCELADOColumn),String)
            End Get
            Set
                Me(Me.tableENTRADA_CAB.CANCELADOColumn) = value
            End Set
        End Property
        
        Public Property TOTAL() As Decimal
            Get
                Return CType(Me(Me.tableENTRADA_CAB.TOTALColumn),Decimal)
            End Get
            Set
                Me(Me.tableENTRADA_CAB.TOTALColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ENTRADA_DETRow
        Inherits Global.System.Data.DataRow
        
        Private tableENTRADA_DET As ENTRADA_DETDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableENTRADA_DET = CType(Me.Table,ENTRADA_DETDataTable)
        End Sub
        
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableENTRADA_DET.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableENTRADA_DET.IDColumn) = value
            End Set
        End Property
        
        Public Property REF_ID() As Integer
            Get
                Return CType(Me(Me.tableENTRADA_DET.REF_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableENTRADA_DET.REF_IDColumn) = value
            End Set
        End Property
        
        Public Property Secuencia() As Integer
            Get
                Return CType(Me(Me.tableENTRADA_DET.SecuenciaColumn),Integer)
            End Get
            Set
                Me(Me.tableENTRADA_DET.SecuenciaColumn) = value
            End Set
        End Property
        
        Public Property Codigo() As String
            Get
                Return CType(Me(Me.tableENTRADA_DET.CodigoColumn),String)
            End Get
            Set
                Me(Me.tableENTRADA_DET.CodigoColumn) = value
            End Set
        End Property
        
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableENTRADA_DET.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableENTRADA_DET.DescripcionColumn) = value
            End Set
        End Property
        
        Public Property Cantidad() As Decimal
            Get
                Return CType(Me(Me.tableENTRADA_DET.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableENTRADA_DET.CantidadColumn) = value
            End Set
        End Property
        
        Public Property Costo() As Decimal
            Get
                Return CType(Me(Me.tableENTRADA_DET.CostoColumn),Decimal)
            End Get
            Set
                Me(Me.tableENTRADA_DET.CostoColumn) = value
            End Set
        End Property
        
        Public Property Total() As Decimal
            Get
                Return CType(Me(Me.tableENTRADA_DET.TotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableENTRADA_DET.TotalColumn) = value
            End Set
        End Property
    End Class
End Class
