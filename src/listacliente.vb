' Shows a pick-list dialog: the constructor fills gridDet from a query supplied by the caller, and
' each keystroke in txtbus replaces that content with a parameterized LIKE search. The _tipo code
' decides which table is searched and how the columns are laid out. Clicking a data row stores its
' index in _LINE and enables btnG; btnG copies the first two cells of that row into the public
' _CODIGO and _NOMBRE fields and closes the form, while closep sets _CLOS instead. Both loading
' paths open the shared _Conexion before querying and close it afterwards, even when the query
' fails.
Imports System.Data.SqlClient

Public Class listacliente


    ''' <summary>
    ''' _sqlcommand, _sqladapter and _datatablea are rebuilt on each load or search, and the grid is
    ''' bound to the latest _datatablea.
    ''' </summary>
    Dim _sqlcommand As SqlCommand
    Dim _sqladapter As SqlDataAdapter
    Dim _datatablea As DataTable
    ''' <summary>
    ''' _CODIGO and _NOMBRE are the results the caller reads; they stay Nothing unless btnG is
    ''' pressed while the grid has at least one row.
    ''' </summary>
    Public _CODIGO As String
    Public _NOMBRE As String
    ''' <summary>
    ''' _CLOS becomes True only through closep, so a caller reading it after the dialog closes can
    ''' tell that close apart from a btnG selection, which leaves it False.
    ''' </summary>
    Public _CLOS As Boolean = False
    ''' <summary>
    ''' _LINE is the row index btnG reads; it starts at 0 and is set by a cell click or reset to 0
    ''' after every keystroke in txtbus.
    ''' </summary>
    Dim _LINE As Integer
    ''' <summary>
    ''' _tipo selects the query and column layout; the codes handled are C, P, SN, R, FP and PE, and
    ''' any other value falls through to the VENTA_CAB branch.
    ''' </summary>
    Dim _tipo As String
    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        _CLOS = True
        Me.Close()
    End Sub

    Private Sub txtbus_Enter(sender As Object, e As EventArgs) Handles txtbus.Enter
        ' Clears the placeholder when focus arrives; typed text that equals "Buscar.." exactly is
        ' cleared as well.
        If txtbus.Text = "Buscar.." Then
            txtbus.Text = ""
            txtbus.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txtbus_Leave(sender As Object, e As EventArgs) Handles txtbus.Leave
        ' Restores the gray placeholder only when the box is left empty, so a typed filter stays
        ' visible.
        If txtbus.Text = "" Then
            txtbus.Text = "Buscar.."
            txtbus.ForeColor = Color.Gray
        End If
    End Sub

    Public Sub New(ByVal query As String, tipo As String)
        InitializeComponent()

        ' _tipo must be set before cargaGrilla, which branches on it to size the columns.
        _tipo = tipo
        cargaGrilla(query)


    End Sub

    ''' <summary>
    ''' Runs the caller's query unchanged. Every branch fills and binds the grid the same way and
    ''' differs only in layout: C, P and SN size four columns, while the others size five, with
    ''' column 1 narrowed to 150 for FP and the default. The result must have at least that many
    ''' columns, or the Columns index throws and the catch reports it.
    ''' </summary>
    Private Sub cargaGrilla(ByVal query As String)
        Try
            OpenConexion()

            If _tipo = "C" Or _tipo = "P" Or _tipo = "SN" Then
                _sqladapter = New SqlDataAdapter(query, _Conexion)
                _datatablea = New DataTable
                _sqladapter.Fill(_datatablea)
                gridDet.DataSource = _datatablea

                gridDet.Columns(0).Width = 70
                gridDet.Columns(1).Width = 200
                gridDet.Columns(2).Width = 200
                gridDet.Columns(3).Width = 100
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True
            ElseIf _tipo = "R" Then
                _sqladapter = New SqlDataAdapter(query, _Conexion)
                _datatablea = New DataTable
                _sqladapter.Fill(_datatablea)
                gridDet.DataSource = _datatablea

                gridDet.Columns(0).Width = 70
                gridDet.Columns(1).Width = 200
                gridDet.Columns(2).Width = 200
                gridDet.Columns(3).Width = 100
                gridDet.Columns(4).Width = 100
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True
                gridDet.Columns(4).ReadOnly = True
            ElseIf _tipo = "FP" Then
                _sqladapter = New SqlDataAdapter(query, _Conexion)
                _datatablea = New DataTable
                _sqladapter.Fill(_datatablea)
                gridDet.DataSource = _datatablea

                gridDet.Columns(0).Width = 70
                gridDet.Columns(1).Width = 150
                gridDet.Columns(2).Width = 200
                gridDet.Columns(3).Width = 100
                gridDet.Columns(4).Width = 100
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True
                gridDet.Columns(4).ReadOnly = True
            ElseIf _tipo = "PE" Then
                _sqladapter = New SqlDataAdapter(query, _Conexion)
                _datatablea = New DataTable
                _sqladapter.Fill(_datatablea)
                gridDet.DataSource = _datatablea

                gridDet.Columns(0).Width = 70
                gridDet.Columns(1).Width = 200
                gridDet.Columns(2).Width = 200
                gridDet.Columns(3).Width = 100
                gridDet.Columns(4).Width = 100
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True
                gridDet.Columns(4).ReadOnly = True
            Else
                _sqladapter = New SqlDataAdapter(query, _Conexion)
                _datatablea = New DataTable
                _sqladapter.Fill(_datatablea)
                gridDet.DataSource = _datatablea
                gridDet.Columns(0).Width = 70
                gridDet.Columns(1).Width = 150
                gridDet.Columns(2).Width = 200
                gridDet.Columns(3).Width = 100
                gridDet.Columns(4).Width = 100
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True
                gridDet.Columns(4).ReadOnly = True
            End If


        Catch ex As Exception
            mensajeError(ex)
        End Try
        ' Closing after the Try block, rather than inside it, means the connection is closed both
        ' after success and after a caught error.
        _Conexion.Close()
    End Sub

    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click
        ' The row-count check keeps an empty grid from being indexed at _LINE. With rows present,
        ' _LINE is 0 unless a cell was clicked after the last keystroke, so pressing btnG straight
        ' after a search returns the first match.
        If gridDet.RowCount > 0 Then


            ' Cells 0 and 1 are read by position, so their meaning follows the query. For C, P and
            ' SN searches they are ID and NOMBRE; for R, PE, FP and the default they are the
            ' document number and the client code.
            _CODIGO = gridDet.Rows.Item(_LINE).Cells(0).Value
            _NOMBRE = gridDet.Rows.Item(_LINE).Cells(1).Value
            Me.Close()
        End If
    End Sub

    Private Sub gridDet_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellClick
        ' RowIndex is -1 for a header click, which disables btnG instead of recording a row.
        If e.RowIndex <> -1 Then
            _LINE = e.RowIndex
            btnG.Enabled = True
        Else
            btnG.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Searches on every key release, including keys that leave the text unchanged. Emptying the
    ''' box unbinds the grid instead of restoring the initial query, so btnG is left with no rows to
    ''' read.
    ''' </summary>
    Private Sub txtbus_KeyUp(sender As Object, e As KeyEventArgs) Handles txtbus.KeyUp
        If txtbus.Text <> "" Then
            busca_cliente()
            _LINE = 0
        Else
            If gridDet.RowCount > 0 Then
                gridDet.DataSource = Nothing
                btnG.Enabled = False
                _LINE = 0
            End If
        End If
    End Sub

    Private Sub busca_cliente()
        Try
            OpenConexion()

            If _tipo = "C" Or _tipo = "P" Then
                Dim sql As String = "Select  a.ID,a.NOMBRE,A.DIRECCION,A.CIUDAD FROM CLIENTES A WHERE a.TIPO = @tipo AND (a.NOMBRE like '%' + @bus + '%' OR a.ID like '%' + @bus + '%') and a.ACTIVO = 'S'"
                _sqlcommand = New SqlCommand(sql, _Conexion)
                _sqlcommand.Parameters.AddWithValue("@tipo", _tipo)
                _sqlcommand.Parameters.AddWithValue("@bus", txtbus.Text)
                _sqladapter = New SqlDataAdapter(_sqlcommand)
                _datatablea = New DataTable
                _sqladapter.Fill(_datatablea)
                gridDet.DataSource = _datatablea

                gridDet.Columns(0).Width = 70
                gridDet.Columns(1).Width = 200
                gridDet.Columns(2).Width = 200
                gridDet.Columns(3).Width = 100
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True

            ElseIf _tipo = "R" Then
                ' R searches receipts joined to their client and matches on the receipt number as
                ' well as the client name or ID, newest first, keeping only active clients.
                Dim sql As String = "select a.ID Recibo,a.CLIENTE Cliente,b.NOMBRE Nombre,a.FECHA_CREACION Fecha,a.TOTAL Total  
                                          from RECIBOS_CAB a join CLIENTES b on a.CLIENTE = b.ID 
                                          WHERE (b.NOMBRE like '%' + @bus + '%' OR b.ID like '%' + @bus + '%' OR a.ID like '%' + @bus + '%') and b.ACTIVO = 'S'  ORDER BY a.FECHA_CREACION DESC"
                _sqlcommand = New SqlCommand(sql, _Conexion)
                _sqlcommand.Parameters.AddWithValue("@bus", txtbus.Text)
                _sqladapter = New SqlDataAdapter(_sqlcommand)
                _datatablea = New DataTable
                _sqladapter.Fill(_datatablea)
                gridDet.DataSource = _datatablea

                gridDet.Columns(0).Width = 70
                gridDet.Columns(1).Width = 200
                gridDet.Columns(2).Width = 200
                gridDet.Columns(3).Width = 100
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True
                gridDet.Columns(4).ReadOnly = True

            ElseIf _tipo = "FP" Then
                ' FP searches COMPRAS_CAB by name or client code, newest first, and returns six
                ' columns, of which only the first five get widths.
                Dim sql As String = "SELECT ID Factura,CLIENTE Cliente,NOMBRE Nombre,FECHA_CREACION Fecha,FECHA_VENCIMIENTO Vencimiento,TOTAL_FACTURA Total
                                         FROM COMPRAS_CAB  WHERE (NOMBRE LIKE '%' + @bus + '%' OR CLIENTE LIKE '%' + @bus + '%' ) ORDER BY FECHA_CREACION DESC "
                _sqlcommand = New SqlCommand(sql, _Conexion)
                _sqlcommand.Parameters.AddWithValue("@bus", txtbus.Text)
                _sqladapter = New SqlDataAdapter(_sqlcommand)
                _datatablea = New DataTable
                _sqladapter.Fill(_datatablea)
                gridDet.DataSource = _datatablea

                gridDet.Columns(0).Width = 70
                gridDet.Columns(1).Width = 150
                gridDet.Columns(2).Width = 200
                gridDet.Columns(3).Width = 100
                gridDet.Columns(4).Width = 100
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True
                gridDet.Columns(4).ReadOnly = True
                gridDet.Columns(5).ReadOnly = True
            ElseIf _tipo = "PE" Then
                ' PE follows the R pattern over PAGOS_CAB but neither matches on the payment
                ' number nor filters on ACTIVO.
                Dim sql As String = "select a.ID Recibo,a.CLIENTE Cliente,b.NOMBRE Nombre,a.FECHA_CREACION Fecha,a.TOTAL Total  
                                          from PAGOS_CAB a join CLIENTES b on a.CLIENTE = b.ID 
                                          WHERE (b.NOMBRE like '%' + @bus + '%' OR b.ID like '%' + @bus + '%') ORDER BY a.FECHA_CREACION DESC"
                _sqlcommand = New SqlCommand(sql, _Conexion)
                _sqlcommand.Parameters.AddWithValue("@bus", txtbus.Text)
                _sqladapter = New SqlDataAdapter(_sqlcommand)
                _datatablea = New DataTable
                _sqladapter.Fill(_datatablea)
                gridDet.DataSource = _datatablea

                gridDet.Columns(0).Width = 70
                gridDet.Columns(1).Width = 200
                gridDet.Columns(2).Width = 200
                gridDet.Columns(3).Width = 100
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True
                gridDet.Columns(4).ReadOnly = True
            ElseIf _tipo = "SN" Then
                Dim sql As String = "Select  a.ID,a.NOMBRE,A.DIRECCION,A.CIUDAD FROM CLIENTES A WHERE (a.NOMBRE like '%' + @bus + '%' OR a.ID like '%' + @bus + '%') "
                _sqlcommand = New SqlCommand(sql, _Conexion)
                _sqlcommand.Parameters.AddWithValue("@bus", txtbus.Text)
                _sqladapter = New SqlDataAdapter(_sqlcommand)
                _datatablea = New DataTable
                _sqladapter.Fill(_datatablea)
                gridDet.DataSource = _datatablea

                gridDet.Columns(0).Width = 70
                gridDet.Columns(1).Width = 200
                gridDet.Columns(2).Width = 200
                gridDet.Columns(3).Width = 100
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True
            Else
                ' Any other code searches VENTA_CAB by name, client code or invoice number, newest
                ' first.
                Dim sql As String = "SELECT ID Factura,CLIENTE Cliente,NOMBRE Nombre,FECHA_CREACION Fecha,FECHA_VENCIMIENTO Vencimiento,TOTAL_FACTURA Total
                                         FROM VENTA_CAB  WHERE (NOMBRE LIKE '%' + @bus + '%' or CLIENTE LIKE '%' + @bus + '%' or ID LIKE '%' + @bus + '%') ORDER BY FECHA_CREACION DESC "
                _sqlcommand = New SqlCommand(sql, _Conexion)
                _sqlcommand.Parameters.AddWithValue("@bus", txtbus.Text)
                _sqladapter = New SqlDataAdapter(_sqlcommand)
                _datatablea = New DataTable
                _sqladapter.Fill(_datatablea)
                gridDet.DataSource = _datatablea
                gridDet.Columns(0).Width = 70
                gridDet.Columns(1).Width = 150
                gridDet.Columns(2).Width = 200
                gridDet.Columns(3).Width = 100
                gridDet.Columns(4).Width = 100
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True
                gridDet.Columns(4).ReadOnly = True
                gridDet.Columns(5).ReadOnly = True
            End If


            ' btnG is enabled after any search that completes, even one returning no rows;
            ' btnG_Click's row-count check covers that case. A failed search skips this line.
            btnG.Enabled = True
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

    Private Sub listacliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The theme is applied on Load rather than in the constructor.
        tema()
    End Sub

    Private Sub tema()
        ' Only PURPLE and OSCURO change colors; any other setting leaves the existing colors in
        ' place.
        If My.Settings.tema = "PURPLE" Then

            btnG.BackColor = PURPLE
            BunifuSeparator1.LineColor = PURPLE
            gridDet.HeaderBgColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then

            ' The dark theme gives the button its own color, separate from the one shared by the
            ' separator and grid header.
            btnG.BackColor = OSCURO_BTN
            BunifuSeparator1.LineColor = OSCURO
            gridDet.HeaderBgColor = OSCURO
        End If
    End Sub
End Class
