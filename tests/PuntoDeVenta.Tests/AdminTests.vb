''' <summary>M1-M3, M5: series, conditions, supplier stamps, users, company data and barcodes (frmAdmin).</summary>
Public Class AdminTests
    ''' <summary>
    ''' Saves a grid row for a new series twice, then reopens the screen. The row cells are ID
    ''' (empty for a new row), type, series, stamp, two three-digit codes, start date, end date,
    ''' first number, last number and next number, which is left empty so the save fills it.
    ''' </summary>
    <Fact>
    Public Sub SeriesIsRegisteredFromTheGridAndUpdatedKeepingItsNextNumber()
        Ui.Login()
        Dim serie = Ui.Unique("S")
        Dim f = CType(Given.OpenAdmin(Function(a) a.btnTimE), frmTimEmpresa)
        f.griTimbrado.Rows.Add(Nothing, "FC", serie, "12345678", "001", "002", "01/01/2025", "31/12/2030", "100", "900", Nothing)
        ' Not asserted: the status line. Under Mono the grid (EditOnEnter) keeps its empty new row as a row
        ' once the form loads, and btnG reports that row as "Ingrese Tipo de documento Linea: 0".
        f.btnG.PerformClick()
        f.btnG.PerformClick() ' a second save updates the row the first one inserted
        ' Exactly one row for the series proves the second save updated the first row instead of
        ' inserting a duplicate.
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM SERIES_TIMBRADO WHERE SERIES = @p0", serie)))
        Dim row = Db.Table("SELECT ID, TIPO, TIMBRADO, NUM_DESDE, NUM_HASTA, NUM_NEXT, FEC_VENCE FROM SERIES_TIMBRADO WHERE SERIES = @p0", serie).Rows(0)
        ' Columns 1 to 5 are compared as text; NUM_NEXT starts at NUM_DESDE, so a first number of
        ' 100 gives a next number of 100.
        Assert.Equal({"FC", "12345678", "100", "900", "100"}, {row(1), row(2), row(3), row(4), row(5)}.Select(Function(v) v.ToString()))
        ' The dd/MM/yyyy text "31/12/2030" from grid cell 7 is stored as 31 December 2030.
        Assert.Equal(New Date(2030, 12, 31), CDate(row(6)))

        ' Reopening reloads the grid from SERIES_TIMBRADO, so the row now carries its database ID
        ' in cell 0.
        f = CType(Given.OpenAdmin(Function(a) a.btnTimE), frmTimEmpresa)
        ' Single fails if the series shows up zero times or more than once.
        Dim line = f.griTimbrado.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(2).Value) = serie)
        Assert.Equal({row(0).ToString(), "01/01/2025", "31/12/2030", "100"}, {line.Cells(0).Value, line.Cells(6).Value, line.Cells(7).Value, line.Cells(10).Value})
        ' Cell 9 is the last number; raising it from 900 to 5000 must not reset the next number.
        line.Cells(9).Value = "5000"
        f.btnG.PerformClick()
        ' The row is looked up by ID, so the update is checked on the same row, and NUM_NEXT stays
        ' 100.
        Assert.Equal({"5000", "100"}, Db.Table("SELECT NUM_HASTA, NUM_NEXT FROM SERIES_TIMBRADO WHERE ID = @p0", row(0)).Rows(0).ItemArray.Select(Function(v) v.ToString()))
    End Sub

    ''' <summary>
    ''' An added row with an empty series (cell 2) must be refused without saving, and the status
    ''' line must name the row.
    ''' </summary>
    <Fact>
    Public Sub SeriesRowWithAnEmptyFieldIsRefusedWithItsLine()
        Ui.Login()
        Dim f = CType(Given.OpenAdmin(Function(a) a.btnTimE), frmTimEmpresa)
        ' The stamp is fresh, so the count below sees only this attempt.
        Dim timbrado = Ui.Unique("")
        f.griTimbrado.Rows.Add(Nothing, "FC", "", timbrado, "001", "001", "01/01/2025", "31/12/2030", "1", "9", Nothing)
        ' The grid's last row is its empty new row, so the added row sits at Rows.Count - 2; that
        ' index is the line number the message carries.
        Dim line = f.griTimbrado.Rows.Count - 2
        f.btnG.PerformClick()
        Assert.Equal("Ingrese Serie Linea: " & line, frmprincial.lblmsg.Text)
        ' Nothing reaches SERIES_TIMBRADO for that stamp.
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM SERIES_TIMBRADO WHERE TIMBRADO = @p0", timbrado)))
    End Sub

    ''' <summary>
    ''' Adds a condition from the text boxes, then updates and deletes it by ticking its grid row;
    ''' both update and delete act on ticked rows only.
    ''' </summary>
    <Fact>
    Public Sub ConditionsAreAddedUpdatedAndDeletedFromTheTickedRows()
        Ui.Login()
        Dim f = CType(Given.OpenAdmin(Function(a) a.btncond), frmCondiciones)
        ' With both boxes empty the add is refused.
        f.btnAdd.PerformClick()
        Assert.Equal("Ingrese descripcion y plazo para grabar", frmprincial.lblmsg.Text)
        Dim name = Ui.Unique("30 DIAS ")
        f.txtdes.Text = name
        f.txtplazo.Text = "30"
        f.btnAdd.PerformClick()
        Assert.Equal("Grabacion Correcta", frmprincial.lblmsg.Text)
        ' The ID is read by description and a term of 30, so this step fails if the term was
        ' stored wrongly.
        Dim id = Db.Scalar("SELECT ID FROM CONDICIONES_PAGO WHERE DESCRIP = @p0 AND PLAZO = 30", name).ToString()
        ' Grid cell 0 holds the condition's ID.
        Dim line = f.gricondi.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = id)
        ' A successful add empties the description box.
        Assert.Equal("", f.txtdes.Text)

        ' Nothing is ticked yet, so the update is refused.
        f.btnUP.PerformClick()
        Assert.Equal("Seleccione uno o mas registros..", frmprincial.lblmsg.Text)
        ' Cell 2 is the term and cell 3 the tick box.
        line.Cells(2).Value = "45"
        line.Cells(3).Value = True
        f.btnUP.PerformClick()
        Assert.Equal("Los registros seleccionados fueron actualizados..", frmprincial.lblmsg.Text)
        Assert.Equal(45, CInt(Db.Scalar("SELECT PLAZO FROM CONDICIONES_PAGO WHERE ID = @p0", id)))

        ' The row stays ticked after the update, so the delete picks it up without ticking it
        ' again.
        f.btndel.PerformClick()
        Assert.Equal("Los registros seleccionados fueron eliminados..", frmprincial.lblmsg.Text)
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM CONDICIONES_PAGO WHERE ID = @p0", id)))
        ' The grid is reloaded after the delete, not only the table.
        Assert.DoesNotContain(f.gricondi.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(0).Value) = id)
    End Sub

    ''' <summary>
    ''' Checks that the supplier lookup takes only a supplier's code and that stamp, start date and
    ''' end date are required in that order. It also checks that browse mode fills the boxes from
    ''' the saved row.
    ''' </summary>
    <Fact>
    Public Sub SupplierStampIsRegisteredForAKnownSupplierAndBrowsed()
        Ui.Login()
        Dim customer = Given.Customer()
        Dim supplier = Given.Supplier("Distribuidora Sur")
        Dim f = CType(Given.OpenAdmin(Function(a) a.btntimp), frmTimbradoProv)
        ' A customer's code is rejected: the lookup reports it unknown and empties the code box.
        f.txtpro.Text = customer
        Ui.PressKey(f.txtpro, Keys.Enter)
        Assert.Equal("No existe el codigo ingresado", frmprincial.lblmsg.Text)
        Assert.Equal("", f.txtpro.Text)

        f.txtpro.Text = supplier
        Ui.PressKey(f.txtpro, Keys.Enter)
        Assert.Equal("Distribuidora Sur", f.txtnom.Text)
        ' A known supplier alone is not enough to save.
        f.btnG.PerformClick()
        Assert.Equal("Ingrese el timbrado", frmprincial.lblmsg.Text)
        Dim stamp = Ui.Unique("")
        f.txttimbrado.Text = stamp
        f.txtest.Text = "001"
        f.txtpe.Text = "003"
        ' btndateV sets the start date. The save then stops at the missing end date, which
        ' IconButton1 sets.
        f.btndateV.PerformClick()
        Ui.PickDate(f.calendar, New Date(2025, 3, 1))
        f.btnG.PerformClick()
        Assert.Equal("Ingrese fecha final", frmprincial.lblmsg.Text)
        f.IconButton1.PerformClick()
        Ui.PickDate(f.calendar, New Date(2026, 2, 28))
        f.btnG.PerformClick()
        Assert.Equal("Registro existoso..", frmprincial.lblmsg.Text)
        ' CONVERT style 103 renders the dates as dd/mm/yyyy, so they compare as text with the
        ' dates picked above.
        Assert.Equal({"Distribuidora Sur", stamp, "001", "003", "01/03/2025", "28/02/2026"},
                     Db.Table("SELECT NOMBRE, TIMBRADO, ESTABLECIMIENTO, P_EMISION, CONVERT(VARCHAR, FEC_INICIO, 103), CONVERT(VARCHAR, FEC_VENCE, 103) FROM TIMBRADO_PROVEEDOR WHERE PROVEEDOR = @p0", supplier).Rows(0).ItemArray.Select(Function(v) v.ToString()))
        ' A successful save clears the form.
        Assert.Equal("", f.txtpro.Text)

        ' The list button switches to browse mode, where the save button reads "Actualizar".
        f.nvgList.PerformClick()
        Assert.Equal("Actualizar", f.btnG.Text)
        ' Moving the binding source to the supplier's row fills the boxes from that row.
        f.TIMBRADOPROVEEDORBindingSource.Position = f.TIMBRADOPROVEEDORBindingSource.Find("PROVEEDOR", supplier)
        Assert.Equal({supplier, stamp, "Distribuidora Sur"}, {f.txtpro.Text, f.txttimbrado.Text, f.txtnom.Text})
    End Sub

    ''' <summary>
    ''' Creates a user with screen rights, reloads and updates it, then resets its password and
    ''' proves that only the new password logs in.
    ''' </summary>
    <Fact>
    Public Sub UserIsCreatedWithRightsLoadedUpdatedAndItsPasswordReset()
        Ui.Login()
        Dim u = CType(Given.OpenAdmin(Function(a) a.btnUser), frmUser)
        Dim id = Ui.Unique("caj")
        u.txtusr.Text = id
        u.txtpass.Text = "abc"
        ' The name is required even with user and password typed.
        u.btnG.PerformClick()
        Assert.Equal("Campo obligatorio 'Nombre'", frmprincial.lblmsg.Text)
        u.txtNom.Text = "Cajero"
        ' frmVentasC gets insert and update but not delete.
        Steps.Tick(u, "frmVentasC", True, True, False)
        u.btnG.PerformClick()
        Assert.Equal("Registro de usuario correcto " & id & "...", frmprincial.lblmsg.Text)
        ' The new user gets 12 PERMISOS rows, unticked screens included.
        Assert.Equal(12, CInt(Db.Scalar("SELECT COUNT(*) FROM PERMISOS WHERE USR_ID = @p0", id)))
        ' Rights joins INSERT_, UPDATE_ and DELETE_, so ticks True, True, False read "YYN"; an
        ' unticked screen reads "NNN".
        Assert.Equal("YYN", Rights(id, "frmVentasC"))
        Assert.Equal("NNN", Rights(id, "frmAdmin"))

        u.txtusr.Text = id
        ' Enter looks the user up, which switches to update mode and shows the reset button.
        Ui.PressKey(u.txtusr, Keys.Enter)
        Assert.Equal({"Cajero", "Actualizar", "True"}, {u.txtNom.Text, u.btnG.Text, u.btnReset.Visible.ToString()})
        Dim line = u.gridDet.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = "frmVentasC")
        ' Cells 2 to 4 reload the stored rights.
        Assert.Equal({True, True, False}, {line.Cells(2).Value, line.Cells(3).Value, line.Cells(4).Value})
        u.txtusr.Text = Ui.Unique("otro") ' another id typed after the lookup is not updated
        u.btnG.PerformClick()
        Assert.Equal("Busque el usuario antes de actualizar", frmprincial.lblmsg.Text)
        u.txtusr.Text = id
        u.txtNom.Text = "Cajera"
        ' Changes the rights to insert and delete only, stored as "YNY".
        Steps.Tick(u, "frmVentasC", True, False, True)
        u.btnG.PerformClick()
        Assert.Equal("Actualización correcta...", frmprincial.lblmsg.Text)
        Assert.Equal("Cajera", Db.Scalar("SELECT USR_NAME FROM USUARIO WHERE USR_ID = @p0", id))
        Assert.Equal("YNY", Rights(id, "frmVentasC"))
        ' Ui.Login returns the main window, whose name label shows the updated name.
        Assert.Equal("Cajera", Ui.Login(id, "abc").lblnombre.Text)

        ' Logs back in as the admin, since the login above switched to the new user.
        Ui.Login()
        u = CType(Given.OpenAdmin(Function(a) a.btnUser), frmUser)
        u.txtusr.Text = id
        Ui.PressKey(u.txtusr, Keys.Enter)
        u.btnReset.PerformClick() ' the lookup's placeholder is no new password
        Assert.Equal("Campo obligatorio 'Contraseña'", frmprincial.lblmsg.Text)
        u.txtpass.Text = "xyz"
        u.btnReset.PerformClick()
        Assert.Equal("Contraseña Actualizada", frmprincial.lblmsg.Text)
        ' The reset sends the form back to create mode.
        Assert.Equal("Crear", u.btnG.Text)
        ' Ui.Login returns Nothing for refused credentials, so the old password no longer works.
        Assert.Null(Ui.Login(id, "abc"))
        Assert.NotNull(Ui.Login(id, "xyz"))
    End Sub

    ''' <summary>
    ''' The company header requires its first line and keeps a single DATOS_SOCIEDAD row, which
    ''' reloads on reopening. A picked logo file becomes the main window's icon.
    ''' </summary>
    <Fact>
    Public Sub CompanyHeaderIsRequiredSavedOnceAndReadBackAndTheLogoShowsInTheMainWindow()
        Ui.Login()
        Dim f = CType(Given.OpenAdmin(Function(a) a.btnDI), frmDatosImpr)
        ' Emptying the first line is enough to refuse the save.
        f.txt1.Text = ""
        f.btnUPAL.PerformClick()
        Assert.Equal("Complete los campos de cabecera..", frmprincial.lblmsg.Text)
        Dim name = Ui.Unique("Comercial ")
        f.txt1.Text = name
        f.txt2.Text = "RUC 80000000-1"
        f.txt3.Text = "Tel. 021 000 000"
        f.txtT1.Text = "Comercial"
        f.txtT2.Text = "Central"
        f.btnUPAL.PerformClick()
        Assert.Equal("Registro correcto..", frmprincial.lblmsg.Text)
        ' The count covers the whole table, so exactly one header row exists after the save.
        Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM DATOS_SOCIEDAD")))

        ' A freshly opened screen reads the header back into the five boxes.
        f = CType(Given.OpenAdmin(Function(a) a.btnDI), frmDatosImpr)
        Assert.Equal({name, "RUC 80000000-1", "Tel. 021 000 000", "Comercial", "Central"}, {f.txt1.Text, f.txt2.Text, f.txt3.Text, f.txtT1.Text, f.txtT2.Text})

        ' A 40×20 PNG in the temp folder gives a logo with a known size to compare later.
        Dim logo = IO.Path.Combine(IO.Path.GetTempPath(), Ui.Unique("logo") & ".png")
        Using b As New Bitmap(40, 20)
            b.Save(logo, Imaging.ImageFormat.Png)
        End Using
        ' The file dialog's answer is queued before the click that opens the dialog.
        Ui.AnswerFileDialog(logo)
        Ui.Raise(f.IconPictureBox1, "OnClick", EventArgs.Empty)
        ' Only the file name is stored in the logo setting, not the full path.
        Assert.Equal(IO.Path.GetFileName(logo), PuntoDeVenta.My.MySettings.Default.logo)
        ' A new login rebuilds the main window; pumping lets it load the logo, which is then
        ' checked by its size.
        Dim p = Ui.Login()
        Ui.Pump(300)
        Assert.Equal(New Size(40, 20), p.picIcon.Image.Size)
    End Sub

    ''' <summary>
    ''' With no article lacking a barcode, generation reports so, lists nothing and leaves existing
    ''' codes as they were.
    ''' </summary>
    <Fact>
    Public Sub BarcodeGenerationLeavesArticlesThatHaveOne()
        Ui.Login()
        Dim article = Given.Article()
        Dim barcode = Db.Scalar("SELECT COD_BARRA FROM ARTICULO WHERE CODIGO = @p0", article)
        Dim f = CType(Given.OpenAdmin(Function(a) a.btnGCB), frmCodBarras)
        f.btnG.PerformClick()
        Assert.Equal("No hay articulos sin codigo de barras..", frmprincial.lblmsg.Text)
        ' The grid's empty new row is not counted.
        Assert.Equal(0, f.gricb.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        ' The article's barcode is unchanged by the button.
        Assert.Equal(barcode, Db.Scalar("SELECT COD_BARRA FROM ARTICULO WHERE CODIGO = @p0", article))
    End Sub

    ''' <summary>
    ''' Returns the three flags of one user and screen as a string such as "YNY"; Rows(0) throws
    ''' when the user has no row for that screen.
    ''' </summary>
    Private Shared Function Rights(user As String, form As String) As String
        Return String.Concat(Db.Table("SELECT INSERT_, UPDATE_, DELETE_ FROM PERMISOS WHERE USR_ID = @p0 AND FORM_ID = @p1", user, form).Rows(0).ItemArray)
    End Function
End Class

''' <summary>Steps on the admin screens shared by StartTests, AdminTests and PartnersTests.</summary>
Friend Module Steps
    ''' <summary>A new user made by admin through frmUser with that password; each right is "frmX" (all three) or "frmX:YNN".</summary>
    Public Function NewUser(password As String, ParamArray rights() As String) As String
        ' Logs in as the admin before opening frmUser.
        Ui.Login()
        Dim u = CType(Given.OpenAdmin(Function(a) a.btnUser), frmUser)
        Dim id = Ui.Unique("u")
        u.txtusr.Text = id
        u.txtNom.Text = "Usuario " & id
        u.txtpass.Text = password
        For Each r In rights
            ' "frmX" ticks all three boxes, while "frmX:YNN" splits at the colon; for example,
            ' "frmCompras:YNN" ticks insert only. Only the first three flags are read.
            Dim flags = If(r.Contains(":"), r.Split(":"c)(1), "YYY")
            Tick(u, r.Split(":"c)(0), flags(0) = "Y"c, flags(1) = "Y"c, flags(2) = "Y"c)
        Next
        u.btnG.PerformClick()
        ' Throws with the status line when no USUARIO row was saved.
        If Db.Scalar("SELECT USR_ID FROM USUARIO WHERE USR_ID = @p0", id) Is Nothing Then Throw New InvalidOperationException("no user: " & frmprincial.lblmsg.Text)
        Return id
    End Function

    ''' <summary>Sets the insert/update/delete boxes of a screen's row in frmUser's grid.</summary>
    Public Sub Tick(u As frmUser, form As String, ins As Boolean, upd As Boolean, del As Boolean)
        ' Cell 0 holds the screen name; Single throws when the screen is absent or listed twice.
        Dim line = u.gridDet.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = form)
        line.Cells(2).Value = ins
        line.Cells(3).Value = upd
        line.Cells(4).Value = del
    End Sub
End Module
