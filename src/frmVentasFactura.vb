''' <summary>
''' Lists sales invoices so a user can browse them, find one, change its comment, cancel it or open
''' a report for it. On load, the payment-condition and series combos are filled from the database,
''' and the state combo gets a fixed set of codes. Clicking the list button fills the header and
''' detail tables and shows the controls that work on the current invoice. The save and cancel
''' buttons first check a PERMISO entry. Each then runs a parameterized UPDATE on VENTA_CAB, keyed
''' by txtid, and opens and closes the shared _Conexion itself.
''' </summary>
Public Class frmVentasFactura

    Private _DATAADAPTER As SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Reused for each combo. A new DataTable is created before every fill, so each combo keeps its
    ''' own table as DataSource.
    ''' </summary>
    Private _DATATABLE As DataTable
    Private _sqlcommand As SqlClient.SqlCommand

    Private Sub frmVentasFactura_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            tema()

            OpenConexion()

            'comboboxes
            _DATAADAPTER = New SqlClient.SqlDataAdapter("SELECT id,descrip from condiciones_pago", _Conexion)
            _DATATABLE = New DataTable
            _DATAADAPTER.Fill(_DATATABLE)
            cmbcond.DataSource = _DATATABLE
            cmbcond.ValueMember = "id"
            cmbcond.DisplayMember = "descrip"

            'comboboxes
            _DATAADAPTER = New SqlClient.SqlDataAdapter("SELECT id,series from series_timbrado", _Conexion)
            _DATATABLE = New DataTable
            _DATAADAPTER.Fill(_DATATABLE)
            cmbS.DataSource = _DATATABLE
            cmbS.ValueMember = "id"
            cmbS.DisplayMember = "series"

            ' The row order is fixed because CANCEL_DOCUEMTS selects index 2 to show "D"
            ' (CANCELADO). A is index 0 and C is index 1.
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

        ' Runs after the Try block, so the connection is closed even when a fill has failed.
        _Conexion.Close()

    End Sub


    Private Sub tema()

        If My.Settings.tema = "PURPLE" Then

            gridDet.HeaderBgColor = PURPLE
            btnG.BackColor = PURPLE

        ElseIf My.Settings.tema = "OSCURO" Then

            gridDet.HeaderBgColor = OSCURO
            btnG.BackColor = OSCURO_BTN

        End If

    End Sub

    Private Sub nvgList_Click(sender As Object, e As EventArgs) Handles nvgList.Click
        Try
            navigatorArt.BindingSource = VENTACABBindingSource

            VENTA_DETTableAdapter.Fill(DatasetVentasClientes.VENTA_DET)
            VENTA_CABTableAdapter.Fill(DatasetVentasClientes.VENTA_CAB)
            gridDet.DataSource = FKVENTADETIDFA123EB7A3BindingSource

            ' The list button is disabled once the data is loaded. The delete, save, search,
            ' reprint and audit controls appear only after a current invoice exists.
            nvgdel.Enabled = True
            nvgList.Enabled = False
            btnG.Enabled = True
            picfiltro.Visible = True
            btnbus.Visible = True
            txtfiltro.Visible = True
            txtfiltro.Text = ""
            lblbus.Visible = True
            btnreim.Visible = True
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

    Private Sub nvgdel_Click(sender As Object, e As EventArgs) Handles nvgdel.Click

        ' Any PERMISO(2) value other than "N" is allowed to cancel.
        If PERMISO(2) = "N" Then
            frmprincial.muestraMSG("E", "No posee permiso suficiente")
            Exit Sub
        End If

        CANCEL_DOCUEMTS()

    End Sub


    ''' <summary>
    ''' Only state "A" gets past the checks: "D" is already cancelled and "C" has a payment. The
    ''' function returns True whenever the checks pass, even if the user answers No or the UPDATE
    ''' fails.
    ''' </summary>
    Private Function CANCEL_DOCUEMTS()

        If cmbest.SelectedValue = "D" Then

            frmprincial.muestraMSG("E", "El documento ya fue cancelado...")

            Return False

        End If

        If cmbest.SelectedValue = "C" Then

            frmprincial.muestraMSG("E", "El documento ya posee un pago...")

            Return False

        End If

        Try

            ' The connection is opened before the confirmation dialog, so it stays open while the
            ' dialog waits.
            OpenConexion()

            Dim msg = MessageBox.Show("¿Estas seguro que desea cancelar el documento?", "Mensaje de sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

            If msg = vbYes Then
                _sqlcommand = New SqlClient.SqlCommand("UPDATE VENTA_CAB SET ESTADO = 'D',COMENTARIO = @COMENTARIO,USR_ID_UPDATE = @USR_ID_UPDATE,UPDATE_FECH = SYSDATETIME()  WHERE ID = @ID", _Conexion)
                _sqlcommand.Parameters.AddWithValue("@COMENTARIO", txtcom.Text)
                ' Concatenating with "" turns a Nothing Usuario into an empty string, so the
                ' parameter always has a value.
                _sqlcommand.Parameters.AddWithValue("@USR_ID_UPDATE", Usuario & "")
                _sqlcommand.Parameters.AddWithValue("@ID", txtid.Text)
                _sqlcommand.ExecuteNonQuery()
                ' Shows the new CANCELADO state in the form without reloading the dataset.
                cmbest.SelectedIndex = 2
                frmprincial.muestraMSG("S", "El documento fue cancelado...")
            End If

        Catch ex As Exception
            mensajeError(ex)
        End Try

        _Conexion.Close()

        Return True


    End Function


    Private Sub btnG_Click(sender As Object, e As EventArgs) Handles btnG.Click

        If PERMISO(1) = "N" Then
            frmprincial.muestraMSG("E", "No posee permiso suficiente")
            Exit Sub
        End If

        UPDATE_DOCUMENTS()

    End Sub

    ''' <summary>
    ''' Only cancelled documents are refused. A closed ("C") document can still have its comment
    ''' changed.
    ''' </summary>
    Private Function UPDATE_DOCUMENTS()

        Try

            If cmbest.SelectedValue = "D" Then

                frmprincial.muestraMSG("E", "No puede actualizar un documento con estado cancelado")

                ' This returns before OpenConexion, so the Close at the end is not reached on this
                ' path.
                Return False

            End If

            OpenConexion()

            Dim qry As String = "UPDATE VENTA_CAB SET COMENTARIO = @COMENTARIO,USR_ID_UPDATE = @USR_ID_UPDATE,UPDATE_FECH = SYSDATETIME()  WHERE ID = @ID"

            _sqlcommand = New SqlClient.SqlCommand(qry, _Conexion)
            _sqlcommand.Parameters.AddWithValue("@COMENTARIO", txtcom.Text)
            _sqlcommand.Parameters.AddWithValue("@USR_ID_UPDATE", Usuario & "")
            _sqlcommand.Parameters.AddWithValue("@ID", txtid.Text)
            _sqlcommand.ExecuteNonQuery()
            frmprincial.muestraMSG("S", "Actualización correcta")

        Catch ex As Exception
            mensajeError(ex)
        End Try

        _Conexion.Close()

        Return True

    End Function

    ''' <summary>
    ''' Setting Text again raises this handler once more with the formatted text. For example,
    ''' 1234.6 becomes "1,235" under a culture that uses comma grouping, because FormatNumber rounds
    ''' to 0 decimals.
    ''' </summary>
    Private Sub txttotal_TextChanged(sender As Object, e As EventArgs) Handles txttotal.TextChanged
        If txttotal.Text <> "" Then
            Dim NUM As Double = CDbl(txttotal.Text)
            txttotal.Text = FormatNumber(NUM, 0)
        End If
    End Sub

    Private Sub btnbusAr_Click(sender As Object, e As EventArgs) Handles btnbus.Click

        Dim form As listacliente = New listacliente("SELECT ID Factura,CLIENTE Cliente,NOMBRE Nombre,FECHA_CREACION Fecha,FECHA_VENCIMIENTO Vencimiento,TOTAL_FACTURA Total
            FROM VENTA_CAB  ORDER BY FECHA_CREACION DESC,NOMBRE ", "F")
        Me.AddOwnedForm(form)
        form.ShowDialog()

        ' When the picker reports _CLOS as False, its _CODIGO is copied into the filter and that
        ' invoice is located.
        If form._CLOS = False Then
            txtfiltro.Text = form._CODIGO
            busqueda_Factura()
        End If

    End Sub

    Private Sub busqueda_Factura()

        ' Find returns -1 when no header has that ID, and the navigator then stays where it was.
        ' btnbus is only visible after nvgList has assigned the BindingSource.
        Dim index As Integer = navigatorArt.BindingSource.Find("ID", txtfiltro.Text)
        If Not index < 0 Then : navigatorArt.BindingSource.Position = index
        End If

    End Sub


    Private Sub btnreim_Click(sender As Object, e As EventArgs) Handles btnreim.Click

        Try
            ' The report form receives the current invoice ID through its constructor.
            Dim frm As New frmReporte(txtid.Text)
        Catch ex As Exception
            mensajeError(ex)
        End Try

    End Sub

    Private Sub nvgNew_Click(sender As Object, e As EventArgs) Handles nvgNew.Click

    End Sub
End Class
