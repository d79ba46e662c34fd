' Shows a pick-list dialog of articles read from SQL Server, so the caller can choose one and read
' its code afterwards. The type code passed to the constructor picks the query for both the
' initial load and the later searches. Typing in the search box re-queries on each key release, a
' grid click records the row in FILA, and btnG copies that row's Codigo into _ARticulo and closes
' the form. Every load opens the shared _Conexion through OpenConexion and closes it again,
' whether the query succeeded or not.
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class listaArticulo

    ''' <summary>
    ''' Both the adapter and the table are replaced on every load or search, and the grid is rebound
    ''' to the new table each time.
    ''' </summary>
    Private _dataadapter As SqlDataAdapter
    Private _Datatable As DataTable
    ''' <summary>
    ''' Becomes True only when the form is closed through closep, so the caller can tell a cancel
    ''' from a selection.
    ''' </summary>
    Public _CLOS As Boolean = False
    ''' <summary>
    ''' Receives the Codigo (column 0) of the chosen row; it is set only by btnG_Click.
    ''' </summary>
    Public _ARticulo As String
    ''' <summary>
    ''' Index of the last clicked data row. It is reset to 0 after each search, so btnG picks the
    ''' first row unless the user clicks another.
    ''' </summary>
    Dim FILA As Integer
    Dim _TIPO As String
    ''' <summary>
    ''' _TIPO must be assigned before CARGA_GRILLA runs, because the query branch depends on it.
    ''' </summary>
    Sub New(TIPO As String)
        InitializeComponent()
        _TIPO = TIPO
        CARGA_GRILLA()
    End Sub
    ''' <summary>
    ''' Column order is Codigo, Descripcion, Precio, IVA, Stock, plus Ubicacion only for type "A".
    ''' That is why index 5 is touched only in that branch.
    ''' </summary>
    Private Sub CARGA_GRILLA()
        Try
            OpenConexion()

            If _TIPO = "A" Then
                ' The left join keeps articles that have no detail row for their default
                ' warehouse, and ISNULL then shows their stock as 0. FORMAT with 'N' returns the
                ' price as text, so the Precio column holds strings rather than numbers.
                Dim query As String = "SELECT a.CODIGO Codigo,a.DESCRIP Descripcion,FORMAT(a.PRECIO_VENTA , 'N')Precio,a.IND_IVA IVA,isnull(b.STOCK,0) Stock,U.DESCRIP Ubicacion FROM ARTICULO a left join ARTICULO_DETALLE b ON A.CODIGO = b.CODIGO AND A.ALMACEN_DEFAULT = B.ALMACEN_ID
                                  left join UBICACION u on a.ID_UBIC = u.ID WHERE a.TIPO = 'A' and a.ESTADO = 'S' ORDER BY a.DESCRIP"
                _dataadapter = New SqlDataAdapter(query, _Conexion)
                _Datatable = New DataTable
                _dataadapter.Fill(_Datatable)
                gridDet.DataSource = _Datatable
                gridDet.Columns(5).Width = 150
                gridDet.Columns(5).ReadOnly = True
            ElseIf _TIPO = "C" Then
                Dim query As String = "SELECT a.CODIGO Codigo,a.DESCRIP Descripcion,FORMAT(a.PRECIO_VENTA , 'N')Precio,a.IND_IVA IVA,isnull(b.STOCK,0) Stock FROM ARTICULO a left join ARTICULO_DETALLE b ON A.CODIGO = b.CODIGO AND A.ALMACEN_DEFAULT = B.ALMACEN_ID
                                   WHERE a.TIPO = 'C' and a.ESTADO = 'S' ORDER BY a.DESCRIP"
                _dataadapter = New SqlDataAdapter(query, _Conexion)
                _Datatable = New DataTable
                _dataadapter.Fill(_Datatable)
                gridDet.DataSource = _Datatable
            Else
                ' Any type other than "A" or "C" gets no TIPO or ESTADO filter, so every article
                ' is listed.
                Dim query As String = "SELECT a.CODIGO Codigo,a.DESCRIP Descripcion,FORMAT(a.PRECIO_VENTA , 'N')Precio,a.IND_IVA IVA,isnull(b.STOCK,0) Stock FROM ARTICULO a left join ARTICULO_DETALLE b ON A.CODIGO = b.CODIGO AND A.ALMACEN_DEFAULT = B.ALMACEN_ID
                                    ORDER BY a.DESCRIP"
                _dataadapter = New SqlDataAdapter(query, _Conexion)
                _Datatable = New DataTable
                _dataadapter.Fill(_Datatable)
                gridDet.DataSource = _Datatable
            End If

            ' These settings apply to all three branches, since columns 0 to 4 exist in every
            ' query.
            gridDet.Columns(1).Width = 200
            gridDet.Columns(0).ReadOnly = True
            gridDet.Columns(1).ReadOnly = True
            gridDet.Columns(2).ReadOnly = True
            gridDet.Columns(3).ReadOnly = True
            gridDet.Columns(4).ReadOnly = True
            
        Catch ex As Exception
            ' After the error is shown, execution still falls through to the Close call below.
            mensajeError(ex)

        End Try


        _Conexion.Close()
    End Sub

    ''' <summary>
    ''' Enter and Leave emulate a gray "Buscar.." placeholder: entering clears it, and leaving with
    ''' empty text restores it.
    ''' </summary>
    Private Sub txtbus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbus.Enter
        If txtbus.Text = "Buscar.." Then
            txtbus.Text = ""
            txtbus.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txtbus_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbus.Leave
        If txtbus.Text = "" Then
            txtbus.Text = "Buscar.."
            txtbus.ForeColor = Color.Gray
        End If
    End Sub

    ''' <summary>
    ''' Each key release re-runs the search. Clearing the text unbinds the grid and disables btnG,
    ''' but only when rows were showing.
    ''' </summary>
    Private Sub txtbus_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbus.KeyUp
        If txtbus.Text <> "" Then
            busca_articulo()
            FILA = 0
        Else
            If gridDet.RowCount > 0 Then
                gridDet.DataSource = Nothing
                btnG.Enabled = False
                FILA = 0
            End If
        End If
    End Sub
    Private Sub busca_articulo()
        Try
            OpenConexion()
            If _TIPO = "A" Then
                Dim query As String = "SELECT a.CODIGO Codigo,a.DESCRIP Descripcion,FORMAT(a.PRECIO_VENTA , 'N')Precio,a.IND_IVA IVA,isnull(b.STOCK,0) Stock,U.DESCRIP Ubicacion FROM ARTICULO a left join ARTICULO_DETALLE b ON A.CODIGO = b.CODIGO AND A.ALMACEN_DEFAULT = B.ALMACEN_ID
                                   left join UBICACION u on a.ID_UBIC = u.ID WHERE a.DESCRIP like @bus and a.TIPO = 'A' and a.ESTADO = 'S'"
                _dataadapter = New SqlDataAdapter(query, _Conexion)
                _dataadapter.SelectCommand.Parameters.AddWithValue("@bus", "%" & txtbus.Text & "%")
                _Datatable = New DataTable
                _dataadapter.Fill(_Datatable)
                gridDet.DataSource = _Datatable

                gridDet.Columns(1).Width = 200
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True
                gridDet.Columns(4).ReadOnly = True
                gridDet.Columns(5).Width = 150
                gridDet.Columns(5).ReadOnly = True

                ' btnG is enabled even when the result has zero rows; in that case btnG_Click's
                ' RowCount check prevents a read.
                btnG.Enabled = True
            ElseIf _TIPO = "C" Then
                Dim query As String = "SELECT a.CODIGO Codigo,a.DESCRIP Descripcion,FORMAT(a.PRECIO_VENTA , 'N')Precio,a.IND_IVA IVA,isnull(b.STOCK,0) Stock FROM ARTICULO a left join ARTICULO_DETALLE b ON A.CODIGO = b.CODIGO AND A.ALMACEN_DEFAULT = B.ALMACEN_ID
                                   WHERE a.DESCRIP like @bus and a.TIPO = 'C' and a.ESTADO = 'S'"
                _dataadapter = New SqlDataAdapter(query, _Conexion)
                _dataadapter.SelectCommand.Parameters.AddWithValue("@bus", "%" & txtbus.Text & "%")
                _Datatable = New DataTable
                _dataadapter.Fill(_Datatable)
                gridDet.DataSource = _Datatable

                gridDet.Columns(1).Width = 200
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True
                gridDet.Columns(4).ReadOnly = True
              
                btnG.Enabled = True
            Else
                Dim query As String = "SELECT a.CODIGO Codigo,a.DESCRIP Descripcion,FORMAT(a.PRECIO_VENTA , 'N')Precio,a.IND_IVA IVA,isnull(b.STOCK,0) Stock FROM ARTICULO a left join ARTICULO_DETALLE b ON A.CODIGO = b.CODIGO AND A.ALMACEN_DEFAULT = B.ALMACEN_ID
                                   WHERE a.DESCRIP like @bus "
                _dataadapter = New SqlDataAdapter(query, _Conexion)
                _dataadapter.SelectCommand.Parameters.AddWithValue("@bus", "%" & txtbus.Text & "%")
                _Datatable = New DataTable
                _dataadapter.Fill(_Datatable)
                gridDet.DataSource = _Datatable

                gridDet.Columns(1).Width = 200
                gridDet.Columns(0).ReadOnly = True
                gridDet.Columns(1).ReadOnly = True
                gridDet.Columns(2).ReadOnly = True
                gridDet.Columns(3).ReadOnly = True
                gridDet.Columns(4).ReadOnly = True
                btnG.Enabled = True
            End If
            
        Catch ex As Exception
            mensajeError(ex)

        End Try

        _Conexion.Close()
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        _CLOS = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' A click on the header row arrives with RowIndex -1 and disables selection.
    ''' </summary>
    Private Sub gridDet_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellClick
        If e.RowIndex <> -1 Then
            FILA = e.RowIndex
            btnG.Enabled = True
        Else
            btnG.Enabled = False
        End If
    End Sub

    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click
        If gridDet.RowCount > 0 Then
            ' For example, clicking the third row sets FILA to 2, and this line stores that row's
            ' Codigo.
            _ARticulo = gridDet.Rows(FILA).Cells(0).Value
            Me.Close()
        End If
    End Sub

    Private Sub listaArticulo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TEMA()
    End Sub
    ''' <summary>
    ''' Only the settings values "PURPLE" and "OSCURO" recolor the separator, the grid header and
    ''' the button. Any other value keeps the designer colors.
    ''' </summary>
    Private Sub TEMA()
        If My.Settings.tema = "PURPLE" Then
            BunifuSeparator1.LineColor = PURPLE
            gridDet.HeaderBgColor = PURPLE
            btnG.BackColor = PURPLE

        ElseIf My.Settings.tema = "OSCURO" Then
            BunifuSeparator1.LineColor = OSCURO
            gridDet.HeaderBgColor = OSCURO
            btnG.BackColor = OSCURO_BTN

        End If

    End Sub

    Private Sub btnbusca_Click(sender As Object, e As EventArgs) Handles btnbusca.Click

    End Sub
End Class
