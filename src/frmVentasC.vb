' A sales-invoice form: it collects articles in gridDet, totals them, and saves the invoice with
' its lines, plus a payment receipt for cash sales. On load it fills the payment-condition and
' series combos, copies the series' stamp data into text boxes, sets the invoice and due dates,
' and looks for the user's open cash box. Rows come from a typed code, the article search dialog
' or a loaded order, and every row change ends in sumaGrilla. Saving runs control_caja, then
' abrirMP, then INSERT. Each database method opens the shared _Conexion and closes it when done,
' reusing the form-level command and reader fields.
Imports System.Data.SqlClient
Public Class frmVentasC
    Dim FILA As Integer
    ''' <summary>
    ''' Holds the row index of the last finished cell edit in gridDet.
    ''' </summary>
    Dim ROWS As Integer
    Dim imagen
    ''' <summary>
    ''' Command, adapter, reader and table shared by every database method; each method builds a new
    ''' command and reassigns these fields.
    ''' </summary>
    Private _SQLCOMMAND As SqlCommand
    Private _DATAADAPTER As SqlDataAdapter
    Private _sqlreader As SqlDataReader
    ''' <summary>
    ''' Separate reader used only while loading an order into the grid.
    ''' </summary>
    Private _sqlreaderPed As SqlDataReader
    Private _DATATABLE As DataTable
    ''' <summary>
    ''' Stays False until Load ends, so cmbcond_SelectedIndexChanged ignores the selection changes
    ''' raised while the combo is being bound.
    ''' </summary>
    Dim _before As Boolean = False
    ''' <summary>
    ''' Quantity a row had before its edit began, captured in gridDet_CellBeginEdit and put back
    ''' when the new quantity exceeds stock.
    ''' </summary>
    Dim _cantidad_anterioir As Integer
    Private Sub frmVentasC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Colours are applied before any query, so they show even if loading fails.
            TEMA()
            OpenConexion()
            '********************************CARGA DE CONDICIONES DE PAGO***********************************'
            _DATAADAPTER = New SqlDataAdapter("SELECT id,descrip,plazo from condiciones_pago", _Conexion)
            ' A new DataTable is made for each combo so cmbcond keeps its own table when
            ' _DATATABLE is reassigned for the series.
            _DATATABLE = New DataTable
            _DATAADAPTER.Fill(_DATATABLE)
            cmbcond.DataSource = _DATATABLE
            cmbcond.ValueMember = ("id")
            cmbcond.DisplayMember = ("descrip")

            '********************************CARGA DE SERIES CONFIGURADAS***********************************'
            _DATAADAPTER = New SqlDataAdapter("SELECT id,series from series_timbrado", _Conexion)
            _DATATABLE = New DataTable
            _DATAADAPTER.Fill(_DATATABLE)
            cmbS.DataSource = _DATATABLE
            cmbS.ValueMember = ("id")
            cmbS.DisplayMember = ("series")
            '********************************CARGA DE CARACTERISTICAS POR SERIE***********************************'
            Dim sqlserie As String = "select establecimiento,p_emision,timbrado,convert(varchar,fec_inicio,105),convert(varchar,fec_vence,105) from series_timbrado where id = @id"
            _SQLCOMMAND = New SqlCommand(sqlserie, _Conexion)
            ' Right after binding, SelectedValue is the first series row, so that series' data is
            ' shown; with no series rows SelectedValue is Nothing and ToString throws into the
            ' Catch.
            _SQLCOMMAND.Parameters.AddWithValue("@id", cmbS.SelectedValue.ToString)
            _sqlreader = _SQLCOMMAND.ExecuteReader
            If _sqlreader.Read Then
                txtest.Text = _sqlreader(0).ToString
                txtpem.Text = _sqlreader(1).ToString
                txttim.Text = _sqlreader(2).ToString
                ' Style 105 turns the dates into dd-mm-yyyy text; INSERT later parses these boxes
                ' back with CDate.
                txtfi.Text = _sqlreader(3).ToString
                txtfv.Text = _sqlreader(4).ToString
            End If
            ' Closed before the next ExecuteReader, since the connection allows only one open
            ' reader at a time.
            _sqlreader.Close()
            '************************************************************************************************************************'
            txtfc.Text = Today() 'CARGA FECHA DE LA FACTURA
            ' Due date is today plus plazo minus one day: a plazo of 30 gives today plus 29 days,
            ' and a plazo of 1 gives today.
            txtvenc.Text = Today.AddDays(DirectCast(cmbcond.SelectedItem, DataRowView)("plazo") - 1) 'CARGA LA FECHA DE VENCIMIENTO SEGUN CONDICION DE PAGO
            ' Only a box of this user with state 'A' opened today counts, comparing the opening
            ' date as dd-mm-yyyy text.
            Dim MAXIDCAJ As String = "SELECT ID_CAJA FROM APERTURA_CAJA WHERE USR_ID = @usr AND ESTADO = 'A' and APERTURA = CONVERT(VARCHAR,SYSDATETIME(),105)"
            _SQLCOMMAND = New SqlCommand(MAXIDCAJ, _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@usr", USUARIO)
            _sqlreader = _SQLCOMMAND.ExecuteReader
            If _sqlreader.Read Then
                txtcaj.Text = _sqlreader(0).ToString
                ' This purple marks an open box; btncaj_Click sets the same colour, or Firebrick
                ' when there is none.
                btncaj.BackColor = Color.FromArgb(99, 69, 155)
            End If
            _before = True 'Si ya terminó de carga seteala en true
            txtcod.Focus()
        Catch ex As Exception
            mensajeError(ex)
            _Conexion.Close()
        End Try
        ' Also runs after an exception, so the cash-box reader never stays open.
        If _sqlreader IsNot Nothing Then _sqlreader.Close()
        _Conexion.Close()
    End Sub
    Private Function btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            add_producto()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Looks up the typed code and adds one grid row if the article exists, is not already in the
    ''' grid and has stock. It always returns False, and no caller uses the result.
    ''' </summary>
    Private Function add_producto()
        Try
            Dim añadir As Boolean
            If txtcod.Text = "" Then
                frmprincial.muestraMSG("E", "Ingrese el codigo de producto.!!")
                Return False
            End If
            ' Matches the article code, the barcode, or the first 12 characters of the input
            ' against the barcode, so a 13-character scan matches a stored 12-character barcode.
            ' Stock comes from the default warehouse and is 0 when no detail row exists.
            Dim QUERY As String = "SELECT a.CODIGO,a.DESCRIP,a.PRECIO_VENTA,a.IND_IVA,isnull(b.STOCK,0),a.PRECIO_COSTO FROM ARTICULO a left join ARTICULO_DETALLE b ON A.CODIGO = b.CODIGO AND A.ALMACEN_DEFAULT = B.ALMACEN_ID 
                                   WHERE (a.CODIGO = @cod or a.COD_BARRA = @cod or a.COD_BARRA = SUBSTRING(@cod,1,12)) and a.TIPO = 'A' "
            OpenConexion()
            _SQLCOMMAND = New SqlCommand(QUERY, _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@cod", txtcod.Text)
            _sqlreader = _SQLCOMMAND.ExecuteReader
            If _sqlreader.Read Then
                ' control_duplicado returns True only when the code is not yet in column 0 of any
                ' row.
                añadir = control_duplicado(_sqlreader(0).ToString)
                If añadir = True Then
                    ' Zero or negative stock rejects the article.
                    If _sqlreader(4) > 0 Then
                        Dim CODIGO As String = _sqlreader(0).ToString
                        Dim DESCRIP As String = _sqlreader(1).ToString
                        Dim PRECIO As Decimal = _sqlreader(2)
                        Dim IND_IVA As String = _sqlreader(3)
                        Dim STOCk As Decimal = _sqlreader(4)
                        Dim PRECIO_COSTO As Decimal = _sqlreader(5)
                        ' With at least one unit the row gets quantity 1, line total = price and
                        ' cost = unit cost. Stock between 0 and 1 is taken whole: stock 0.5 at
                        ' price 10000 gives quantity 0.5 and total 5000.
                        If _sqlreader(4) >= 1 Then
                            gridDet.Rows.Add(CODIGO, DESCRIP, PRECIO, 1, 0, IND_IVA, STOCk, PRECIO, PRECIO_COSTO)
                        Else
                            gridDet.Rows.Add(CODIGO, DESCRIP, PRECIO, STOCk, 0, IND_IVA, STOCk, PRECIO * STOCk, PRECIO_COSTO * STOCk)
                        End If
                        txtcod.Text = ""
                        txtcod.Focus()
                        sumaGrilla()
                    Else
                        frmprincial.muestraMSG("E", "El articulo no posee stock disponible...")
                    End If
                Else
                    frmprincial.muestraMSG("E", "El articulo " & txtcod.Text & " ya existe en la grilla...")
                End If
            Else
                frmprincial.muestraMSG("E", "No existe el codigo ingresado " & txtcod.Text & "")
            End If
            ' The code box is cleared on every outcome, found or not.
            txtcod.Text = ""
            txtcod.Focus()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        If _sqlreader IsNot Nothing Then _sqlreader.Close()
        _Conexion.Close()
        Return False
    End Function
    Private Sub gridDet_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellContentClick
        Try 'BORRAR FILA
            ' Column 9 deletes the row and column 10 opens the article image; RowIndex -1 is the
            ' header row.
            If e.ColumnIndex = 9 And e.RowIndex <> -1 Then
                gridDet.Rows.RemoveAt(e.RowIndex)
                'ELSE VISUALIZAR IMG
            ElseIf e.ColumnIndex = 10 And e.RowIndex <> -1 Then
                ' Passes code, description and the price rounded to an Integer.
                Dim _FrmMod As New frmImagenArt(gridDet.Rows(e.RowIndex).Cells(0).Value.ToString, gridDet.Rows(e.RowIndex).Cells(1).Value.ToString, CInt(gridDet.Rows(e.RowIndex).Cells(2).Value))
                _FrmMod.ShowDialog()
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        ' Runs after every click so a deleted row leaves the total at once.
        sumaGrilla()
    End Sub
    ''' <summary>
    ''' lblTotal is the sum of column 7, the line totals, over all rows.
    ''' </summary>
    Private Sub sumaGrilla()
        Dim suma As Double
        Try
            For h As Integer = 0 To gridDet.Rows.Count - 1
                suma += Convert.ToDouble(gridDet.Rows(h).Cells(7).Value)
            Next
            ' FormatNumber rounds to whole units and adds group separators; INSERT strips "." from
            ' this text to get the number back, so with dot grouping 1234567 shows as 1.234.567
            ' and is saved as 1234567.
            lblTotal.Text = FormatNumber(suma, 0)
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub
    Private Sub btntick_Click(sender As Object, e As EventArgs) Handles btnfac.Click, btntick.Click
        control_caja()
    End Sub
    ''' <summary>
    ''' Payment condition id 1 is the cash path: a cash sale needs an open cash box in txtcaj. Any
    ''' sale needs at least one row.
    ''' </summary>
    Private Sub control_caja()
        If txtcaj.Text = "" And cmbcond.SelectedValue = 1 Then
            frmprincial.muestraMSG("E", "Para registrar una venta contado necesita tener una caja abierta...")
        ElseIf gridDet.RowCount > 0 Then
            abrirMP()
        Else
            frmprincial.muestraMSG("E", "No se puede registrar un documento sin Articulos...")
        End If
    End Sub
    Private Sub abrirMP()
        ' Condition 1 saves as "CON" with the payment dialog; any other id saves as "CRE" with no
        ' receipt.
        If cmbcond.SelectedValue = 1 Then
            INSERT("CON")
        Else
            INSERT("CRE")
        End If
    End Sub
    Private Sub txtCod_KeyDown(sender As Object, e As KeyEventArgs) Handles txtcod.KeyDown
        ' F7 saves, Enter adds the typed code and F1 opens the article search.
        If e.KeyCode = Keys.F7 Then
            control_caja()
        ElseIf e.KeyCode = Keys.Enter Then
            add_producto()
        ElseIf e.KeyCode = Keys.F1 Then
            buscar_articulo()
        End If
    End Sub
    Private Sub btnAdd_KeyDown(sender As Object, e As KeyEventArgs) Handles btnAdd.KeyDown, btntick.KeyDown, btnfac.KeyDown
        If e.KeyCode = Keys.F7 Then
            control_caja()
        End If
    End Sub
    ''' <summary>
    ''' Reads the plazo of the newly chosen condition and recomputes the due date with the same
    ''' formula as Load.
    ''' </summary>
    Private Sub cmbcond_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbcond.SelectedIndexChanged
        Try
            If _before Then
                OpenConexion()
                Dim PLAZO As String = "Select PLAZO FROM CONDICIONES_PAGO WHERE ID = @id"
                _SQLCOMMAND = New SqlCommand(PLAZO, _Conexion)
                _SQLCOMMAND.Parameters.AddWithValue("@id", cmbcond.SelectedValue.ToString)
                _sqlreader = _SQLCOMMAND.ExecuteReader
                If _sqlreader.Read Then
                    txtvenc.Text = Today.AddDays(_sqlreader(0) - 1)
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
    ''' Writes the invoice header, then one detail row per grid row, and for "CON" also the receipt
    ''' header, receipt detail and payment methods. All of it runs in one transaction, committed
    ''' only at the end. It always returns False.
    ''' </summary>
    Private Function INSERT(tipo As String)
        ' Declared outside the Try so the Catch can roll it back.
        Dim tran As SqlTransaction = Nothing
        Try
            Dim imp As String = ""
            Dim id_cob As String = ""
            Dim mp1 As String = ""
            Dim G_CTA1 As String = ""
            Dim mp2 As String = ""
            Dim G_CTA2 As String = ""
            Dim mp3 As String = ""
            Dim G_CTA3 As String = ""
            Dim FOTO As String = ""
            Dim mp4 As String = ""
            ' Defaults for a credit sale: state "A" and no printing; the cash branch overwrites
            ' these from the payment dialog.
            Dim estado_fac As String = "A"
            Dim PEDIDO As String = ""
            Dim IMPRIMIR As String = "N"
            OpenConexion()
            Select Case tipo
                Case "CON" 'ABRE EL FORMULARIO DE MEDIOS DE PAGO
                    Dim FRM As New frmMP(lblTotal.Text)
                    Me.AddOwnedForm(FRM)
                    FRM.ShowDialog()
                    ' closep False means the dialog was closed without confirming, and nothing is
                    ' written.
                    If FRM.closep = False Then
                        Return False
                    Else
                        ' ListaMP positions 0 to 11 are fixed. retorNULL turns each empty entry
                        ' into the text "NULL", which valorSQL later turns into DBNull.
                        imp = retorNULL(FRM.ListaMP(0))
                        id_cob = retorNULL(FRM.ListaMP(1))
                        mp1 = retorNULL(FRM.ListaMP(2))
                        G_CTA1 = retorNULL(FRM.ListaMP(3))
                        mp2 = retorNULL(FRM.ListaMP(4))
                        G_CTA2 = retorNULL(FRM.ListaMP(5))
                        mp3 = retorNULL(FRM.ListaMP(6))
                        G_CTA3 = retorNULL(FRM.ListaMP(7))
                        FOTO = retorNULL(FRM.ListaMP(8))
                        mp4 = retorNULL(FRM.ListaMP(9))
                        PEDIDO = retorNULL(FRM.ListaMP(10))
                        estado_fac = "C" 'PAGADA
                        IMPRIMIR = retorNULL(FRM.ListaMP(11))
                    End If
            End Select
            ' CDate parses the text written by Load or cmbcond_SelectedIndexChanged, so it follows
            ' the current culture's date format.
            Dim plazo As Date = CDate(txtvenc.Text) 'CARGA LA FECHA DE VENCIMIENTO SEGUN CONDICION DE PAGO

            Dim condicion As String = CStr(cmbcond.SelectedValue)
            Dim serie As String = CStr(cmbS.SelectedValue)
            Dim fecha_inicio As Date = CDate(txtfi.Text)
            Dim fecha_vence As Date = CDate(txtfv.Text)
            ' Removes the group dots that sumaGrilla added to the total text.
            Dim TOTAL_FACTURA As String = lblTotal.Text.Replace(".", "")
            Dim FACT_PEDIDO As String = txtPed.Text
            ' An empty order number becomes the NULL marker, so valorSQL sends DBNull for @pedido.
            If FACT_PEDIDO = "" Then FACT_PEDIDO = "NULL"
            '*****************************************INSERTA LA CABECERA DE LA FACTURA****************************************************'
            Dim QUERY As String = _
                "INSERT INTO venta_cab values (@pedido,@cli,@nom, '',SYSDATETIME(),@plazo,@cond,@usr,null,null,null," _
                & "@serie,5,@tim, @pem,@est,@fini,@fven,@total,@estado,0,'N','GS',null); SELECT SCOPE_IDENTITY()"
            ' The transaction starts only after the payment dialog, and every command below is
            ' bound to it; a failure anywhere rolls back header, lines and receipt together.
            tran = _Conexion.BeginTransaction()
            ' The batch ends with SELECT SCOPE_IDENTITY(), so ExecuteScalar returns the new header
            ' id, which links the lines and the receipt.
            _SQLCOMMAND = New SqlCommand(QUERY, _Conexion, tran)
            _SQLCOMMAND.Parameters.AddWithValue("@pedido", valorSQL(FACT_PEDIDO))
            _SQLCOMMAND.Parameters.AddWithValue("@cli", txtcli.Text)
            _SQLCOMMAND.Parameters.AddWithValue("@nom", txtNom.Text)
            _SQLCOMMAND.Parameters.AddWithValue("@plazo", plazo)
            _SQLCOMMAND.Parameters.AddWithValue("@cond", condicion)
            _SQLCOMMAND.Parameters.AddWithValue("@usr", USUARIO)
            _SQLCOMMAND.Parameters.AddWithValue("@serie", serie)
            _SQLCOMMAND.Parameters.AddWithValue("@tim", txttim.Text)
            _SQLCOMMAND.Parameters.AddWithValue("@pem", txtpem.Text)
            _SQLCOMMAND.Parameters.AddWithValue("@est", txtest.Text)
            _SQLCOMMAND.Parameters.AddWithValue("@fini", fecha_inicio)
            _SQLCOMMAND.Parameters.AddWithValue("@fven", fecha_vence)
            _SQLCOMMAND.Parameters.AddWithValue("@total", TOTAL_FACTURA)
            _SQLCOMMAND.Parameters.AddWithValue("@estado", estado_fac)
            '*****************************************RECUPERA EL ULTIMO ID PARA PODER AGREGAR EL DETALLE****************************************************'
            Dim IDFACMAX As String = _SQLCOMMAND.ExecuteScalar().ToString
            '*****************************************INSERTA EL DETALLE DE LA FACTURA****************************************************' 
            ' @item is the zero-based grid row, so items are numbered 0, 1, 2 and so on.
            For h As Integer = 0 To gridDet.Rows.Count - 1
                ' Grid columns read: 0 code, 3 quantity, 2 price, 4 discount percent, 5 VAT
                ' indicator, 7 line total, 8 cost.
                Dim CODIGOPRODUCTO As String = CType(gridDet.Rows(h).Cells(0).Value, String)
                Dim cantidad As String = CType(gridDet.Rows(h).Cells(3).Value, String)
                Dim p As Double = CType(gridDet.Rows(h).Cells(2).Value, Double)
                Dim descuento As String = CType(gridDet.Rows(h).Cells(4).Value, String)
                Dim iva5 As String = CType(gridDet.Rows(h).Cells(5).Value, String)
                Dim total As Double = CType(gridDet.Rows(h).Cells(7).Value, Double)
                Dim costo As Double = CType(gridDet.Rows(h).Cells(8).Value, Double)
                Dim QUERY_det As String = "insert into venta_det values(@fac,@item,@cod,@cant,@precio,@desc" _
                    & ",@iva,@total,@costo)"
                _SQLCOMMAND = New SqlCommand(QUERY_det, _Conexion, tran)
                _SQLCOMMAND.Parameters.AddWithValue("@fac", IDFACMAX)
                _SQLCOMMAND.Parameters.AddWithValue("@item", h)
                _SQLCOMMAND.Parameters.AddWithValue("@cod", CODIGOPRODUCTO)
                ' Quantity and discount are sent as text with commas turned into dots, so "2,5"
                ' reaches SQL as "2.5".
                _SQLCOMMAND.Parameters.AddWithValue("@cant", cantidad.Replace(",", "."))
                _SQLCOMMAND.Parameters.AddWithValue("@precio", p)
                _SQLCOMMAND.Parameters.AddWithValue("@desc", descuento.Replace(",", "."))
                _SQLCOMMAND.Parameters.AddWithValue("@iva", iva5)
                _SQLCOMMAND.Parameters.AddWithValue("@total", total)
                _SQLCOMMAND.Parameters.AddWithValue("@costo", costo)
                _SQLCOMMAND.ExecuteNonQuery()
            Next
            '*****************************************INSERTA LA CABECERA  Y DETALLE DEL RECIBO DE PAGO****************************************************'
            If tipo = "CON" Then
                ' The receipt exists only for cash sales, and its amount is the whole invoice
                ' total; its id also comes back through SCOPE_IDENTITY.
                Dim strCAB_REC As String = "insert into Recibos_cab 
                                      values(@cli,@nom,SYSDATETIME(),SYSDATETIME(),@caja,@usr,null,null,NULL,NULL,NULL,@total,'N','GS','C',null); SELECT SCOPE_IDENTITY()"
                _SQLCOMMAND = New SqlCommand(strCAB_REC, _Conexion, tran)
                _SQLCOMMAND.Parameters.AddWithValue("@cli", txtcli.Text)
                _SQLCOMMAND.Parameters.AddWithValue("@nom", txtNom.Text)
                _SQLCOMMAND.Parameters.AddWithValue("@caja", txtcaj.Text)
                _SQLCOMMAND.Parameters.AddWithValue("@usr", USUARIO)
                _SQLCOMMAND.Parameters.AddWithValue("@total", TOTAL_FACTURA)

                ' The receipt's insert likewise returns its id.
                Dim IDREC As String = _SQLCOMMAND.ExecuteScalar().ToString

                ' Links the receipt to the invoice, with the full total in both amount columns.
                Dim strDET_REC As String = "INSERT INTO Recibos_det VALUES(0,@rec,@fac,@total,@total)"
                _SQLCOMMAND = New SqlCommand(strDET_REC, _Conexion, tran)
                _SQLCOMMAND.Parameters.AddWithValue("@rec", IDREC)
                _SQLCOMMAND.Parameters.AddWithValue("@fac", IDFACMAX)
                _SQLCOMMAND.Parameters.AddWithValue("@total", TOTAL_FACTURA)
                _SQLCOMMAND.ExecuteNonQuery()

                ' Amounts have their group dots stripped and NULL markers become DBNull, except
                ' @mp3 and @cta3, where the marker becomes an empty string.
                Dim str_MP As String = "INSERT INTO Recibos_MP 
                      VALUES (@rec,'GS',@imp,@mp1,@cta1,@mp2,@cta2,@mp3,@cta3,NULL,@mp4,@cob,@ped)"
                _SQLCOMMAND = New SqlCommand(str_MP, _Conexion, tran)
                _SQLCOMMAND.Parameters.AddWithValue("@rec", IDREC)
                _SQLCOMMAND.Parameters.AddWithValue("@imp", valorSQL(imp.Replace(".", "")))
                _SQLCOMMAND.Parameters.AddWithValue("@mp1", valorSQL(mp1))
                _SQLCOMMAND.Parameters.AddWithValue("@cta1", valorSQL(G_CTA1))
                _SQLCOMMAND.Parameters.AddWithValue("@mp2", valorSQL(mp2.Replace(".", "")))
                _SQLCOMMAND.Parameters.AddWithValue("@cta2", valorSQL(G_CTA2))
                _SQLCOMMAND.Parameters.AddWithValue("@mp3", mp3.Replace("NULL", ""))
                _SQLCOMMAND.Parameters.AddWithValue("@cta3", G_CTA3.Replace("NULL", ""))
                _SQLCOMMAND.Parameters.AddWithValue("@mp4", valorSQL(mp4.Replace(".", "")))
                _SQLCOMMAND.Parameters.AddWithValue("@cob", valorSQL(id_cob))
                _SQLCOMMAND.Parameters.AddWithValue("@ped", valorSQL(PEDIDO.Replace(".", "")))
                _SQLCOMMAND.ExecuteNonQuery()
            End If
            ' Commit comes only after every insert has succeeded; printing and clearing run after
            ' it.
            tran.Commit()
            frmprincial.muestraMSG("S", "Registro Nº " & IDFACMAX & " insertado correctamente...")
            ' Cash sales print only when the payment dialog asked for it; credit sales ask the
            ' user.
            If tipo = "CON" And IMPRIMIR = "S" Then
                IMPRESION_TICKET(IDFACMAX)
            ElseIf tipo = "CRE" Then
                Dim hh As Integer = MessageBox.Show("¿Desea imprimir el documento?", ("Mensaje de sistema"),
                                               MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If hh = vbYes Then
                    IMPRESION_TICKET(IDFACMAX)
                End If
            End If
            ' The order number is cleared so the next sale is not linked to the same order.
            txtPed.Text = ""
            limpia() 'LIMPIA    
        Catch ex As Exception
            ' After Commit the transaction's Connection is Nothing, so a failure while printing or
            ' clearing does not try a rollback.
            If tran IsNot Nothing AndAlso tran.Connection IsNot Nothing Then tran.Rollback()
            mensajeError(ex)
        End Try
        _Conexion.Close()
        Return False
    End Function
    ''' <summary>
    ''' The text "NULL" becomes DBNull.Value; any other value, empty string included, is sent as
    ''' text.
    ''' </summary>
    Private Function valorSQL(ByVal VALOR As String) As Object
        If VALOR = "NULL" Then
            Return DBNull.Value
        Else
            Return VALOR
        End If
    End Function
    ''' <summary>
    ''' Resets the grid, the default client "X" / "SIN NOMBRE" and the total. It leaves the combos,
    ''' the cash box and txtPed alone.
    ''' </summary>
    Private Sub limpia() 'LIMPIA
        gridDet.Rows.Clear()
        txtcod.Text = ""
        txtcod.Focus()
        txtcli.Text = "X"
        txtNom.Text = "SIN NOMBRE"
        lblTotal.Text = "0"
    End Sub
    ''' <summary>
    ''' Any exception here is reported; the sale stays saved.
    ''' </summary>
    Private Sub IMPRESION_TICKET(ByVal FAC_ID As String)
        Try
            Dim REPORT As New frmReporte(FAC_ID)
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Empty input becomes the marker "NULL", which valorSQL expects.
    ''' </summary>
    Private Function retorNULL(ByVal VALOR As String)
        If VALOR = String.Empty Then
            Return "NULL"
        Else
            Return VALOR
        End If
    End Function
    ''' <summary>
    ''' Returns False when any row's column 0 equals the code, True otherwise, and also True after
    ''' an error is reported.
    ''' </summary>
    Private Function control_duplicado(ByVal item As String)
        Try
            For h As Integer = 0 To gridDet.Rows.Count - 1
                If item = gridDet.Rows(h).Cells(0).Value Then
                    Return False
                End If
            Next
        Catch ex As Exception
            mensajeError(ex)
        End Try
        Return True
    End Function
    Private Sub MEDIO_PAGO()
        Try
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub
    Private Sub gridDet_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles gridDet.CellEndEdit
        ' SUBTOTAL is price × quantity and subdescu takes the discount percent of it: price 10000,
        ' quantity 3 and discount 10 give 30000 − 3000 = 27000 in column 7.
        Dim SUBTOTAL As Decimal = _
          CDec(gridDet.Rows(e.RowIndex).Cells(2).Value * gridDet.Rows(e.RowIndex).Cells(3).Value)
        Dim subdescu As Decimal = _
          CDec(gridDet.Rows(e.RowIndex).Cells(2).Value * gridDet.Rows(e.RowIndex).Cells(3).Value * gridDet.Rows(e.RowIndex).Cells(4).Value / 100)
        ' A quantity edit is checked against stock in column 6; one above stock shows a message
        ' and restores _cantidad_anterioir without touching the line total.
        If e.ColumnIndex = 3 And gridDet.Rows(e.RowIndex).Cells(3).Value <= gridDet.Rows(e.RowIndex).Cells(6).Value Then
            gridDet.Rows(e.RowIndex).Cells(7).Value = SUBTOTAL - subdescu
        ElseIf e.ColumnIndex = 3 And gridDet.Rows(e.RowIndex).Cells(3).Value > gridDet.Rows(e.RowIndex).Cells(6).Value Then
            frmprincial.muestraMSG("E", "No puede ingresar una cantidad superior al stock")
            gridDet.Rows(e.RowIndex).Cells(3).Value = _cantidad_anterioir
        ElseIf e.ColumnIndex = 4 Then
            gridDet.Rows(e.RowIndex).Cells(7).Value = SUBTOTAL - subdescu
        End If
        ROWS = e.RowIndex
        sumaGrilla()
    End Sub
    Private Sub btncaj_Click(sender As Object, e As EventArgs) Handles btncaj.Click
        Dim rep As New frmcaja(USUARIO)
        Me.AddOwnedForm(rep)
        rep.ShowDialog()
        ' The chosen box is kept only if it has a number and its date equals today as dd-MM-yyyy;
        ' otherwise txtcaj is cleared, which blocks cash sales in control_caja.
        If rep.NRO_CAJA <> "" And rep.fechaCaj = Date.Now.ToString("dd-MM-yyyy") Then
            txtcaj.Text = rep.NRO_CAJA
            btncaj.BackColor = Color.FromArgb(99, 69, 155)
        Else
            txtcaj.Text = ""
            btncaj.BackColor = Color.Firebrick
        End If

    End Sub
    Private Sub gridDet_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles gridDet.CellBeginEdit
        ' Only quantity edits save the old value, for gridDet_CellEndEdit to restore.
        If e.ColumnIndex = 3 Then
            _cantidad_anterioir = gridDet.Rows(e.RowIndex).Cells(3).Value
        End If
    End Sub
    Private Sub txtcli_KeyDown(sender As Object, e As KeyEventArgs) Handles txtcli.KeyDown
        If e.KeyData = Keys.Enter Then
            BUSCA_CLIENTE()
        End If
    End Sub
    ''' <summary>
    ''' Looks up the client id typed in txtcli among TIPO 'C' records only; when none matches, the
    ''' name is cleared and focus returns to the id box.
    ''' </summary>
    Private Sub BUSCA_CLIENTE()
        Try
            OpenConexion()
            Dim NOM_CLIENTE As String = "SELECT A.NOMBRE FROM CLIENTES A WHERE A.ID = @id and a.TIPO = 'C' "
            _SQLCOMMAND = New SqlCommand(NOM_CLIENTE, _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@id", txtcli.Text)
            _sqlreader = _SQLCOMMAND.ExecuteReader
            If _sqlreader.Read Then
                txtNom.Text = _sqlreader(0)
            Else
                frmprincial.muestraMSG("E", "No existe el codigo ingresado")
                txtNom.Text = ""
                txtcli.Focus()
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _Conexion.Close()
    End Sub
    Private Sub btnbusca_Click(sender As Object, e As EventArgs) Handles btnbusca.Click
        ' Lists only active clients of TIPO 'C'; _CLOS False means a row was chosen.
        Dim REPORT As New listacliente("Select  a.ID,NOMBRE,A.DIRECCION,A.CIUDAD FROM CLIENTES A WHERE a.TIPO = 'C' and a.ACTIVO = 'S' ORDER BY 2", "C")
        Me.AddOwnedForm(REPORT)
        REPORT.ShowDialog()
        If REPORT._CLOS = False Then
            txtcli.Text = REPORT._CODIGO
            txtNom.Text = REPORT._NOMBRE
        End If

    End Sub
    Private Sub btnbusAr_Click(sender As Object, e As EventArgs) Handles btnbusAr.Click
        buscar_articulo()
    End Sub
    ''' <summary>
    ''' The chosen code goes through add_producto, so the duplicate and stock checks apply as for a
    ''' typed code.
    ''' </summary>
    Private Sub buscar_articulo()
        Dim REPORT As New listaArticulo("A")
        Me.AddOwnedForm(REPORT)
        REPORT.ShowDialog()
        If REPORT._CLOS = False Then
            txtcod.Text = REPORT._ARticulo
            add_producto()
        End If
    End Sub
    Private Sub btnreim_Click(sender As Object, e As EventArgs) Handles btnreim.Click
        Dim Rp As New frmreimpresion()
        Rp.ShowDialog()
    End Sub
    Private Sub btnped_Click(sender As Object, e As EventArgs) Handles btnped.Click
        Dim FrP As New frmlistaPedido()
        FrP.ShowDialog()
        ' _CLOS False means an order was chosen; its number stays in txtPed and is saved with the
        ' invoice.
        If FrP._CLOS = False Then
            txtPed.Text = FrP.pedido
            add_producto_base_pedido() 'CARGA EL PEDIDO SELECCIONADO
        End If
    End Sub
    ''' <summary>
    ''' Clears the form, then adds one row per order line. Client, name and condition are set again
    ''' from every row.
    ''' </summary>
    Private Sub add_producto_base_pedido()
        Try
            limpia()
            Dim cadena1 As String = _
                "select a1.CLIENTE,a1.NOMBRE,a1.CONDICION_PAGO,A.COD_ARTICULO,B.DESCRIP,A.CANTIDAD,A.PRECIO,A.DESCUENTO,A.IVA,C.STOCK,A.SUBTOTAL,A.COSTO 
                   from PEDIDO_cab a1 join PEDIDO_DET A on a1.ID = a.ID_FAC
                   JOIN ARTICULO B ON A.COD_ARTICULO = B.CODIGO 
                  left join ARTICULO_DETALLE C ON B.CODIGO = C.CODIGO AND B.ALMACEN_DEFAULT = C.ALMACEN_ID 
                  WHERE A.ID_FAC = @ped"
            OpenConexion()
            _SQLCOMMAND = New SqlCommand(cadena1, _Conexion)
            _SQLCOMMAND.Parameters.AddWithValue("@ped", txtPed.Text)
            _sqlreaderPed = _SQLCOMMAND.ExecuteReader
            While _sqlreaderPed.Read
                txtcli.Text = _sqlreaderPed(0).ToString
                txtNom.Text = _sqlreaderPed(1).ToString
                ' Setting SelectedValue raises cmbcond_SelectedIndexChanged, which recomputes the
                ' due date from the order's condition because _before is already True.
                cmbcond.SelectedValue = _sqlreaderPed(2)
                Dim codigoart As String = _sqlreaderPed(3)
                Dim descrip As String = _sqlreaderPed(4)
                Dim CANTIDADart As Decimal = _sqlreaderPed(5)
                Dim precio As String = _sqlreaderPed(6)
                Dim Descu As String = _sqlreaderPed(7)
                Dim iva5 As String = _sqlreaderPed(8)
                Dim Stock As Decimal = If(IsDBNull(_sqlreaderPed(9)), 0, _sqlreaderPed(9))
                Dim Subt As Decimal = _sqlreaderPed(10)
                Dim COSTOMP As Decimal = _sqlreaderPed(11)
                ' Lines short of stock, a missing stock row counting as 0, are skipped with a
                ' message. The rest load with the order's stored price, discount and subtotal,
                ' which are not recomputed.
                If Stock >= CANTIDADart Then
                    gridDet.Rows.Add(codigoart, descrip, precio, CANTIDADart, Descu, iva5, Stock, Subt, COSTOMP)
                    sumaGrilla()
                Else
                    frmprincial.muestraMSG("E", "El articulo " & codigoart & " no posee stock suficiente...")
                End If
            End While
            txtcod.Text = ""
            txtcod.Focus()
        Catch ex As Exception
            mensajeError(ex)
        End Try
        _sqlreaderPed.Close()
        _Conexion.Close()
    End Sub
    Private Sub btnC_Click(sender As Object, e As EventArgs) Handles btnC.Click
        Dim Clientes As New frmSocioNegocio
        Clientes.activa_close()
        Clientes.ShowDialog()
    End Sub
    ''' <summary>
    ''' Only the values "PURPLE" and "OSCURO" recolour the buttons; any other setting keeps the
    ''' designer colours.
    ''' </summary>
    Private Sub TEMA()
        If My.Settings.tema = "PURPLE" Then
            btnAdd.BackColor = PURPLE
            btnC.BackColor = PURPLE
            btntick.BackColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            btnAdd.BackColor = OSCURO_BTN
            btnC.BackColor = OSCURO
            btntick.BackColor = OSCURO_BTN
            btnfac.BackColor = Color.Olive
        End If
    End Sub
End Class
