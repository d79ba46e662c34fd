' Records payments made to suppliers (CLIENTES rows with TIPO 'P') against their unpaid purchase
' invoices, and lets existing payment receipts be browsed, re-commented or cancelled. In entry
' mode, picking a supplier loads the open invoices into gridDet, the user ticks rows and adjusts
' amounts, and suma_grilla keeps txttotal in step. "Pagar" then opens the payment-method dialog
' and insert_ writes the header, the detail rows and the payment-method row in one transaction.
' nvgList switches to browse mode, binding the grid to the stored receipts, and the text of btnG
' ("Pagar" or "Actualizar") decides which path a click takes. Every query opens the shared
' _Conexion through OpenConexion and closes it when done.
Imports System.Data.SqlClient
Public Class frmpagosEfectuado
    ''' <summary>
    ''' Shared by the query methods, each of which assigns a new command and reader here rather than
    ''' using locals.
    ''' </summary>
    Private _sqlcommand As SqlCommand
    Private _sqlreader As SqlDataReader
    Private _DATATABLE As DataTable
    ''' <summary>
    ''' Payment-method values copied from frmMP.ListaMP by Medio_pago and read by insert_; each
    ''' holds the literal "NULL" when the dialog left it blank.
    ''' </summary>
    Private EFECTIVO As String = ""
    Private TIPTARJETA As String = ""
    Private NROTARJETAA As String = ""
    Private NROVOUCHER As String = ""
    Private TARJETA As String = ""
    Private TIPCHECK As String = ""
    Private EMISION As String = ""
    Private VENCE As String = ""
    Private NROCHE As String = ""
    Private CHEQUE As String = ""
    ''' <summary>
    ''' Starts as "A" and is set to "C" by Medio_pago once a payment method has been confirmed.
    ''' </summary>
    Private estado As String = "A"
    Private vuelto As String = ""


    Private Sub btnbusca_Click(sender As Object, e As EventArgs) Handles btnbusca.Click
        ' The lookup lists only suppliers; _CLOS is False only when a row was picked, and both
        ' dates are reset to today for the new entry.
        Dim _LISTA_CLIENTE As New listacliente("select ID,NOMBRE,DIRECCION,CIUDAD from CLIENTES WHERE TIPO = 'P'", "P")
        Me.AddOwnedForm(_LISTA_CLIENTE)
        _LISTA_CLIENTE.ShowDialog()
        If _LISTA_CLIENTE._CLOS = False Then
            txtpro.Text = _LISTA_CLIENTE._CODIGO
            txtfc.Text = Today
            txtvenc.Text = Today
            BUSCA_PROVEEDOR()
        End If
    End Sub
    ''' <summary>
    ''' Looks up the supplier name by code; on a match it loads that supplier's invoices, otherwise
    ''' it clears the code and refocuses the field. The connection is closed after the Try whether
    ''' or not the query failed.
    ''' </summary>
    Private Sub BUSCA_PROVEEDOR()
        Try
            OpenConexion()
            Dim _query As String = "select NOMBRE FROM CLIENTES WHERE TIPO = 'P' AND ID = @id"
            _sqlcommand = New SqlCommand(_query, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@id", txtpro.Text)
            _sqlreader = _sqlcommand.ExecuteReader
            If _sqlreader.Read Then
                txtNom.Text = _sqlreader(0)
                Call BUSCA_FACTURAS()
            Else
                frmprincial.muestraMSG("E", "No existe el codigo ingresado")
                txtpro.Text = ""
                txtpro.Focus()
            End If
            _sqlreader.Close()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub
    ''' <summary>
    ''' Fills gridDet with one row per invoice that is not cancelled and still owes money: 0 invoice
    ''' ID, 1 and 2 creation and due dates in style 105, 3 days past due (negative when not yet
    ''' due), 4 debt, 5 payment, 6 the tick box. For example, a total of 500.000 with 200.000
    ''' already paid shows 300.000 in both the debt and payment columns.
    ''' </summary>
    Private Sub BUSCA_FACTURAS()
        Dim _DEUDATOTAL As Double
        Try
            ' Clearing first keeps a second supplier lookup from appending to the previous
            ' supplier's rows.
            gridDet.Rows.Clear()
            OpenConexion()
            Dim _query As String = "select ID ,convert(varchar,FECHA_CREACION,105) ,convert(varchar,FECHA_VENCIMIENTO,105) ,DATEDIFF ( DAY , FECHA_VENCIMIENTO,SYSDATETIME() ) Dia_de_atrazo,(TOTAL_FACTURA-ISNULL(TOTPAGO,0)) Deuda  from COMPRAS_CAB
                                 WHERE TOTAL_FACTURA > ISNULL(TOTPAGO,0) AND CLIENTE = @cliente and CANCELADO = 'N'"
            _sqlcommand = New SqlCommand(_query, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@cliente", txtpro.Text)
            _sqlreader = _sqlcommand.ExecuteReader
            While _sqlreader.Read
                _DEUDATOTAL = _sqlreader(4)
                ' Amounts go in as text with no decimals and group separators; insert_ later
                ' strips "." to get the plain number back.
                gridDet.Rows.Add(_sqlreader(0), _sqlreader(1), _sqlreader(2), _sqlreader(3), FormatNumber(_DEUDATOTAL, 0), FormatNumber(_DEUDATOTAL, 0), False)
                ' The save button is enabled only when at least one open invoice was loaded.
                btnG.Enabled = True
            End While
            _sqlreader.Close()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub
    ''' <summary>
    ''' Enter in the code box runs the same lookup as the picker, for codes typed by hand.
    ''' </summary>
    Private Sub txtpro_KeyDown(sender As Object, e As KeyEventArgs) Handles txtpro.KeyDown
        If e.KeyData = Keys.Enter Then
            BUSCA_PROVEEDOR()
        End If
    End Sub
    ''' <summary>
    ''' Builds the state list: A ABIERTO, C CERRADO, D CANCELADO. The update and cancel paths check
    ''' for the value "D".
    ''' </summary>
    Private Sub frmpagosEfectuado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            tema()
            _DATATABLE = New DataTable
            _DATATABLE.Columns.Add("value")
            _DATATABLE.Columns.Add("des")
            _DATATABLE.Rows.Add("A", "ABIERTO")
            _DATATABLE.Rows.Add("C", "CERRADO")
            _DATATABLE.Rows.Add("D", "CANCELADO")
            cmbest.DataSource = _DATATABLE
            cmbest.ValueMember = "value"
            cmbest.DisplayMember = "des"
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Any other theme setting leaves the designer colours in place.
    ''' </summary>
    Private Sub tema()
        If My.Settings.tema = "PURPLE" Then
            btnG.BackColor = PURPLE
            gridDet.HeaderBgColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            btnG.BackColor = OSCURO_BTN
            gridDet.HeaderBgColor = OSCURO
        End If
    End Sub
    Private Sub gridDet_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellEndEdit
        If e.ColumnIndex = 5 Then ' pago
            ' The payment may not exceed the debt, and one that is not a number is reset to it. For
            ' example, with a debt of 150.000 and 200.000 entered, the cell is reset to 150.000.
            If Not IsNumeric(gridDet.Rows(e.RowIndex).Cells(5).Value) OrElse CDec(gridDet.Rows(e.RowIndex).Cells(4).Value) < CDec(gridDet.Rows(e.RowIndex).Cells(5).Value) Then
                gridDet.Rows(e.RowIndex).Cells(5).Value = gridDet.Rows(e.RowIndex).Cells(4).Value
            End If
            ' The cell is reformatted and the total recomputed, so an edit to a ticked row shows
            ' up in txttotal at once.
            gridDet.Rows(e.RowIndex).Cells(5).Value = FormatNumber(gridDet.Rows(e.RowIndex).Cells(5).Value, 0)
            Call suma_grilla()
        End If
    End Sub
    ''' <summary>
    ''' Adds column 5 over the ticked rows only; for example, ticked rows of 100.000 and 50.000 with
    ''' an unticked 80.000 give 150.000.
    ''' </summary>
    Private Sub suma_grilla()
        Dim TOTAL As Double
        Try
            For INDEX As Integer = 0 To gridDet.Rows.Count - 1
                If gridDet.Rows(INDEX).Cells(6).Value = True Then
                    TOTAL = TOTAL + Convert.ToDouble(gridDet.Rows(INDEX).Cells(5).Value)
                End If
            Next
            ' Assigning txttotal also raises txttotal_TextChanged, which reformats the value
            ' again.
            txttotal.Text = FormatNumber(TOTAL, 0)
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The tick box is toggled here by hand on content clicks; header clicks (row -1) are ignored,
    ''' and the total is recomputed after each toggle.
    ''' </summary>
    Private Sub gridDet_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellContentClick
        If e.ColumnIndex = 6 And e.RowIndex <> -1 Then
            If gridDet.Rows(e.RowIndex).Cells(6).Value = True Then
                gridDet.Rows(e.RowIndex).Cells(6).Value = False
            Else
                gridDet.Rows(e.RowIndex).Cells(6).Value = True
            End If
            Call suma_grilla()
        End If
    End Sub
    ''' <summary>
    ''' In "Pagar" mode a new payment needs permission slot 0; otherwise the form is browsing and
    ''' "Actualizar" needs slot 1. Cancelling uses slot 2 in nvgdel_Click.
    ''' </summary>
    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click

        If btnG.Text = "Pagar" Then
            If PERMISO(0) = "N" Then
                frmprincial.muestraMSG("E", "No posee permiso suficiente")
            Else
                If gridDet.RowCount > 0 Then
                    Call Medio_pago()
                Else
                    frmprincial.muestraMSG("E", "No se puede registrar un documento sin facturas...")
                End If
            End If
        Else
            If PERMISO(1) = "N" Then
                frmprincial.muestraMSG("E", "No posee permiso suficiente")
            Else
                Call UPDATE_DOCUMENTS()
            End If
        End If

    End Sub
    ''' <summary>
    ''' At least one ticked row is required. frmMP gets the formatted total, and only when it closes
    ''' with closep True are its eleven ListaMP entries copied into the fields, after which insert_
    ''' runs.
    ''' </summary>
    Private Function Medio_pago()
        Dim x As Integer
        Try
            For INDEX As Integer = 0 To gridDet.Rows.Count - 1
                If gridDet.Rows(INDEX).Cells(6).Value = True Then
                    x = 1
                End If
            Next
            If x = 0 Then
                frmprincial.muestraMSG("E", "Seleccione uno o mas documentos")
                Return False
            End If
            Dim _MDPAGO As New frmMP(txttotal.Text)
            Me.AddOwnedForm(_MDPAGO)
            _MDPAGO.ShowDialog()
            If _MDPAGO.closep = True Then
                EFECTIVO = retorNULL(_MDPAGO.ListaMP(0))
                TIPTARJETA = retorNULL(_MDPAGO.ListaMP(1))
                NROTARJETAA = retorNULL(_MDPAGO.ListaMP(2))
                NROVOUCHER = retorNULL(_MDPAGO.ListaMP(3))
                TARJETA = retorNULL(_MDPAGO.ListaMP(4))
                TIPCHECK = retorNULL(_MDPAGO.ListaMP(5))
                EMISION = retorNULL(_MDPAGO.ListaMP(6))
                VENCE = retorNULL(_MDPAGO.ListaMP(7))
                NROCHE = retorNULL(_MDPAGO.ListaMP(8))
                CHEQUE = retorNULL(_MDPAGO.ListaMP(9))
                vuelto = retorNULL(_MDPAGO.ListaMP(10))
                estado = "C"
                Call insert_()
            End If

        Catch ex As Exception
            mensajeError(ex)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Turns an empty value into the marker "NULL"; valorSQL later maps that marker to DBNull, and
    ''' the date parameters strip it instead.
    ''' </summary>
    Private Function retorNULL(VALOR As String)
        Dim RESULT As String
        If VALOR = String.Empty Then
            RESULT = "NULL"
        Else
            RESULT = VALOR
        End If
        Return RESULT
    End Function
    ''' <summary>
    ''' Returns the form to a blank entry state; the state combo goes back to its first entry,
    ''' ABIERTO.
    ''' </summary>
    Private Sub limpiar()
        gridDet.Rows.Clear()

        txtNom.Text = ""
        btnG.Enabled = False
        txtid.Text = ""
        txttotal.Text = "0"
        txtpro.Text = ""
        txtcom.Text = ""
        txtfc.Text = Today
        txtvenc.Text = Today
        cmbest.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' Writes one receipt atomically: a PAGOS_CAB header, a PAGOS_DET row per ticked invoice, and
    ''' one PAGOS_MP row, all on the same transaction. It commits and then clears the form; any
    ''' exception rolls everything back, so no partial receipt remains.
    ''' </summary>
    Private Sub insert_()
        Dim tran As SqlTransaction = Nothing
        Try
            OpenConexion()
            tran = _Conexion.BeginTransaction()
            Dim _query_enca As String = "insert into PAGOS_CAB 
                                      values(@cliente,@nombre,SYSDATETIME(),SYSDATETIME(),NULL,@usuario,null,null,NULL,NULL,NULL,@total,'N','GS','C',@comentario); SELECT SCOPE_IDENTITY()"
            _sqlcommand = New SqlCommand(_query_enca, _Conexion, tran)
            ' Dots are removed from the displayed total, e.g. "150.000" becomes "150000".
            _sqlcommand.Parameters.AddWithValue("@total", txttotal.Text.Replace(".", ""))
            _sqlcommand.Parameters.AddWithValue("@cliente", txtpro.Text)
            _sqlcommand.Parameters.AddWithValue("@nombre", txtNom.Text)
            _sqlcommand.Parameters.AddWithValue("@usuario", Usuario)
            _sqlcommand.Parameters.AddWithValue("@comentario", txtcom.Text)
            ' The insert returns the new receipt's ID, which the detail and payment-method rows
            ' all reference.
            Dim _IDMAX As String = _sqlcommand.ExecuteScalar().ToString
            Dim _query_det As String
            For INDEX As Integer = 0 To gridDet.Rows.Count - 1
                If gridDet.Rows(INDEX).Cells(6).Value = True Then
                    _query_det = "INSERT INTO PAGOS_DET VALUES(@secuencia,@idrec,@factura,@deuda,@pago)"
                    _sqlcommand = New SqlCommand(_query_det, _Conexion, tran)
                    ' The sequence is the grid row index, so unticked rows leave gaps; ticking
                    ' rows 0 and 2 stores 0 and 2.
                    _sqlcommand.Parameters.AddWithValue("@secuencia", INDEX)
                    _sqlcommand.Parameters.AddWithValue("@idrec", _IDMAX)
                    _sqlcommand.Parameters.AddWithValue("@factura", gridDet.Rows(INDEX).Cells(0).Value.ToString)
                    _sqlcommand.Parameters.AddWithValue("@deuda", gridDet.Rows(INDEX).Cells(4).Value.ToString.Replace(".", ""))
                    _sqlcommand.Parameters.AddWithValue("@pago", gridDet.Rows(INDEX).Cells(5).Value.ToString.Replace(".", ""))
                    _sqlcommand.ExecuteNonQuery()
                End If
            Next

            Dim _MP As String
            _MP = "INSERT INTO PAGOS_MP 
                      VALUES (@idrec,'GS',@efectivo,@nrotarjeta,@nrovoucher,@tarjeta,@tipcheck,@emision,@vence,NULL,@cheque,@tiptarjeta,@vuelto)"
            _sqlcommand = New SqlCommand(_MP, _Conexion, tran)
            _sqlcommand.Parameters.AddWithValue("@idrec", _IDMAX)
            ' Amount fields lose their dots, and any field still holding "NULL" is sent as a
            ' database null.
            _sqlcommand.Parameters.AddWithValue("@efectivo", valorSQL(EFECTIVO.Replace(".", "")))
            _sqlcommand.Parameters.AddWithValue("@nrotarjeta", valorSQL(NROTARJETAA))
            _sqlcommand.Parameters.AddWithValue("@nrovoucher", valorSQL(NROVOUCHER))
            _sqlcommand.Parameters.AddWithValue("@tarjeta", valorSQL(TARJETA.Replace(".", "")))
            _sqlcommand.Parameters.AddWithValue("@tipcheck", valorSQL(TIPCHECK))
            _sqlcommand.Parameters.AddWithValue("@cheque", valorSQL(CHEQUE.Replace(".", "")))
            _sqlcommand.Parameters.AddWithValue("@tiptarjeta", valorSQL(TIPTARJETA))
            _sqlcommand.Parameters.AddWithValue("@vuelto", valorSQL(vuelto.Replace(".", "")))
            ' The dates do not pass through valorSQL: "NULL" is replaced with an empty string, so
            ' a missing date is sent as '' rather than a null.
            _sqlcommand.Parameters.AddWithValue("@emision", EMISION.Replace("NULL", ""))
            _sqlcommand.Parameters.AddWithValue("@vence", VENCE.Replace("NULL", ""))
            _sqlcommand.ExecuteNonQuery()

            tran.Commit()
            frmprincial.muestraMSG("S", "Registro Nº " & _IDMAX & " grabado correctamente...")
            limpiar()

        Catch ex As Exception
            ' Rolls back only when a transaction was started and is still attached to a
            ' connection; after a commit or rollback its Connection is Nothing.
            If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then tran.Rollback()
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub
    ''' <summary>
    ''' Maps the "NULL" marker from retorNULL to DBNull.Value and passes any other text through
    ''' unchanged.
    ''' </summary>
    Private Function valorSQL(VALOR As String) As Object
        If VALOR = "NULL" Then
            Return DBNull.Value
        End If
        Return VALOR
    End Function
    ''' <summary>
    ''' Changes only the comment and the update audit fields of the receipt whose ID is in txtid;
    ''' receipts already in state D are refused.
    ''' </summary>
    Private Function UPDATE_DOCUMENTS()
        Try
            If cmbest.SelectedValue = "D" Then
                frmprincial.muestraMSG("E", "No puede actualizar un documento con estado cancelado")
                Return False
            End If
            OpenConexion()
            Dim _query As String = "UPDATE PAGOS_CAB SET COMENTARIO = @comentario,USR_ID_UPDATE = @usuario,UPDATE_FECH = SYSDATETIME()  WHERE ID = @id"
            _sqlcommand = New SqlCommand(_query, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@comentario", txtcom.Text)
            _sqlcommand.Parameters.AddWithValue("@usuario", Usuario)
            _sqlcommand.Parameters.AddWithValue("@id", txtid.Text)
            _sqlcommand.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Actualización correcta")
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
        Return True
    End Function
    ''' <summary>
    ''' After the user confirms, sets ESTADO to 'D' and saves the comment and audit fields. The
    ''' combo is moved to index 2 (CANCELADO) so the form matches the stored state.
    ''' </summary>
    Private Function CANCEL_DOCUEMTS()
        If cmbest.SelectedValue = "D" Then
            frmprincial.muestraMSG("E", "El documento ya fue cancelado...")
            Return False
        End If
        Try
            OpenConexion()
            Dim result As Integer = MessageBox.Show("¿Estas seguro que desea cancelar el documento?", "Mensaje de sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If (result = DialogResult.Yes) Then
                _sqlcommand = New SqlCommand("UPDATE PAGOS_CAB SET ESTADO = 'D',COMENTARIO = @comentario,USR_ID_UPDATE = @usuario,UPDATE_FECH = SYSDATETIME()  WHERE ID = @id", _Conexion)
                _sqlcommand.Parameters.AddWithValue("@comentario", txtcom.Text)
                _sqlcommand.Parameters.AddWithValue("@usuario", Usuario)
                _sqlcommand.Parameters.AddWithValue("@id", txtid.Text)
                _sqlcommand.ExecuteNonQuery()
                cmbest.SelectedIndex = 2
                frmprincial.muestraMSG("S", "El documento fue cancelado...")
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
        Return True
    End Function
    ''' <summary>
    ''' Regroups the total whenever its text changes, including when suma_grilla or limpiar assign
    ''' it.
    ''' </summary>
    Private Sub txttotal_TextChanged(sender As Object, e As EventArgs) Handles txttotal.TextChanged
        If txttotal.Text <> "" Then
            Dim _CANTIDAD = CDbl(txttotal.Text)
            txttotal.Text = FormatNumber(_CANTIDAD, 0)
        End If
    End Sub
    ''' <summary>
    ''' Switches to browse mode. The seven entry columns are hidden and editing is disabled, both
    ''' tables are filled, and the grid is bound to the relation binding source so it shows the
    ''' details of the header the navigator is on. btnG becomes "Actualizar", and the filter and
    ''' audit controls are shown.
    ''' </summary>
    Private Sub nvgList_Click(sender As Object, e As EventArgs) Handles nvgList.Click
        Try
            Call habilita_column(False)
            navigatorPagE.BindingSource = PAGOSCABBindingSource
            Me.PAGOS_DETTableAdapter.Fill(Me.DatasetPagosEfectuados.PAGOS_DET)
            Me.PAGOS_CABTableAdapter.Fill(Me.DatasetPagosEfectuados.PAGOS_CAB)

            gridDet.DataSource = FKPAGOSDETIDRE76969D2EBindingSource
            gridDet.Columns("ID").Visible = False
            gridDet.Columns("ID_REC").Visible = False
            gridDet.Columns("SECUENCIA").Visible = True

            btnG.Text = "Actualizar"
            btnG.Enabled = True
            nvgNew.Enabled = True
            nvgdel.Enabled = True
            nvgList.Enabled = False
            picfiltro.Visible = True
            btnbus.Visible = True
            txtfiltro.Visible = True
            txtfiltro.Text = ""
            lblbus.Visible = True

            lbltextA.Visible = True
            lbltextU.Visible = True
            lblfecA.Visible = True
            lblUal.Visible = True
            lblFup.Visible = True
            lblusUP.Visible = True
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Shows or hides entry columns 0 to 6 and enables or disables grid editing and the supplier
    ''' search together, so browse mode cannot edit receipt details.
    ''' </summary>
    Private Sub habilita_column(val As Boolean)
        gridDet.Columns(0).Visible = val
        gridDet.Columns(1).Visible = val
        gridDet.Columns(2).Visible = val
        gridDet.Columns(3).Visible = val
        gridDet.Columns(4).Visible = val
        gridDet.Columns(5).Visible = val
        gridDet.Columns(6).Visible = val
        gridDet.Enabled = val
        btnbusca.Enabled = val
    End Sub
    ''' <summary>
    ''' Reverses nvgList_Click: it unbinds the navigator and grid, restores "Pagar" and the entry
    ''' columns, hides the browse controls and clears the form.
    ''' </summary>
    Private Sub nvgNew_Click(sender As Object, e As EventArgs) Handles nvgNew.Click
        navigatorPagE.BindingSource = Nothing
        gridDet.DataSource = Nothing
        btnG.Text = "Pagar"
        nvgNew.Enabled = False
        nvgdel.Enabled = False
        nvgList.Enabled = True
        Call habilita_column(True)
        picfiltro.Visible = False
        btnbus.Visible = False
        txtfiltro.Visible = False
        lblbus.Visible = False
        lbltextA.Visible = False
        lbltextU.Visible = False
        lblfecA.Visible = False
        lblUal.Visible = False
        lblFup.Visible = False
        lblusUP.Visible = False
        Call limpiar()
    End Sub
    Private Sub nvgdel_Click(sender As Object, e As EventArgs) Handles nvgdel.Click
        If PERMISO(2) = "N" Then
            frmprincial.muestraMSG("E", "No posee permiso suficiente")
        Else
            CANCEL_DOCUEMTS()
        End If
    End Sub
    ''' <summary>
    ''' Lists receipts newest first; the chosen receipt ID goes into the filter box and the
    ''' navigator moves to it.
    ''' </summary>
    Private Sub btnbus_Click(sender As Object, e As EventArgs) Handles btnbus.Click
        Dim _LISTA_pedido As New listacliente("select a.ID Recibo,a.CLIENTE Cliente,b.NOMBRE Nombre,a.FECHA_CREACION Fecha,a.TOTAL Total  
                                     from PAGOS_CAB a join CLIENTES b on a.CLIENTE = b.ID ORDER BY a.FECHA_CREACION DESC,b.NOMBRE  ", "PE")
        Me.AddOwnedForm(_LISTA_pedido)
        _LISTA_pedido.ShowDialog()
        If _LISTA_pedido._CLOS = False Then
            txtfiltro.Text = _LISTA_pedido._CODIGO
            busqueda_PAGOS()
        End If
    End Sub
    ''' <summary>
    ''' Find returns -1 when no header has that ID, in which case the current position is kept.
    ''' </summary>
    Private Sub busqueda_PAGOS()
        Dim _fila As Integer = navigatorPagE.BindingSource.Find("ID", txtfiltro.Text)
        If _fila >= 0 Then
            navigatorPagE.BindingSource.Position = _fila
        End If
    End Sub
End Class
