' Lists orders whose ESTADO is 'A', with their payment condition, and returns the one the user
' picks. On load it applies the theme colors, fills a DataTable through the shared connection and
' binds it read-only to the grid. A cell click remembers the row and enables btnG, which copies
' that row's order ID into pedido and closes; closep closes with _CLOS set instead.
Imports System.Data.SqlClient

Public Class frmlistaPedido
    Private _dataadapter As SqlDataAdapter
    Private _Datatable As DataTable
    ''' <summary>
    ''' Set True only by closep, so a cancel can be told apart from a pick.
    ''' </summary>
    Public _CLOS As Boolean = False
    Public pedido As String

    ''' <summary>
    ''' Defaults to 0, the first row, until a data cell is clicked.
    ''' </summary>
    Private FILA As Integer
    Private _TIPO As String
    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        _CLOS = True
        Me.Close()
    End Sub

    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click
        If gridDet.RowCount > 0 Then
            ' Column 0 holds the order ID, aliased Pedido in the query.
            pedido = gridDet.Rows(FILA).Cells(0).Value
            Me.Close()
        End If
    End Sub

    Private Sub frmlistaPedido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            tema()
            mdlGral.OpenConexion()
            Dim sql As String
            sql = "select a.ID Pedido,a.CLIENTE Cliente,a.NOMBRE Nombre,a.FECHA_CREACION Fecha,b.DESCRIP Condicion,a.TOTAL_FACTURA Total 
                                  from PEDIDO_CAB a join CONDICIONES_PAGO b on a.CONDICION_PAGO = b.ID where a.ESTADO = 'A'"
            _dataadapter = New SqlDataAdapter(sql, _Conexion)
            _Datatable = New DataTable()
            _dataadapter.Fill(_Datatable)
            gridDet.DataSource = _Datatable
            ' The indexes follow the query's six-column select order.
            gridDet.Columns(0).ReadOnly = True
            gridDet.Columns(1).ReadOnly = True
            gridDet.Columns(2).ReadOnly = True
            gridDet.Columns(3).ReadOnly = True
            gridDet.Columns(4).ReadOnly = True
            gridDet.Columns(5).ReadOnly = True

        Catch ex As Exception
            mensajeError(ex)
        End Try
        ' Sits outside the Try, so the connection is closed even when the fill fails.
        _Conexion.Close()
    End Sub
    Private Sub tema()


        ' Any other theme value keeps the designer colors.
        If My.Settings.tema = "PURPLE" Then
            BunifuSeparator1.LineColor = PURPLE
            btnG.BackColor = PURPLE
            gridDet.HeaderBgColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            BunifuSeparator1.LineColor = OSCURO
            btnG.BackColor = OSCURO_BTN
            gridDet.HeaderBgColor = OSCURO
        End If
    End Sub


    Private Sub gridDet_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellClick
        ' RowIndex -1 is a header click, which disables selection.
        If e.RowIndex <> -1 Then
            FILA = e.RowIndex
            btnG.Enabled = True
        Else
            btnG.Enabled = False
        End If
    End Sub
End Class
