' Runs an order-entry form. An article code is typed or picked from a lookup, checked against
' ARTICULO, and added to gridDet as a detail row if it is not already there and has stock. Grid
' edits and deletions recompute line totals and the grand total in lblTotal. Saving writes one
' PEDIDO_CAB header and one PEDIDO_DET row per grid row in a single transaction, keyed by the
' identity the header insert returns. A list mode binds the grid and navigator to saved orders
' through table adapters, and from there an order can be cancelled. The command, reader and table
' fields are shared by every query method, so each method closes the reader and connection before
' the next one runs.
Imports System.Data.SqlClient
Public Class frmPedidos

    ''' <summary>
    ''' Enter adds the typed code directly, while F1 opens the lookup, which adds the chosen article
    ''' itself.
    ''' </summary>
    Private Sub txtcod_KeyDown(sender As Object, e As KeyEventArgs) Handles txtcod.KeyDown
        If e.KeyCode = Keys.Enter Then
            add_producto()
        ElseIf e.KeyCode = Keys.F1 Then
            busca_articulo()
        End If
    End Sub

    Private Sub btnbusAr_Click(sender As Object, e As EventArgs) Handles btnbusAr.Click
        busca_articulo()
    End Sub
    ''' <summary>
    ''' When lista._CLOS is False, the chosen code is placed in txtcod and goes through the same
    ''' validation as a typed code.
    ''' </summary>
    Private Sub busca_articulo()
        Dim lista As New listaArticulo("A")
        Me.AddOwnedForm(lista)
        lista.ShowDialog()
        If Not lista._CLOS Then
            Me.txtcod.Text = lista._ARticulo
            add_producto()
        End If
    End Sub

    ''' <summary>
    ''' Grid columns are 0 code, 1 description, 2 unit price, 3 quantity, 4 discount percent, 5 IVA
    ''' flag, 6 stock, 7 line total, 8 cost and 9 the delete button. Only the first matching type
    ''' 'A' article is used. Stock comes from the row for the article's default warehouse and is 0
    ''' when there is none. Returns False on every path, and no caller reads the result.
    ''' </summary>
    Private Function add_producto()
        Try

            If Me.txtcod.Text = "" Then
                frmprincial.muestraMSG("E", "Ingrese el codigo de producto.!!")
                Return False
            End If
            Dim Duplicado As Boolean
            Dim codigo As String
            ' The third condition lets a scanned code match a stored COD_BARRA made of its first
            ' 12 characters, for example a 13-digit scan.
            Dim SQL As String = "SELECT a.CODIGO,a.DESCRIP,a.PRECIO_VENTA,a.IND_IVA,isnull(b.STOCK,0),a.PRECIO_COSTO FROM ARTICULO a left join ARTICULO_DETALLE b ON A.CODIGO = b.CODIGO AND A.ALMACEN_DEFAULT = B.ALMACEN_ID 
                                   WHERE (a.CODIGO = @cod or a.COD_BARRA = @cod or a.COD_BARRA = SUBSTRING(@cod,1,12)) and a.TIPO = 'A' "
            OpenConexion()
            _SQLCOMMAND = New SqlCommand(SQL, _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@cod", Me.txtcod.Text)
            _sqlreader = _SQLCOMMAND.ExecuteReader
            If _sqlreader.Read Then
                ' control_duplicado returns True when the code is not yet in the grid, so a True
                ' Duplicado is the case that may be added.
                Duplicado = control_duplicado(_sqlreader(0).ToString)
                If Duplicado Then
                    If _sqlreader(4) > 0 Then
                        codigo = _sqlreader(0).ToString
                        Dim Descrip As String = _sqlreader(1).ToString
                        Dim pveta As Decimal = _sqlreader(2)
                        Dim iva As String = _sqlreader(3)
                        Dim stock As Decimal = _sqlreader(4)
                        Dim costo As Decimal = _sqlreader(5)

                        ' With stock of 1 or more the row starts at quantity 1. With fractional
                        ' stock, the whole stock becomes the quantity and columns 7 and 8 are
                        ' scaled by it, e.g. price 10000 with stock 0.5 gives a line total of
                        ' 5000.
                        If _sqlreader(4) >= 1 Then
                            Me.gridDet.Rows.Add(codigo, Descrip, pveta, 1, 0, iva, stock, pveta, costo)
                        Else
                            Me.gridDet.Rows.Add(codigo, Descrip, pveta, stock, 0, iva, stock, pveta * stock, costo * stock)
                        End If
                        Me.txtcod.Text = ""
                        Me.txtcod.Focus()
                        sumaGrilla()
                    Else
                        frmprincial.muestraMSG("E", "El articulo no posee stock disponible...")
                    End If
                Else
                    frmprincial.muestraMSG("E", "El articulo ya existe en la grilla...")
                End If
            Else
                frmprincial.muestraMSG("E", "No existe el codigo ingresado...")
            End If
            Me.txtcod.Focus()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        ' Runs after the Try even when an error was reported, so the shared reader and connection
        ' are released. A connection with an open reader cannot execute the next command.
        If _sqlreader IsNot Nothing Then _sqlreader.Close()
        _Conexion.Close()
        Return False
    End Function
    ''' <summary>
    ''' Adds column 7 of every row as Double and formats the result with no decimals, using the
    ''' current culture's digit grouping. INSERT later removes '.' from this text to get the saved
    ''' total.
    ''' </summary>
    Private Sub sumaGrilla()
        Dim SumaTotal As Double
        Try
            For I = 0 To Me.gridDet.Rows.Count - 1
                SumaTotal = SumaTotal + System.Convert.ToDouble(Me.gridDet.Rows(I).Cells(7).Value)
            Next
            lblTotal.Text = FormatNumber(SumaTotal, 0)
        Catch ex As Exception
            mensajeError(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Scans column 0 and returns False at the first row whose code equals item, otherwise True. It
    ''' also returns True if the scan throws after the error is reported.
    ''' </summary>
    Private Function control_duplicado(ByVal item As String)
        Try
            For X = 0 To Me.gridDet.Rows.Count - 1
                If item = Me.gridDet.Rows(X).Cells(0).Value Then
                    Return False
                End If
            Next
        Catch ex As Exception
            mensajeError(ex)
        End Try
        Return True
    End Function
    Private Sub btnbusca_Click(sender As Object, e As EventArgs) Handles btnbusca.Click
        ' Lists only type 'C' clients, ordered by name. The chosen ID and name fill the customer
        ' fields.
        Dim lista As New listacliente("Select  a.ID,NOMBRE,A.DIRECCION,A.CIUDAD FROM CLIENTES A WHERE a.TIPO = 'C' ORDER BY 2", "C")
        Me.AddOwnedForm(lista)
        lista.ShowDialog()
        If Not lista._CLOS Then
            Me.txtcli.Text = lista._CODIGO
            Me.txtNom.Text = lista._NOMBRE
        End If
    End Sub
    ''' <summary>
    ''' Quantity held before an edit of column 3 starts, so CellEndEdit can restore it when the new
    ''' value exceeds stock.
    ''' </summary>
    Private _cantidad_anterioir As Integer
    Private Sub gridDet_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles gridDet.CellBeginEdit
        If e.ColumnIndex = 3 Then
            _cantidad_anterioir = Me.gridDet.Rows(e.RowIndex).Cells(3).Value
        End If
    End Sub

    ''' <summary>
    ''' Line total is price × quantity minus that product × discount / 100, e.g. 10000 × 3 with 10
    ''' gives 30000 − 3000 = 27000. A rejected quantity is reverted without touching column 7, which
    ''' still holds the old quantity's total. Edits to other columns only re-sum the grid.
    ''' </summary>
    Private Sub gridDet_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellEndEdit
        Dim Subtotal As Decimal = Me.gridDet.Rows(e.RowIndex).Cells(2).Value * Me.gridDet.Rows(e.RowIndex).Cells(3).Value
        Dim total As Decimal = (Me.gridDet.Rows(e.RowIndex).Cells(2).Value * Me.gridDet.Rows(e.RowIndex).Cells(3).Value * Me.gridDet.Rows(e.RowIndex).Cells(4).Value) / 100
        If e.ColumnIndex = 3 And Me.gridDet.Rows(e.RowIndex).Cells(3).Value <= Me.gridDet.Rows(e.RowIndex).Cells(6).Value Then
            Me.gridDet.Rows(e.RowIndex).Cells(7).Value = Subtotal - total
        ElseIf e.ColumnIndex = 3 And Me.gridDet.Rows(e.RowIndex).Cells(3).Value > Me.gridDet.Rows(e.RowIndex).Cells(6).Value Then
            frmprincial.muestraMSG("E", "No puede ingresar una cantidad superior al stock")
            Me.gridDet.Rows(e.RowIndex).Cells(3).Value = _cantidad_anterioir
        ElseIf e.ColumnIndex = 4 Then
            Me.gridDet.Rows(e.RowIndex).Cells(7).Value = Subtotal - total
        End If
        Me.ROWS = e.RowIndex
        sumaGrilla()
    End Sub

    Private Sub gridDet_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellContentClick
        Try
            ' Column 9 holds the delete button, and RowIndex -1 (the header) is ignored. The total
            ' is re-summed afterwards in every case.
            If e.ColumnIndex = 9 And (e.RowIndex <> -1) Then
                Me.gridDet.Rows.RemoveAt(e.RowIndex)
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        sumaGrilla()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        add_producto()
    End Sub

    ''' <summary>
    ''' The due date is today plus plazo − 1, e.g. plazo 30 gives 29 days ahead and plazo 1 gives
    ''' today. _before turns True only after cmbcond is bound and dated, so selection changes raised
    ''' during binding do not query.
    ''' </summary>
    Private Sub frmPedidos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TEMA()
        Try
            OpenConexion()
            _DATAADAPTER = New SqlDataAdapter("SELECT id,descrip,plazo from condiciones_pago", _Conexion)
            _DATATABLE = New DataTable
            _DATAADAPTER.Fill(_DATATABLE)
            Me.cmbcond.DataSource = _DATATABLE
            Me.cmbcond.ValueMember = "id"
            Me.cmbcond.DisplayMember = "descrip"
            Me.txtfc.Text = Today()
            Me.txtvenc.Text = Today().AddDays(DirectCast(cmbcond.SelectedItem, DataRowView)("plazo") - 1)
            _before = True

            ' A fresh table is created because cmbcond stays bound to the previous DataTable
            ' object, and reusing or clearing it would empty that combo. Row order matters: index
            ' 2 is "D", which CANCEL_DOCUMENTS relies on.
            _DATATABLE = New DataTable
            _DATATABLE.Columns.Add("value")
            _DATATABLE.Columns.Add("des")
            _DATATABLE.Rows.Add("A", "ABIERTO")
            _DATATABLE.Rows.Add("C", "CERRADO")
            _DATATABLE.Rows.Add("D", "CANCELADO")
            Me.cmbest.DataSource = _DATATABLE
            Me.cmbest.ValueMember = "value"
            Me.cmbest.DisplayMember = "des"
            Me.txtcod.Focus()
        Catch ex As Exception
            mensajeError(ex)
        End Try

        _Conexion.Close()
    End Sub
    ''' <summary>
    ''' Any tema value other than the two handled leaves the designer colours unchanged.
    ''' </summary>
    Private Sub TEMA()
        If My.Settings.tema = "PURPLE" Then
            gridDet.HeaderBgColor = PURPLE
            btnAdd.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            gridDet.HeaderBgColor = OSCURO
            btnAdd.BackColor = OSCURO_BTN
        End If
    End Sub
    Private _before As Boolean = False
    ''' <summary>
    ''' Re-reads PLAZO for the newly selected condition and applies the same due-date formula as
    ''' load. The connection is also closed in the Catch, because the normal close is skipped on
    ''' error.
    ''' </summary>
    Private Sub cmbcond_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbcond.SelectedIndexChanged
        Try
            If _before Then
                OpenConexion()
                Dim SQL As String = "Select PLAZO FROM CONDICIONES_PAGO WHERE ID = @id"
                _SQLCOMMAND = New SqlCommand(SQL, _Conexion)
                _SQLCOMMAND.Parameters.AddWithValue("@id", cmbcond.SelectedValue.ToString)
                _sqlreader = _SQLCOMMAND.ExecuteReader
                If _sqlreader.Read Then
                    Me.txtvenc.Text = Today().AddDays(_sqlreader(0) - 1)
                End If
                _sqlreader.Close()
                _Conexion.Close()
            End If

        Catch ex As Exception
            _Conexion.Close()
            mensajeError(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Header and details share one transaction, and the commit happens only after every detail row
    ''' is inserted. A failing detail row therefore leaves no header behind.
    ''' </summary>
    Private Function INSERT()
        Dim tran As SqlTransaction = Nothing
        Try
            OpenConexion()
            tran = _Conexion.BeginTransaction()
            Dim FV As Date = CDate(Me.txtvenc.Text)
            Dim CONDI As String = Me.cmbcond.SelectedValue
            ' Turns lblTotal's grouped text into digits, e.g. "20.000" becomes "20000".
            Dim TOTAL As String = Me.lblTotal.Text.Replace(".", "")
            Dim SQL As String = "INSERT INTO PEDIDO_CAB values (@cli,@nom, '',SYSDATETIME(),@fv,@cond,@usr,null,null,null,null,5,null, null,null,null,null,@total,'A',0,'N','GS',null); SELECT SCOPE_IDENTITY()"
            _SQLCOMMAND = New SqlCommand(SQL, _Conexion, tran)
            _SQLCOMMAND.Parameters.AddWithValue("@cli", Me.txtcli.Text)
            _SQLCOMMAND.Parameters.AddWithValue("@nom", Me.txtNom.Text)
            _SQLCOMMAND.Parameters.AddWithValue("@fv", FV)
            _SQLCOMMAND.Parameters.AddWithValue("@cond", CONDI & "")
            _SQLCOMMAND.Parameters.AddWithValue("@usr", Usuario & "")
            _SQLCOMMAND.Parameters.AddWithValue("@total", TOTAL)
            ' The insert returns the new header ID.
            Dim ID_fac As String = _SQLCOMMAND.ExecuteScalar().ToString
            ' SECUENCIA is the zero-based grid row index. Quantity and discount are read as text
            ' and have decimal commas turned into dots before being sent.
            For row = 0 To Me.gridDet.Rows.Count - 1
                Dim cod As String = Me.gridDet.Rows(row).Cells(0).Value
                Dim cant As String = Me.gridDet.Rows(row).Cells(3).Value
                Dim prec As Double = Me.gridDet.Rows(row).Cells(2).Value
                Dim desc As String = Me.gridDet.Rows(row).Cells(4).Value
                Dim iva As String = Me.gridDet.Rows(row).Cells(5).Value
                Dim total_l As Double = Me.gridDet.Rows(row).Cells(7).Value
                Dim COSTO As Double = Me.gridDet.Rows(row).Cells(8).Value
                Dim SQL_D As String = "insert into PEDIDO_DET values(@id,@sec,@cod,@cant,@prec,@desc,@iva,@total,@costo)"
                _SQLCOMMAND = New SqlCommand(SQL_D, _Conexion, tran)
                _SQLCOMMAND.Parameters.AddWithValue("@id", ID_fac & "")
                _SQLCOMMAND.Parameters.AddWithValue("@sec", row)
                _SQLCOMMAND.Parameters.AddWithValue("@cod", cod & "")
                _SQLCOMMAND.Parameters.AddWithValue("@cant", cant.Replace(",", "."))
                _SQLCOMMAND.Parameters.AddWithValue("@prec", prec)
                _SQLCOMMAND.Parameters.AddWithValue("@desc", desc.Replace(",", "."))
                _SQLCOMMAND.Parameters.AddWithValue("@iva", iva & "")
                _SQLCOMMAND.Parameters.AddWithValue("@total", total_l)
                _SQLCOMMAND.Parameters.AddWithValue("@costo", COSTO)
                _SQLCOMMAND.ExecuteNonQuery()
            Next
            tran.Commit()

            MessageBox.Show("Nº de Pedido: " & ID_fac, "Mensaje de Sitema", MessageBoxButtons.OK, MessageBoxIcon.Information)
            frmprincial.muestraMSG("S", "Pedido Nº " & ID_fac & " insertado correctamente...")
            limpia()
        Catch ex As Exception
            ' After Commit the transaction's Connection is Nothing, so an error raised after the
            ' commit (in the messages or limpia) does not try to roll back.
            If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then tran.Rollback()
            mensajeError(ex)
        End Try
        _Conexion.Close()
        Return False
    End Function
    ''' <summary>
    ''' Restores the same default customer "X" / "SIN NOMBRE" that nvgNew uses.
    ''' </summary>
    Private Sub limpia()
        Me.gridDet.Rows.Clear()
        Me.txtcod.Text = ""
        Me.txtcod.Focus()
        Me.txtcli.Text = "X"
        Me.txtNom.Text = "SIN NOMBRE"
        Me.lblTotal.Text = "0"
    End Sub

    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click
        ' Refuses to save an empty order.
        If Me.gridDet.RowCount > 0 Then
            INSERT()
        Else
            frmprincial.muestraMSG("E", "No se puede registrar un documento sin Articulos...")
        End If

    End Sub
    Dim FILA As Integer
    Dim ROWS As Integer
    Dim imagen As Object
    Private _SQLCOMMAND As SqlCommand
    Private _DATAADAPTER As SqlDataAdapter
    Private _sqlreader As SqlDataReader
    Private _DATATABLE As DataTable
    ''' <summary>
    ''' Column 8 (cost) is left out, and both callers hide it separately.
    ''' </summary>
    Private Sub habilita_column(ByVal val As Boolean)
        Me.gridDet.Columns(0).Visible = val
        Me.gridDet.Columns(1).Visible = val
        Me.gridDet.Columns(2).Visible = val
        Me.gridDet.Columns(3).Visible = val
        Me.gridDet.Columns(4).Visible = val
        Me.gridDet.Columns(5).Visible = val
        Me.gridDet.Columns(6).Visible = val
        Me.gridDet.Columns(7).Visible = val
        Me.gridDet.Columns(9).Visible = val

        Me.gridDet.Enabled = val
        Me.btnAdd.Enabled = val
        Me.btnbusAr.Enabled = val
    End Sub
    ''' <summary>
    ''' The grid is bound to the relation binding source, so it shows the details of whichever
    ''' header the navigator is on. _before is set False so navigating does not recompute the due
    ''' date from cmbcond. Key and cost columns are hidden by name, since these bound columns are
    ''' generated from the table.
    ''' </summary>
    Private Sub nvgList_Click(sender As Object, e As EventArgs) Handles nvgList.Click
        Me.gridDet.Columns(8).Visible = False
        Call habilita_column(False)
        Me._before = False

        Me.navigatorPED.BindingSource = PEDIDOCABBindingSource
        Me.PEDIDO_DETTableAdapter.Fill(Me.BraretecVentasPed.PEDIDO_DET)
        Me.PEDIDO_CABTableAdapter.Fill(Me.BraretecVentasPed.PEDIDO_CAB)
        Me.gridDet.DataSource = FKPEDIDODEIDFA398D8EEEBindingSource
        Me.gridDet.Columns("ID").Visible = False
        Me.gridDet.Columns("ID_FAC").Visible = False
        Me.gridDet.Columns("SECUENCIA").Visible = False
        Me.gridDet.Columns("COSTO").Visible = False
        Me.btnG.Enabled = False
        Me.nvgNew.Enabled = True
        Me.nvgdel.Enabled = True
        Me.nvgList.Enabled = False

    End Sub
    ''' <summary>
    ''' Returns to entry mode. _before is set True before cmbcond is reset, and the due date is then
    ''' recomputed from the first condition's plazo.
    ''' </summary>
    Private Sub nvgNew_Click(sender As Object, e As EventArgs) Handles nvgNew.Click


        navigatorPED.BindingSource = Nothing
        Me.gridDet.DataSource = Nothing
        Me.btnG.Text = "Crear Pedido"
        Me.btnG.Enabled = True
        Me.nvgNew.Enabled = False
        Me.nvgdel.Enabled = False
        Me.nvgList.Enabled = True
        habilita_column(True)
        Me.gridDet.Columns(8).Visible = False
        Me._before = True
        Me.txtfc.Text = Today()
        Me.lblTotal.Text = "0"
        Me.txtcli.Text = "X"
        Me.txtNom.Text = "SIN NOMBRE"

        'asignado los valores a los combos de estados
        Me.cmbest.SelectedIndex = 0
        Me.cmbcond.SelectedIndex = 0
        Me.txtvenc.Text = Today().AddDays(DirectCast(cmbcond.SelectedItem, DataRowView)("plazo") - 1)

    End Sub
    ''' <summary>
    ''' Despite its name, this runs on TextChanged. It reformats whatever numeric text the label
    ''' receives with no decimals, including the raw totals set elsewhere.
    ''' </summary>
    Private Sub lblTotal_Click(sender As Object, e As EventArgs) Handles lblTotal.TextChanged
        If Not Me.lblTotal.Text = "" Then
            Dim dblvalue As Double
            dblvalue = Me.lblTotal.Text
            Me.lblTotal.Text = FormatNumber(dblvalue, 0)
        End If
    End Sub

    Private Sub nvgdel_Click(sender As Object, e As EventArgs) Handles nvgdel.Click
        ' PERMISO(2) equal to "N" blocks cancelling before any prompt or database access.
        If PERMISO(2) = "N" Then
            frmprincial.muestraMSG("E", "No posee permiso suficiente")
            Exit Sub
        End If
        CANCEL_DOCUMENTS()
    End Sub
    ''' <summary>
    ''' Orders in state C or D are refused before any database work. Otherwise, after a Yes answer,
    ''' the header whose ID is in txtid is marked 'D' with the comment, user and timestamp. Returns
    ''' True once past the state checks, whether or not the user confirmed or the update succeeded.
    ''' </summary>
    Private Function CANCEL_DOCUMENTS()

        If Me.cmbest.SelectedValue = "C" Then
            frmprincial.muestraMSG("E", "No es posible eliminar.., el pedido ya fue facturado!")
            Return False
        End If
        If Me.cmbest.SelectedValue = "D" Then
            frmprincial.muestraMSG("E", "El documento ya posee estado cancelado!")
            Return False
        End If

        Try
            OpenConexion()
            Dim resp As Integer = MessageBox.Show("¿Estas seguro que desea eliminar el documento?", "Mensaje de sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If resp = vbYes Then

                _SQLCOMMAND = New SqlCommand("UPDATE PEDIDO_CAB SET ESTADO = 'D',COMENTARIO = @com,USR_ID_UPDATE = @usr,UPDATE_FECH = SYSDATETIME()  WHERE ID = @id", _Conexion)
                _SQLCOMMAND.Parameters.AddWithValue("@com", txtcom.Text)
                _SQLCOMMAND.Parameters.AddWithValue("@usr", Usuario & "")
                _SQLCOMMAND.Parameters.AddWithValue("@id", txtid.Text)
                _SQLCOMMAND.ExecuteNonQuery()
                ' Moves the status combo to "D" so the form matches the row just updated.
                Me.cmbest.SelectedIndex = 2
                frmprincial.muestraMSG("S", "El documento fue cancelado...")

            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
        Return True

    End Function

    Private Sub btnC_Click(sender As Object, e As EventArgs) Handles btnC.Click
        ' Opens frmSocioNegocio modally, calling activa_close on it before it is shown.
        Dim schields As New frmSocioNegocio
        schields.activa_close()
        schields.ShowDialog()
    End Sub
End Class
