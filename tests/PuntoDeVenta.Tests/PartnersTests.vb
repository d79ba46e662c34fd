''' <summary>B1: customers and suppliers in frmSocioNegocio.</summary>
Public Class PartnersTests
    <Fact>
    Public Sub PartnerIsCreatedBrowsedFoundAndUpdated()
        Ui.Login()
        Dim f = CType(Ui.Open(frmprincial.btnSN), frmSocioNegocio)
        Dim code = Ui.Unique("C")
        f.txtcod.Text = code
        f.txtnom.Text = "Ana Gomez"
        f.txtciu.Text = "Luque"
        ' The credit limit is redisplayed with dot separators as it is typed, but is stored as
        ' plain digits.
        f.txtcre.Text = "1500000"
        Assert.Equal("1.500.000", f.txtcre.Text)
        f.cmbTIP.SelectedValue = "C"
        f.btnG.PerformClick()
        Assert.Equal("Datos Grabados Correctamente....", frmprincial.lblmsg.Text)
        ' A successful save clears the code field.
        Assert.Equal("", f.txtcod.Text)
        ' ACTIVO is stored as "S" by default, and USR_ID is the logged-in user.
        Assert.Equal({"Ana Gomez", "Luque", "1500000", "C", "S", "admin"},
                     Db.Table("SELECT NOMBRE, CIUDAD, LIMITE_CREDITO, TIPO, ACTIVO, USR_ID FROM CLIENTES WHERE ID = @p0", code).Rows(0).ItemArray.Select(Function(v) v.ToString()))

        f.nvgList.PerformClick()
        Assert.Equal("Actualizar", f.btnG.Text)
        Assert.False(f.txtcod.Enabled)
        ' Browse mode binds every CLIENTES row, so the binding count equals the table count.
        Assert.Equal(CInt(Db.Scalar("SELECT COUNT(*) FROM CLIENTES")), f.CLIENTESBindingSource.Count)
        ' The picker searches by name and chooses the row with this code, which loads the partner
        ' into the screen.
        Ui.OnDialog("listacliente", Sub(d) Given.PickFromList(CType(d, listacliente), "Ana Gomez", code))
        f.btnbus.PerformClick()
        Assert.Equal({code, "Ana Gomez", "Luque", "1.500.000"}, {f.txtfiltro.Text, f.txtnom.Text, f.txtciu.Text, f.txtcre.Text})
        Assert.Equal(code, f.txtcod.Text)

        f.txtnom.Text = "Ana Gomez de Rios"
        f.txtcre.Text = "2000000"
        ' The status "N" is stored as ACTIVO, and the type changes from customer to supplier.
        f.cmbEST.SelectedValue = "N"
        f.cmbTIP.SelectedValue = "P"
        f.btnG.PerformClick()
        Assert.Equal("Actualización Correcta....", frmprincial.lblmsg.Text)
        Assert.Equal({"Ana Gomez de Rios", "2000000", "P", "N", "admin"},
                     Db.Table("SELECT NOMBRE, LIMITE_CREDITO, TIPO, ACTIVO, USR_UPDATE FROM CLIENTES WHERE ID = @p0", code).Rows(0).ItemArray.Select(Function(v) v.ToString()))
    End Sub

    <Fact>
    Public Sub PartnerIsRefusedWithoutCodeNameOrTheRightToCreate()
        Ui.Login()
        Dim f = CType(Ui.Open(frmprincial.btnSN), frmSocioNegocio)
        Dim code = Ui.Unique("C")
        f.txtnom.Text = "Sin Codigo"
        f.btnG.PerformClick()
        ' The code is checked before the name, so each refusal shows only the first missing field.
        Assert.Equal("Campo Obligatorio 'Ruc / C.I'", frmprincial.lblmsg.Text)
        f.txtcod.Text = code
        f.txtnom.Text = ""
        f.btnG.PerformClick()
        Assert.Equal("Campo Obligatorio 'Nombre'", frmprincial.lblmsg.Text)

        ' The new user gets the frmSocioNegocio entry "NYN", and the save is expected to be
        ' refused and to leave no row.
        Dim user = Steps.NewUser("clave1", "frmDashboard", "frmSocioNegocio:NYN")
        Ui.Login(user, "clave1")
        f = CType(Ui.Open(frmprincial.btnSN), frmSocioNegocio)
        f.txtcod.Text = code
        f.txtnom.Text = "Sin Permiso"
        f.btnG.PerformClick()
        Assert.Equal("No posee permiso suficiente", frmprincial.lblmsg.Text)
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM CLIENTES WHERE ID = @p0", code)))
    End Sub
End Class
