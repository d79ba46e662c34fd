' Records customer receipts: it pays selected open invoices from one customer against an open cash
' register, and it also lets the user browse, annotate or cancel existing receipts. In new mode
' the flow runs from choosing a customer, to BUSCA_FACTURAS filling the grid, to ticking rows and
' editing amounts (suma_grilla keeps the total), then to Medio_pago, which collects the payment
' split in a dialog, and insert_, which writes the header, detail and payment rows in one
' transaction. List mode binds the grid and navigator to a typed dataset instead, and btnG then
' routes to UPDATE_DOCUMENTS. All database calls share one connection from OpenConexion and the
' command and reader fields below, and each method closes that connection when it ends.
Imports System.Data.SqlClient

Public Class FrmRecibos
    ''' <summary>
    ''' Payment details copied from the frmMP dialog by Medio_pago and read by insert_; empty
    ''' entries are held as the text "NULL" until valorSQL turns them into DBNull.
    ''' </summary>
    Dim EFECTIVO As String = ""
    Dim TIPTARJETA As String = ""
    Dim NROTARJETAA As String = ""
    Dim NROVOUCHER As String = ""
    Dim TARJETA As String = ""
    Dim TIPCHECK As String = ""
    Dim EMISION As String = ""
    Dim VENCE As String = ""
    Dim NROCHE As String = ""
    Dim CHEQUE As String = ""
    Dim estado As String = "A"

    Dim vuelto As String = ""
    ''' <summary>
    ''' Shared ADO.NET objects, overwritten by each query method rather than kept per call.
    ''' </summary>
    Dim _sqlreader As SqlDataReader
    Dim _SQLCOMMAND As SqlCommand
    Dim _DATATABLE As DataTable
    Dim _DATAADAPTER As SqlDataAdapter

    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click
        ' btnG's caption picks the mode: "Pagar" in new-receipt mode, "Actualizar" after nvgList
        ' switches to browsing; PERMISO positions 0 and 1 gate those two actions.
        If btnG.Text = "Pagar" Then
            If PERMISO.Item(0) = "N" Then
                frmprincial.muestraMSG("E", "No posee permiso suficiente")
            Else
                ' txtcaj is filled only by busca_caja or the register dialog, so an empty value
                ' means the user has no register open today.
                If txtcaj.Text = "" Then
                    frmprincial.muestraMSG("E", "Para registrar una venta necesita tener una caja abierta...")
                    Exit Sub
                End If
                If gridDet.RowCount > 0 Then
                    Medio_pago()
                Else
                    frmprincial.muestraMSG("E", "No se puede registrar un documento sin facturas...")
                End If
            End If
        Else
            If PERMISO.Item(1) = "N" Then
                frmprincial.muestraMSG("E", "No posee permiso suficiente")
            Else
                UPDATE_DOCUMENTS()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the comment, updating user and update time of the receipt in txtid are changed; amounts
    ''' and details are never touched here.
    ''' </summary>
    Private Function UPDATE_DOCUMENTS()
        Try
            ' "D" is the CANCELADO value from the status table built in FrmRecibos_Load.
            If cmbest.SelectedValue = "D" Then
                frmprincial.muestraMSG("E", "No puede actualizar un documento con estado cancelado")
                Return False
            End If
            OpenConexion()
            Dim query As String = "UPDATE RECIBOS_CAB SET COMENTARIO = @COMENTARIO,USR_ID_UPDATE = @USR,UPDATE_FECH = SYSDATETIME()  WHERE ID = @ID"
            _SQLCOMMAND = New SqlCommand(query, _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@COMENTARIO", txtcom.Text)
            _SQLCOMMAND.Parameters.AddWithValue("@USR", Usuario)
            _SQLCOMMAND.Parameters.AddWithValue("@ID", txtid.Text)

            _SQLCOMMAND.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Actualización correcta")
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
        Return True
    End Function

    ''' <summary>
    ''' Requires at least one ticked row, then asks frmMP for the payment split of txttotal and,
    ''' unless the dialog is closed without confirming, stores the split in the fields and calls
    ''' insert_.
    ''' </summary>
    Private Function Medio_pago()
        Try
            Dim EXIS As Integer
            ' Column 6 is the selection checkbox; any ticked row is enough to continue.
            For filas = 0 To gridDet.Rows.Count - 1
                If gridDet.Rows(filas).Cells(6).Value = True Then
                    EXIS = 1
                End If
            Next
            If EXIS = 0 Then
                frmprincial.muestraMSG("E", "Seleccione uno o mas documentos")
                Return False
            End If

            Dim MP As New frmMP(txttotal.Text)
            AddOwnedForm(MP)
            MP.ShowDialog()
            ' closep False means the dialog ended without a payment, so nothing is written.
            If MP.closep = False Then
                Return False
            End If
            ' ListaMP is read by position: indices 0 to 10 map in order onto the eleven payment
            ' fields; each empty string becomes the "NULL" marker.
            EFECTIVO = retorNULL(MP.ListaMP(0))
            TIPTARJETA = retorNULL(MP.ListaMP(1))
            NROTARJETAA = retorNULL(MP.ListaMP(2))
            NROVOUCHER = retorNULL(MP.ListaMP(3))
            TARJETA = retorNULL(MP.ListaMP(4))
            TIPCHECK = retorNULL(MP.ListaMP(5))
            EMISION = retorNULL(MP.ListaMP(6))
            VENCE = retorNULL(MP.ListaMP(7))
            NROCHE = retorNULL(MP.ListaMP(8))
            CHEQUE = retorNULL(MP.ListaMP(9))
            vuelto = retorNULL(MP.ListaMP(10))
            estado = "C"
            insert_()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Maps an empty string to the literal text "NULL" and returns any other value unchanged, e.g.
    ''' "" gives "NULL" and "5000" stays "5000".
    ''' </summary>
    Private Function retorNULL(VALOR As String)
        Dim VALORR As String
        If VALOR = String.Empty Then
            VALORR = "NULL"
        Else
            VALORR = VALOR
        End If

        Return VALORR
    End Function

    ''' <summary>
    ''' Reverses the retorNULL marker so the parameter is sent as a database NULL instead of the
    ''' four-letter text.
    ''' </summary>
    Private Function valorSQL(VALOR As String) As Object
        If VALOR = "NULL" Then
            Return DBNull.Value
        End If
        Return VALOR
    End Function


    ''' <summary>
    ''' Writes one receipt as a header row, one detail row per ticked invoice and a single payment
    ''' row, all under one transaction so a failure at any step leaves none of them stored.
    ''' </summary>
    Private Sub insert_()
        Dim tran As SqlTransaction = Nothing
        Try
            OpenConexion()
            tran = _Conexion.BeginTransaction()
            ' Values are positional, so their order must match the column order of Recibos_cab;
            ' the SELECT SCOPE_IDENTITY() in the same batch returns the identity generated by this
            ' insert.
            Dim query As String = "insert into Recibos_cab 
                                      values(@CLIENTE,@NOMBRE,SYSDATETIME(),SYSDATETIME(),@CAJA,@USR,null,null,NULL,NULL,NULL,@TOTAL,'N','GS','C',@COMENTARIO); SELECT SCOPE_IDENTITY()"
            _SQLCOMMAND = New SqlCommand(query, _Conexion, tran)
            _SQLCOMMAND.Parameters.AddWithValue("@CLIENTE", txtcli.Text)
            _SQLCOMMAND.Parameters.AddWithValue("@NOMBRE", txtNom.Text)
            _SQLCOMMAND.Parameters.AddWithValue("@CAJA", txtcaj.Text)
            _SQLCOMMAND.Parameters.AddWithValue("@USR", Usuario)
            ' The total is shown with dot group separators, which are stripped before sending,
            ' e.g. 150.000 is sent as 150000.
            _SQLCOMMAND.Parameters.AddWithValue("@TOTAL", txttotal.Text.Replace(".", ""))
            _SQLCOMMAND.Parameters.AddWithValue("@COMENTARIO", txtcom.Text)

            ' The insert returns the new receipt number. Both the detail rows and the payment row
            ' hang off it.
            Dim maxID As String = _SQLCOMMAND.ExecuteScalar().ToString

            Dim query2 As String
            For filas = 0 To gridDet.Rows.Count - 1
                ' Only ticked rows become detail lines; cell 0 holds the invoice ID, cell 4 the
                ' debt and cell 5 the amount paid.
                If gridDet.Rows(filas).Cells(6).Value = True Then
                    query = "INSERT INTO Recibos_det VALUES(@SECUENCIA,@ID_REC,@FACTURA,@DEUDA,@PAGO)"
                    _SQLCOMMAND = New SqlCommand(query, _Conexion, tran)
                    ' The sequence is the grid row index, not a running count of ticked rows, so
                    ' ticking rows 0 and 2 stores sequences 0 and 2.
                    _SQLCOMMAND.Parameters.AddWithValue("@SECUENCIA", filas)
                    _SQLCOMMAND.Parameters.AddWithValue("@ID_REC", maxID)
                    _SQLCOMMAND.Parameters.AddWithValue("@FACTURA", gridDet.Rows(filas).Cells(0).Value.ToString)
                    _SQLCOMMAND.Parameters.AddWithValue("@DEUDA", gridDet.Rows(filas).Cells(4).Value.ToString.Replace(".", ""))
                    _SQLCOMMAND.Parameters.AddWithValue("@PAGO", gridDet.Rows(filas).Cells(5).Value.ToString.Replace(".", ""))
                    _SQLCOMMAND.ExecuteNonQuery()
                End If
            Next
            ' Positional insert of the payment split tied to the new receipt ID, with amounts
            ' stripped of group separators like the header total.
            query2 = "INSERT INTO Recibos_MP 
                      VALUES (@ID_REC,'GS',@EFECTIVO,@NROTARJETA,@NROVOUCHER,@TARJETA,@TIPCHECK,@EMISION,@VENCE,NULL,@CHEQUE,@TIPTARJETA,@VUELTO)"
            _SQLCOMMAND = New SqlCommand(query2, _Conexion, tran)
            _SQLCOMMAND.Parameters.AddWithValue("@ID_REC", maxID)
            _SQLCOMMAND.Parameters.AddWithValue("@EFECTIVO", valorSQL(EFECTIVO.Replace(".", "")))
            _SQLCOMMAND.Parameters.AddWithValue("@NROTARJETA", valorSQL(NROTARJETAA))
            _SQLCOMMAND.Parameters.AddWithValue("@NROVOUCHER", valorSQL(NROVOUCHER))
            _SQLCOMMAND.Parameters.AddWithValue("@TARJETA", valorSQL(TARJETA.Replace(".", "")))
            _SQLCOMMAND.Parameters.AddWithValue("@TIPCHECK", valorSQL(TIPCHECK))
            ' The two dates turn the "NULL" marker into an empty string instead of passing through
            ' valorSQL, so they never reach the database as DBNull.
            _SQLCOMMAND.Parameters.AddWithValue("@EMISION", EMISION.Replace("NULL", ""))
            _SQLCOMMAND.Parameters.AddWithValue("@VENCE", VENCE.Replace("NULL", ""))
            _SQLCOMMAND.Parameters.AddWithValue("@CHEQUE", valorSQL(CHEQUE.Replace(".", "")))
            _SQLCOMMAND.Parameters.AddWithValue("@TIPTARJETA", valorSQL(TIPTARJETA))
            _SQLCOMMAND.Parameters.AddWithValue("@VUELTO", valorSQL(vuelto.Replace(".", "")))
            _SQLCOMMAND.ExecuteNonQuery()
            tran.Commit()

            frmprincial.muestraMSG("S", "Registro Nº " & maxID & " grabado correctamente...")
            ' limpiar also reloads the user's open register through busca_caja.
            limpiar()
        Catch ex As Exception
            ' A committed or already rolled-back transaction has no connection, so this check
            ' skips Rollback when the failure happens after Commit, for example inside limpiar.
            If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then tran.Rollback()
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub


    Private Sub txtcli_KeyDown(sender As Object, e As KeyEventArgs) Handles txtcli.KeyDown

        If e.KeyData = Keys.Enter Then
            BUSCA_CLIENTE()
        End If
    End Sub

    ''' <summary>
    ''' Looks up a customer by the typed code, only among rows with TIPO 'C'; on a match it resets
    ''' both date boxes to today and loads that customer's open invoices.
    ''' </summary>
    Private Sub BUSCA_CLIENTE()
        Try
            OpenConexion()
            _SQLCOMMAND = New SqlCommand("SELECT A.NOMBRE FROM CLIENTES A WHERE A.ID = @ID and a.TIPO = 'C' ", _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@ID", txtcli.Text)
            _sqlreader = _SQLCOMMAND.ExecuteReader()
            If _sqlreader.Read Then
                txtNom.Text = _sqlreader.Item(0)
                txtfc.Text = Today
                txtvenc.Text = Today
                BUSCA_FACTURAS()
            Else
                frmprincial.muestraMSG("E", "No existe el codigo ingresado")
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch with every invoice of the customer that is not cancelled and
    ''' still has an unpaid balance.
    ''' </summary>
    Private Sub BUSCA_FACTURAS()
        Try
            gridDet.Rows.Clear()
            OpenConexion()
            ' Debt is the invoice total minus payments so far, with no payments counted as 0; a
            ' negative day count means the invoice is not yet due.
            Dim query As String = "select ID ,convert(varchar,FECHA_CREACION,105) ,convert(varchar,FECHA_VENCIMIENTO,105) ,DATEDIFF ( DAY , FECHA_VENCIMIENTO,SYSDATETIME() ) Dia_de_atrazo,(TOTAL_FACTURA-ISNULL(TOTPAGO,0)) Deuda  from VENTA_CAB
                                 WHERE TOTAL_FACTURA > ISNULL(TOTPAGO,0) AND CLIENTE = @CLIENTE AND CANCELADO = 'N'"
            _SQLCOMMAND = New SqlCommand(query, _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@CLIENTE", txtcli.Text)
            _sqlreader = _SQLCOMMAND.ExecuteReader()
            Dim Total As Double
            While _sqlreader.Read
                Total = _sqlreader.Item(4)
                ' Columns 4 and 5 both start at the full debt, so a ticked row pays the invoice in
                ' full unless the amount is edited; the tick box starts cleared.
                gridDet.Rows.Add(_sqlreader.Item(0), _sqlreader.Item(1), _sqlreader.Item(2), _sqlreader.Item(3), FormatNumber(Total, 0), FormatNumber(Total, 0), False)
                ' btnG is enabled only when at least one invoice row was loaded, since limpiar
                ' disables it.
                btnG.Enabled = True
            End While
            _sqlreader.Close()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub


    Private Sub FrmRecibos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            tema()
            'Tipo de Operación
            _DATATABLE = New DataTable
            ' Status values for cmbest; the row order matters because CANCEL_DOCUEMTS selects
            ' index 2 to show CANCELADO.
            _DATATABLE.Columns.Add("value")
            _DATATABLE.Columns.Add("des")
            _DATATABLE.Rows.Add("A", "ABIERTO")
            _DATATABLE.Rows.Add("C", "CERRADO")
            _DATATABLE.Rows.Add("D", "CANCELADO")
            cmbest.DataSource = _DATATABLE
            cmbest.ValueMember = "value"
            cmbest.DisplayMember = "des"
            busca_caja()
        Catch ex As Exception
            mensajeError(ex)
        End Try

    End Sub

    Private Sub tema()
        If My.Settings.tema = "PURPLE" Then
            btnG.BackColor = PURPLE
            gridDet.HeaderBgColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            btnG.BackColor = OSCURO_BTN
            gridDet.HeaderBgColor = OSCURO
        End If
    End Sub

    Private Sub busca_caja()
        Try
            OpenConexion()
            ' Finds a register this user opened and left in state 'A' on today's date; APERTURA is
            ' compared against the current date formatted as dd-mm-yyyy (style 105).
            Dim query As String = "SELECT ID_CAJA FROM APERTURA_CAJA WHERE USR_ID = @USR AND ESTADO = 'A' and APERTURA = CONVERT(VARCHAR,SYSDATETIME(),105)"
            _SQLCOMMAND = New SqlCommand(query, _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@USR", Usuario)

            _sqlreader = _SQLCOMMAND.ExecuteReader()
            ' With no matching register, txtcaj keeps whatever it held before, which is empty
            ' after limpiar.
            If _sqlreader.Read() Then
                txtcaj.Text = _sqlreader.Item(0).ToString
                btncaj.BackColor = Color.FromArgb(99, 69, 155)
            End If
            txtcli.Focus()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        If _sqlreader IsNot Nothing Then _sqlreader.Close()
        _Conexion.Close()
    End Sub

    Private Sub gridDet_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellEndEdit
        ' A payment above the debt, or one that is not a number, is reset to the debt. For example,
        ' a debt of 150000 with 200000 typed becomes 150.000.
        If e.ColumnIndex = 5 Then
            If Not IsNumeric(gridDet.Rows(e.RowIndex).Cells(5).Value) Then
                gridDet.Rows(e.RowIndex).Cells(5).Value = gridDet.Rows(e.RowIndex).Cells(4).Value
            End If
            Dim DEUDA As Decimal = gridDet.Rows(e.RowIndex).Cells(4).Value
            Dim PAGO As Decimal = gridDet.Rows(e.RowIndex).Cells(5).Value
            If DEUDA < PAGO Then
                gridDet.Rows(e.RowIndex).Cells(5).Value = gridDet.Rows(e.RowIndex).Cells(4).Value
            End If
            ' Reformatting keeps column 5 in the same dotted form as the debt column, which
            ' suma_grilla and insert_ both rely on.
            gridDet.Rows(e.RowIndex).Cells(5).Value = FormatNumber(gridDet.Rows(e.RowIndex).Cells(5).Value, 0)
            suma_grilla()
        End If
    End Sub

    Private Sub gridDet_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellContentClick
        ' Row -1 is the header; the checkbox value is toggled by hand and the total is recomputed
        ' right away.
        If e.ColumnIndex = 6 And e.RowIndex <> -1 Then
            If gridDet.Rows(e.RowIndex).Cells(6).Value = True Then
                gridDet.Rows(e.RowIndex).Cells(6).Value = False
            Else
                gridDet.Rows(e.RowIndex).Cells(6).Value = True
            End If
            suma_grilla()
        End If
    End Sub

    ''' <summary>
    ''' Adds column 5 of every ticked row into txttotal, e.g. ticked payments of 100.000 and 50.000
    ''' give 150.000; unticked rows add nothing.
    ''' </summary>
    Private Sub suma_grilla()
        Try
            Dim suma As Double
            For i = 0 To gridDet.Rows.Count - 1
                If gridDet.Rows(i).Cells(6).Value = True Then
                    suma = suma + Convert.ToDouble(gridDet.Rows(i).Cells(5).Value)
                End If
            Next
            txttotal.Text = FormatNumber(suma, 0)
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form for a new receipt and then calls busca_caja, which refills txtcaj if the
    ''' user still has a register open today.
    ''' </summary>
    Private Sub limpiar()
        gridDet.Rows.Clear()
        txtNom.Text = ""
        btnG.Enabled = False
        txtid.Text = ""
        txttotal.Text = "0"
        txtcli.Text = ""
        txtcom.Text = ""
        txtcaj.Text = ""
        txtfc.Text = Today
        txtvenc.Text = Today
        cmbest.SelectedIndex = 0
        busca_caja()
    End Sub

    Private Sub btncaj_Click(sender As Object, e As EventArgs) Handles btncaj.Click
        Dim CAJ As New frmcaja(Usuario)
        AddOwnedForm(CAJ)
        CAJ.ShowDialog()
        ' An empty NRO_CAJA from the dialog clears txtcaj and marks the button red, which blocks
        ' paying until a register is chosen.
        If CAJ.NRO_CAJA <> "" Then
            txtcaj.Text = CAJ.NRO_CAJA
            btncaj.BackColor = Color.FromArgb(99, 69, 155)
        Else
            txtcaj.Text = CAJ.NRO_CAJA
            btncaj.BackColor = Color.Firebrick
        End If

    End Sub

    Private Sub btnbusca_Click(sender As Object, e As EventArgs) Handles btnbusca.Click
        ' Picks a customer from a list limited to TIPO 'C'; _CLOS False means a row was chosen,
        ' and its invoices are then loaded.
        Dim Lista As New listacliente("Select  a.ID,NOMBRE,A.DIRECCION,A.CIUDAD FROM CLIENTES A WHERE a.TIPO = 'C' ORDER BY 2", "C")
        AddOwnedForm(Lista)
        Lista.ShowDialog()
        If Lista._CLOS = False Then
            txtcli.Text = Lista._CODIGO
            txtNom.Text = Lista._NOMBRE
            txtfc.Text = Today
            txtvenc.Text = Today
            BUSCA_FACTURAS()
        End If
    End Sub

    ''' <summary>
    ''' Switches to browsing mode: the input columns are hidden, the saved receipts and their
    ''' details are loaded, and btnG is set to update the comment of the current receipt.
    ''' </summary>
    Private Sub nvgList_Click(sender As Object, e As EventArgs) Handles nvgList.Click
        Try
            habilita_column(False)
            navigatorRec.BindingSource = RECIBOSCABBindingSource
            ' Details are filled before headers; the grid then shows the details of the current
            ' header through the relation binding source.
            Me.RECIBOS_DETTableAdapter.Fill(Me.DatasetReciboss.RECIBOS_DET)
            Me.RECIBOS_CABTableAdapter.Fill(Me.DatasetReciboss.RECIBOS_CAB)
            gridDet.DataSource = FKRECIBOSDIDRE30C33EC3BindingSource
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
    ''' Shows or hides the seven input columns, the grid's editing and the customer search together,
    ''' so each mode switch flips them in one call.
    ''' </summary>
    Private Sub habilita_column(ByVal val As Boolean)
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
    ''' Returns to new-receipt mode by detaching both bindings, restoring the input columns and
    ''' hiding the browse controls before clearing the form.
    ''' </summary>
    Private Sub nvgNew_Click(sender As Object, e As EventArgs) Handles nvgNew.Click
        navigatorRec.BindingSource = Nothing
        gridDet.DataSource = Nothing
        btnG.Text = "Pagar"
        nvgNew.Enabled = False
        nvgdel.Enabled = False
        nvgList.Enabled = True
        habilita_column(True)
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
        limpiar()
    End Sub

    Private Sub txttotal_TextChanged(sender As Object, e As EventArgs) Handles txttotal.TextChanged
        If txttotal.Text <> "" Then
            ' The displayed text, dots included, is converted back to a number and rewritten with
            ' group separators, so the box always shows a whole, formatted amount.
            Dim Total As Double = txttotal.Text
            txttotal.Text = FormatNumber(Total, 0)
        End If
    End Sub

    Private Sub nvgdel_Click(sender As Object, e As EventArgs) Handles nvgdel.Click
        ' PERMISO position 2 gates cancelling a receipt.
        If PERMISO.Item(2) = "N" Then
            frmprincial.muestraMSG("E", "No posee permiso suficiente")
        Else
            CANCEL_DOCUEMTS()
        End If
    End Sub

    ''' <summary>
    ''' Marks the current receipt as cancelled (ESTADO 'D') after a confirmation, storing the
    ''' comment and updating user as the update path does; a receipt already in state D is rejected
    ''' first.
    ''' </summary>
    Private Function CANCEL_DOCUEMTS()
        If cmbest.SelectedValue = "D" Then
            frmprincial.muestraMSG("E", "El documento ya fue cancelado...")
            Return False
        End If
        Try
            Dim IRes As Integer
            OpenConexion()
            IRes = MessageBox.Show("¿Estas seguro que desea cancelar el documento?", "Mensaje de sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If IRes = DialogResult.Yes Then
                _SQLCOMMAND = New SqlCommand("UPDATE RECIBOS_CAB SET ESTADO = 'D',COMENTARIO = @COMENTARIO,USR_ID_UPDATE = @USR,UPDATE_FECH = SYSDATETIME()  WHERE ID = @ID", _Conexion)
                _SQLCOMMAND.Parameters.AddWithValue("@COMENTARIO", txtcom.Text)
                _SQLCOMMAND.Parameters.AddWithValue("@USR", Usuario)
                _SQLCOMMAND.Parameters.AddWithValue("@ID", txtid.Text)
                _SQLCOMMAND.ExecuteNonQuery()
                ' Index 2 is the CANCELADO row, so the combo shows the new status without
                ' reloading.
                cmbest.SelectedIndex = 2
                frmprincial.muestraMSG("S", "El documento fue cancelado...")
            End If

        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
        Return True
    End Function

    Private Sub btnbus_Click(sender As Object, e As EventArgs) Handles btnbus.Click
        ' Lists every receipt, newest first; the code chosen there is used as the receipt ID to
        ' move to.
        Dim lister As New listacliente("select a.ID Recibo,a.CLIENTE Cliente,b.NOMBRE Nombre,a.FECHA_CREACION Fecha,a.TOTAL Total  
                                     from RECIBOS_CAB a join CLIENTES b on a.CLIENTE = b.ID ORDER BY a.FECHA_CREACION DESC,b.NOMBRE  ", "R")
        AddOwnedForm(lister)
        lister.ShowDialog()
        If lister._CLOS = False Then
            txtfiltro.Text = lister._CODIGO
            busqueda_RECIBOS()
        End If
    End Sub
    ''' <summary>
    ''' Find returns -1 when no row has that ID, in which case the navigator stays on its current
    ''' record.
    ''' </summary>
    Private Sub busqueda_RECIBOS()
        Dim position As Integer
        position = Me.navigatorRec.BindingSource.Find("ID", Me.txtfiltro.Text)
        If position >= 0 Then
            Me.navigatorRec.BindingSource.Position = position
        End If
    End Sub
End Class
