''' <summary>Business partners, series, supplier stamps and conditions, entered through the program's screens.</summary>
Partial Public Class Given
    ''' <summary>A new customer (TIPO C) saved through frmSocioNegocio; returns its code (CLIENTES.ID).</summary>
    Public Shared Function Customer(Optional name As String = "Cliente de prueba") As String
        Return Partner("C", name)
    End Function

    ''' <summary>A new supplier (TIPO P) saved through frmSocioNegocio; returns its code (CLIENTES.ID).</summary>
    Public Shared Function Supplier(Optional name As String = "Proveedor de prueba") As String
        Return Partner("P", name)
    End Function

    ''' <summary>A new invoice series (type FC, numbers 1..999999, valid this year) saved through frmAdmin → frmTimEmpresa; returns SERIES_TIMBRADO.ID.</summary>
    Public Shared Function Series() As Integer
        Dim serie = Ui.Unique("S")
        Dim f = CType(OpenAdmin(Function(a) a.btnTimE), frmTimEmpresa)
        f.griTimbrado.Rows.Add(Nothing, "FC", serie, Ui.Unique(""), "001", "001",
                               "01/01/" & Today.Year, "31/12/" & Today.Year, "1", "999999", Nothing)
        f.btnG.PerformClick()
        Return CInt(Check(Db.Scalar("SELECT MAX(ID) FROM SERIES_TIMBRADO WHERE SERIES = @p0", serie), "series"))
    End Function

    ''' <summary>The stamp of an existing supplier (TIMBRADO_PROVEEDOR, valid this year) saved through frmAdmin → frmTimbradoProv; returns the stamp number.</summary>
    Public Shared Function SupplierStamp(supplierCode As String) As Integer
        Dim stamp = CInt(Ui.Unique(""))
        Dim f = CType(OpenAdmin(Function(a) a.btntimp), frmTimbradoProv)
        f.txtpro.Text = supplierCode
        Ui.PressKey(f.txtpro, Keys.Enter)
        f.txttimbrado.Text = stamp.ToString()
        f.txtest.Text = "001"
        f.txtpe.Text = "001"
        f.btndateV.PerformClick()
        Ui.PickDate(f.calendar, New Date(Today.Year, 1, 1))
        f.IconButton1.PerformClick()
        Ui.PickDate(f.calendar, New Date(Today.Year, 12, 31))
        f.btnG.PerformClick()
        Check(Db.Scalar("SELECT TIMBRADO FROM TIMBRADO_PROVEEDOR WHERE PROVEEDOR = @p0 AND TIMBRADO = @p1", supplierCode, stamp), "supplier stamp")
        Return stamp
    End Function

    ''' <summary>A new payment condition with that term in days, saved through frmAdmin → frmCondiciones; returns CONDICIONES_PAGO.ID.</summary>
    Public Shared Function Condition(days As Integer) As Integer
        Dim name = Ui.Unique("CREDITO ")
        Dim f = CType(OpenAdmin(Function(a) a.btncond), frmCondiciones)
        f.txtdes.Text = name
        f.txtplazo.Text = days.ToString()
        f.btnAdd.PerformClick()
        Return CInt(Check(Db.Scalar("SELECT MAX(ID) FROM CONDICIONES_PAGO WHERE DESCRIP = @p0", name), "condition"))
    End Function

    Private Shared Function Partner(tipo As String, name As String) As String
        If frmprincial Is Nothing Then Ui.Login()
        Dim code = Ui.Unique(tipo)
        Dim f = CType(Ui.Open(frmprincial.btnSN), frmSocioNegocio)
        f.txtcod.Text = code
        f.txtnom.Text = name
        f.txtdir.Text = "Calle 1"
        f.txtciu.Text = "Asuncion"
        f.txttel.Text = "021000000"
        f.cmbTIP.SelectedValue = tipo
        f.btnG.PerformClick()
        Check(Db.Scalar("SELECT ID FROM CLIENTES WHERE ID = @p0 AND TIPO = @p1", code, tipo), "partner")
        Return code
    End Function

    ''' <summary>Opens frmAdmin from the menu and clicks one of its buttons; returns the screen it hosts.</summary>
    Public Shared Function OpenAdmin(button As Func(Of frmAdmin, Button)) As Form
        If frmprincial Is Nothing Then Ui.Login()
        Dim adm = CType(Ui.Open(frmprincial.btnAdm), frmAdmin)
        Ui.Pump(300) ' frmAdmin's timer brings its button panel into view
        button(adm).PerformClick()
        Ui.Pump()
        Return CType(adm.pnlP.Controls(0), Form)
    End Function

    Private Shared Function Check(value As Object, what As String) As Object
        If value Is Nothing OrElse IsDBNull(value) Then
            Throw New InvalidOperationException("Given: no " & what & " saved. " & frmprincial.lblmsg.Text & " | " & String.Join(" | ", Ui.Messages))
        End If
        Return value
    End Function

    ''' <summary>Answers the next modal frmSocioNegocio (another screen's new-partner button) by saving that partner, then closes it.</summary>
    Public Shared Sub NewPartnerInDialog(code As String, name As String, tipo As String)
        Ui.OnDialog("frmSocioNegocio", Sub(d)
                                           Dim s = CType(d, frmSocioNegocio)
                                           s.txtcod.Text = code
                                           s.txtnom.Text = name
                                           s.cmbTIP.SelectedValue = tipo
                                           s.btnG.PerformClick()
                                           s.closep.PerformClick()
                                       End Sub)
    End Sub

    ''' <summary>In a listacliente picker: types that text (its KeyUp searches), clicks the row whose first cell is firstCell when given, then "Seleccionar".</summary>
    Public Shared Sub PickFromList(l As listacliente, typed As String, Optional firstCell As String = Nothing)
        l.txtbus.Text = typed
        Ui.ReleaseKey(l.txtbus)
        If firstCell IsNot Nothing Then Ui.ClickRow(l.gridDet, firstCell)
        l.btnG.PerformClick()
    End Sub
End Class
