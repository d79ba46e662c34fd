''' <summary>R1-R2: customer receipts (FrmRecibos with frmcaja and frmMP); E1: supplier payments (frmpagosEfectuado).</summary>
Public Class ReceiptsTests
    ''' <summary>
    ''' Makes three credit sales of the same article under the same 30-day condition, so every
    ''' invoice carries the same total. It ticks the first two, lowers the second one's payment to
    ''' 4000 and pays in cash. Worked example: the receipt total is total + 4000, and the cash
    ''' handed over is total + 10000, so the change is 6000.
    ''' </summary>
    <Fact>
    Public Sub ReceiptPaysTheTickedInvoicesOneInPartFromTheOpenBox()
        Ui.Login()
        Dim customer = Given.Customer()
        Dim condition = Given.Condition(30)
        Dim article = Given.Article(stock:=10)
        Dim paid = Given.CreditSale(customer, condition, article)
        Dim part = Given.CreditSale(customer, condition, article)
        Dim open = Given.CreditSale(customer, condition, article)
        ' Only the first invoice's total is read. The listing assertion below expects this same
        ' value for all three invoices.
        Dim total = CInt(Db.Scalar("SELECT TOTAL_FACTURA FROM VENTA_CAB WHERE ID = @p0", paid))
        Dim box = Given.CashBox()
        Dim f = OpenReceipts()
        ' The box is created before the screen opens and is expected in txtcaj as soon as the form
        ' loads, so Given.CashBox has to run before OpenReceipts.
        Assert.Equal(box, f.txtcaj.Text)
        f.txtcli.Text = customer
        Ui.PressKey(f.txtcli, Keys.Enter)
        ' Listed joins the invoice id in column 0 with the debt text in column 4. Line formats the
        ' debt with FormatNumber, so the comparison is between formatted strings, in grid order.
        Assert.Equal({Line(paid, total), Line(part, total), Line(open, total)}, Listed(f.gridDet))

        ' Ticks two different rows. Ticking the same row twice would untick it again, as the third
        ' test relies on.
        Tick(f.gridDet, 0)
        Tick(f.gridDet, 1)
        ' Column 5 holds the amount paid on a row. Typing 4000 replaces row 1's full debt, so
        ' txttotal becomes row 0's full total plus 4000.
        Given.TypeIntoCell(f.gridDet, 1, 5, "4000")
        Assert.Equal(FormatNumber(total + 4000, 0), f.txttotal.Text)
        PayCash(f.btnG, (total + 10000).ToString())

        ' The highest receipt id for this customer is taken as the receipt just saved.
        Dim id = Db.Scalar("SELECT MAX(ID) FROM RECIBOS_CAB WHERE CLIENTE = @p0", customer)
        Assert.Equal("Registro Nº " & id.ToString() & " grabado correctamente...", frmprincial.lblmsg.Text)
        ' The header row stores the box id, the receipt total, state "C", cancelled flag "N" and
        ' the user who logged in with Ui.Login().
        Assert.Equal({box, (total + 4000).ToString(), "C", "N", "admin"},
                     Db.Table("SELECT CAJA_ID, TOTAL, ESTADO, CANCELADO, USR_ID FROM RECIBOS_CAB WHERE ID = @p0", id).Rows(0).ItemArray.Select(Function(v) v.ToString()))
        ' Each ticked invoice gets one detail line, in SECUENCIA order. The full payment has
        ' PAGADO equal to TOTAL, the partial one has PAGADO 4000, and the unticked invoice gets no
        ' line.
        Assert.Equal({paid & " " & total & " " & total, part & " " & total & " 4000"},
                     Rows("SELECT ID_FACT, TOTAL, PAGADO FROM RECIBOS_DET WHERE ID_REC = @p0 ORDER BY SECUENCIA", id))
        ' Rows returns each row as space-joined values, so splitting on a space gives back
        ' EFECTIVO and VUELTO.
        Assert.Equal({(total + 10000).ToString(), "6000"}, Rows("SELECT EFECTIVO, VUELTO FROM RECIBOS_MP WHERE ID_REC = @p0", id)(0).Split(" "c))
        ' TOTPAGO on the sale header accumulates what receipts paid. ISNULL makes the untouched
        ' invoice read 0.
        Assert.Equal({paid & " " & total, part & " 4000", open & " 0"},
                     Rows("SELECT ID, ISNULL(TOTPAGO, 0) FROM VENTA_CAB WHERE CLIENTE = @p0 ORDER BY ID", customer))

        ' Listed again: the paid invoice is gone, the part-paid one shows what is left.
        f.txtcli.Text = customer
        ' Pressing Enter on the code again reloads the list. The fully paid invoice drops out and
        ' the partial one shows total − 4000.
        Ui.PressKey(f.txtcli, Keys.Enter)
        Assert.Equal({Line(part, total - 4000), Line(open, total)}, Listed(f.gridDet))
    End Sub

    ''' <summary>
    ''' Creates a receipt through the screen itself, then finds it again with nvgList and the
    ''' listacliente picker. It saves a comment, cancels the receipt, checks that a second cancel
    ''' and a later update are refused, and finally resets the form with nvgNew.
    ''' </summary>
    <Fact>
    Public Sub ReceiptIsBrowsedFoundCommentedAndCancelled()
        Ui.Login()
        Dim customer = Given.Customer()
        Dim invoice = Given.CreditSale(customer, Given.Condition(30), Given.Article(stock:=5))
        Dim box = Given.CashBox()
        Dim f = OpenReceipts()
        Dim id = PayFirstInFull(f.txtcli, f.gridDet, f.txttotal, f.btnG, customer, "RECIBOS_CAB")

        f.nvgList.PerformClick()
        ' The picker handler has to be registered before btnbus is clicked, because that click is
        ' what opens the list.
        Ui.OnDialog("listacliente", Sub(d) Given.PickFromList(CType(d, listacliente), customer, id))
        f.btnbus.PerformClick()
        ' The found receipt fills its id, its customer and the state combo, whose selected value
        ' is "C".
        Assert.Equal({id, customer, "C"}, {f.txtid.Text, f.txtcli.Text, CStr(f.cmbest.SelectedValue)})
        Assert.Equal(invoice.ToString(), CStr(f.gridDet.Rows(0).Cells("ID_FACT").Value))

        ' On a found receipt, btnG saves the comment instead of paying, which is why the update
        ' message is asserted.
        f.txtcom.Text = "Cobrado en caja"
        f.btnG.PerformClick()
        Assert.Equal("Actualización correcta", frmprincial.lblmsg.Text)
        Ui.Answers.Enqueue(DialogResult.Yes) ' "¿Estas seguro que desea cancelar el documento?"
        f.nvgdel.PerformClick()
        Assert.Equal("El documento fue cancelado...", frmprincial.lblmsg.Text)
        Assert.Equal({"D", "Cobrado en caja", "admin"},
                     Db.Table("SELECT ESTADO, COMENTARIO, USR_ID_UPDATE FROM RECIBOS_CAB WHERE ID = @p0", id).Rows(0).ItemArray.Select(Function(v) v.ToString()))
        ' No Yes is queued this time. Cancelling a document whose state is already "D" is refused
        ' with its own message.
        f.nvgdel.PerformClick()
        Assert.Equal("El documento ya fue cancelado...", frmprincial.lblmsg.Text)
        f.btnG.PerformClick()
        Assert.Equal("No puede actualizar un documento con estado cancelado", frmprincial.lblmsg.Text)

        ' nvgNew brings the caption back to "Pagar", fills the open box in again, clears the id
        ' and empties the grid.
        f.nvgNew.PerformClick()
        Assert.Equal({"Pagar", box, ""}, {f.btnG.Text, f.txtcaj.Text, f.txtid.Text})
        Assert.Equal(0, f.gridDet.Rows.Count)
    End Sub

    ''' <summary>
    ''' A new user starts without an open box, so payment is refused. A box is then opened from the
    ''' screen. The test also covers the tick rule, capping a payment at the debt, and frmMP
    ''' refusing to take less than the total.
    ''' </summary>
    <Fact>
    Public Sub ReceiptNeedsAnOpenBoxATickAndAFullPaymentAndNeverPaysAboveTheDebt()
        Dim user = Steps.NewUser("clave1", "FrmRecibos")
        Dim customer = Given.Customer()
        Dim invoice = Given.CreditSale(customer, Given.Condition(30), Given.Article(stock:=5))
        ' The debt is formatted with FormatNumber so that it matches the text of both the grid
        ' cell and txttotal.
        Dim debt = FormatNumber(Db.Scalar("SELECT TOTAL_FACTURA FROM VENTA_CAB WHERE ID = @p0", invoice), 0)
        Ui.Login(user, "clave1")
        Dim f = OpenReceipts()
        Assert.Equal("", f.txtcaj.Text)
        f.txtcli.Text = customer
        Ui.PressKey(f.txtcli, Keys.Enter)
        Tick(f.gridDet, 0)
        f.btnG.PerformClick()
        ' A row is ticked, so the refusal comes from the box check and not from the tick check.
        Assert.Equal("Para registrar una venta necesita tener una caja abierta...", frmprincial.lblmsg.Text)

        ' The box opened from the screen (btncaj → frmcaja).
        Given.OpenBoxInDialog("50000")
        ' The frmcaja answer is arranged on the line above, before the click that opens the
        ' dialog.
        f.btncaj.PerformClick()
        ' txtcaj shows the newest open ('A') box belonging to this user.
        Assert.Equal(Db.Scalar("SELECT MAX(ID_CAJA) FROM APERTURA_CAJA WHERE USR_ID = @p0 AND ESTADO = 'A'", user).ToString(), f.txtcaj.Text)

        ' Tick toggles, so this second call on row 0 leaves nothing ticked.
        Tick(f.gridDet, 0) ' unticked again
        f.btnG.PerformClick()
        Assert.Equal("Seleccione uno o mas documentos", frmprincial.lblmsg.Text)
        Tick(f.gridDet, 0)
        ' A payment above the debt is capped. For example, 99999999 typed against a debt of 12.000
        ' shows 12.000.
        Given.TypeIntoCell(f.gridDet, 0, 5, "99999999")
        Assert.Equal(debt, CStr(f.gridDet.Rows(0).Cells(5).Value))
        ' Clearing the cell does not leave it empty; it goes back to the full debt.
        Given.TypeIntoCell(f.gridDet, 0, 5, "") ' a cleared payment is the debt again
        Assert.Equal(debt, CStr(f.gridDet.Rows(0).Cells(5).Value))
        Assert.Equal(debt, f.txttotal.Text)

        ' frmMP refuses less than the total; closed without paying, nothing is saved.
        Ui.OnDialog("frmMP", Sub(d)
                                 Dim mp = CType(d, frmMP)
                                 mp.txtefe.Text = "1000"
                                 ' Releases a key in txtefe, as typing would, so that frmMP takes
                                 ' the typed 1000.
                                 Ui.ReleaseKey(mp.txtefe)
                                 ' Posted, so the refusal's message box opens in frmMP's own loop.
                                 mp.BeginInvoke(New Action(Sub()
                                                               mp.Button1.PerformClick()
                                                               ' IconButton1 closes frmMP after the refusal,
                                                               ' without paying.
                                                               mp.IconButton1.PerformClick()
                                                           End Sub))
                             End Sub)
        f.btnG.PerformClick()
        ' This refusal comes as a message box, which is why it is read from Ui.Messages rather
        ' than from lblmsg.
        Assert.Contains("No puede realizar un pago menor a la deuda", Ui.Messages)
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM RECIBOS_CAB WHERE CLIENTE = @p0", customer)))
        Assert.Equal(1, f.gridDet.Rows.Count)
    End Sub

    ''' <summary>
    ''' The supplier-side copy of the first test. Purchase invoices of 10, 20 and 5 units at 1000
    ''' give debts of 10000, 20000 and 5000.
    ''' </summary>
    <Fact>
    Public Sub PaymentPaysTheTickedPurchaseInvoicesOneInPartNeverAboveTheDebt()
        Ui.Login()
        Dim supplier = Given.Supplier()
        Given.SupplierStamp(supplier)
        Dim article = PurchasesTests.PurchaseArticle(1000)
        Dim paid = Given.PurchaseInvoice(supplier, (article, 10, 1000))
        Dim part = Given.PurchaseInvoice(supplier, (article, 20, 1000))
        Dim open = Given.PurchaseInvoice(supplier, (article, 5, 1000))
        Dim f = Given.OpenPayments()
        f.txtpro.Text = supplier
        Ui.PressKey(f.txtpro, Keys.Enter)
        Assert.Equal({Line(paid, 10000), Line(part, 20000), Line(open, 5000)}, Listed(f.gridDet))
        ' Pay is pressed with nothing ticked, so it is refused.
        f.btnG.PerformClick()
        Assert.Equal("Seleccione uno o mas documentos", frmprincial.lblmsg.Text)

        Tick(f.gridDet, 0)
        Tick(f.gridDet, 1)
        Given.TypeIntoCell(f.gridDet, 1, 5, "25000")
        Assert.Equal("20.000", CStr(f.gridDet.Rows(1).Cells(5).Value))
        Given.TypeIntoCell(f.gridDet, 1, 5, "")
        Assert.Equal("20.000", CStr(f.gridDet.Rows(1).Cells(5).Value))
        Given.TypeIntoCell(f.gridDet, 1, 5, "5000")
        ' The total is 10000 for the first invoice plus 5000 for the second, shown as "15.000".
        Assert.Equal("15.000", f.txttotal.Text)
        f.txtcom.Text = "Pago parcial"
        ' Cash exactly equal to the total, so the stored change is 0.
        PayCash(f.btnG, "15000")

        ' Payment headers keep the supplier code in the CLIENTE column.
        Dim id = Db.Scalar("SELECT MAX(ID) FROM PAGOS_CAB WHERE CLIENTE = @p0", supplier)
        Assert.Equal("Registro Nº " & id.ToString() & " grabado correctamente...", frmprincial.lblmsg.Text)
        Assert.Equal({"15000", "C", "N", "Pago parcial", "admin"},
                     Db.Table("SELECT TOTAL, ESTADO, CANCELADO, COMENTARIO, USR_ID FROM PAGOS_CAB WHERE ID = @p0", id).Rows(0).ItemArray.Select(Function(v) v.ToString()))
        Assert.Equal({paid & " 10000 10000", part & " 20000 5000"}, Rows("SELECT ID_FACT, TOTAL, PAGADO FROM PAGOS_DET WHERE ID_REC = @p0 ORDER BY SECUENCIA", id))
        Assert.Equal({"15000 0"}, Rows("SELECT EFECTIVO, VUELTO FROM PAGOS_MP WHERE ID_REC = @p0", id))
        ' TOTPAGO on the purchase header accumulates the same way. The unticked invoice reads 0.
        Assert.Equal({paid & " 10000", part & " 5000", open & " 0"}, Rows("SELECT ID, TOTPAGO FROM COMPRAS_CAB WHERE CLIENTE = @p0 ORDER BY ID", supplier))

        f.txtpro.Text = supplier
        Ui.PressKey(f.txtpro, Keys.Enter)
        ' After reloading, the paid invoice is gone, the partial one shows 20000 − 5000 = 15000,
        ' and the open one shows 5000.
        Assert.Equal({Line(part, 15000), Line(open, 5000)}, Listed(f.gridDet))
    End Sub

    ''' <summary>
    ''' The payment is created by Given.Payment, not through the screen, and then goes through the
    ''' same browse, comment and cancel steps as a receipt.
    ''' </summary>
    <Fact>
    Public Sub PaymentIsBrowsedFoundCommentedAndCancelled()
        Ui.Login()
        Dim supplier = Given.Supplier()
        Given.SupplierStamp(supplier)
        Dim invoice = Given.PurchaseInvoice(supplier, (PurchasesTests.PurchaseArticle(700), 3, 700))
        ' Kept as a string so it can be compared with txtid.Text and handed to the picker.
        Dim id = Given.Payment(supplier, invoice, 2100).ToString()
        Dim f = Given.OpenPayments()

        f.nvgList.PerformClick()
        Ui.OnDialog("listacliente", Sub(d) Given.PickFromList(CType(d, listacliente), supplier, id))
        f.btnbus.PerformClick()
        Assert.Equal({id, supplier, "C"}, {f.txtid.Text, f.txtpro.Text, CStr(f.cmbest.SelectedValue)})
        Assert.Equal(invoice.ToString(), CStr(f.gridDet.Rows(0).Cells("ID_FACT").Value))

        f.txtcom.Text = "Transferido"
        f.btnG.PerformClick()
        Assert.Equal("Actualización correcta", frmprincial.lblmsg.Text)
        Ui.Answers.Enqueue(DialogResult.Yes) ' "¿Estas seguro que desea cancelar el documento?"
        f.nvgdel.PerformClick()
        Assert.Equal("El documento fue cancelado...", frmprincial.lblmsg.Text)
        Assert.Equal({"D", "Transferido", "admin"},
                     Db.Table("SELECT ESTADO, COMENTARIO, USR_ID_UPDATE FROM PAGOS_CAB WHERE ID = @p0", id).Rows(0).ItemArray.Select(Function(v) v.ToString()))
        f.btnG.PerformClick()
        Assert.Equal("No puede actualizar un documento con estado cancelado", frmprincial.lblmsg.Text)

        f.nvgNew.PerformClick()
        Assert.Equal({"Pagar", ""}, {f.btnG.Text, f.txtid.Text})
    End Sub

    ''' <summary>
    ''' A user is created with a "YNN" suffix for both screens. The asserts show that browsing still
    ''' works while update and cancel are refused.
    ''' </summary>
    <Fact>
    Public Sub ReceiptAndPaymentUpdateAndCancelAreRefusedWithoutTheRights()
        Dim user = Steps.NewUser("clave1", "FrmRecibos:YNN", "frmpagosEfectuado:YNN")
        Dim customer = Given.Customer()
        Given.CreditSale(customer, Given.Condition(30), Given.Article(stock:=5))
        Given.CashBox()
        Dim r = OpenReceipts()
        Dim receipt = PayFirstInFull(r.txtcli, r.gridDet, r.txttotal, r.btnG, customer, "RECIBOS_CAB")
        Dim supplier = Given.Supplier()
        Given.SupplierStamp(supplier)
        Dim payment = Given.Payment(supplier, Given.PurchaseInvoice(supplier, (PurchasesTests.PurchaseArticle(500), 1, 500)), 500).ToString()

        Ui.Login(user, "clave1")
        Dim fr = OpenReceipts()
        RefusedWithoutRights(fr.nvgList, fr.btnbus, fr.txtid, fr.txtcom, fr.btnG, fr.nvgdel, customer, receipt, "RECIBOS_CAB")
        Dim fp = Given.OpenPayments()
        RefusedWithoutRights(fp.nvgList, fp.btnbus, fp.txtid, fp.txtcom, fp.btnG, fp.nvgdel, supplier, payment, "PAGOS_CAB")
    End Sub

    ''' <summary>Browses, finds the document and tries to comment and cancel it: both refused, nothing written.</summary>
    Private Shared Sub RefusedWithoutRights(list As ToolStripButton, find As Button, id As TextBox, comment As TextBox,
                                            save As Button, cancel As ToolStripButton, partner As String, docId As String, table As String)
        ' Switches to browse mode, registers the picker handler, then clicks find, which opens the
        ' list.
        list.PerformClick()
        Ui.OnDialog("listacliente", Sub(d) Given.PickFromList(CType(d, listacliente), partner, docId))
        find.PerformClick()
        Assert.Equal(docId, id.Text)
        comment.Text = "sin permiso"
        save.PerformClick()
        ' Both refusals show the same lblmsg text. Cancel is clicked without a queued answer.
        Assert.Equal("No posee permiso suficiente", frmprincial.lblmsg.Text)
        cancel.PerformClick()
        Assert.Equal("No posee permiso suficiente", frmprincial.lblmsg.Text)
        ' The document must still be in state "C" with no comment. ISNULL makes a null comment
        ' compare as "".
        Assert.Equal({"C", ""}, Db.Table("SELECT ESTADO, ISNULL(COMENTARIO, '') FROM " & table & " WHERE ID = @p0", docId).Rows(0).ItemArray.Select(Function(v) v.ToString()))
    End Sub

    Private Shared Function OpenReceipts() As FrmRecibos
        ' The receipts screen is opened through a submenu of Button11.
        Return CType(Ui.Open(Given.SubMenu(frmprincial.Button11)), FrmRecibos)
    End Function

    ''' <summary>Lists the partner's unpaid invoices (code + Enter), ticks the first and pays it in cash; returns the new receipt or payment id.</summary>
    Private Shared Function PayFirstInFull(code As TextBox, grid As DataGridView, total As TextBox, pay As Button, partner As String, table As String) As String
        code.Text = partner
        Ui.PressKey(code, Keys.Enter)
        Tick(grid, 0)
        ' txttotal shows grouped digits, so the dots are removed to get a plain amount. For
        ' example, "12.000" becomes "12000", which is the exact total, so no change is given.
        PayCash(pay, total.Text.Replace(".", ""))
        ' The highest id for the partner in the given header table is returned as the new
        ' document.
        Return Db.Scalar("SELECT MAX(ID) FROM " & table & " WHERE CLIENTE = @p0", partner).ToString()
    End Function

    ''' <summary>Clicks the pay button and pays that amount in cash in frmMP (without printing).</summary>
    Private Shared Sub PayCash(payButton As Button, amount As String)
        ' The cash answer for frmMP is arranged before the click that opens it.
        Given.PayInCash(amount)
        payButton.PerformClick()
    End Sub

    ''' <summary>Ticks (or unticks) a listed invoice as a click on its box does.</summary>
    Private Shared Sub Tick(grid As DataGridView, row As Integer)
        ' Column 6 is the tick column. Raising OnCellContentClick directly reaches the form's
        ' handler just as a click would, and each call toggles the row.
        Ui.Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(6, row))
    End Sub

    Private Shared Function Listed(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value.ToString() & " " & CStr(r.Cells(4).Value)).ToArray()
    End Function

    Private Shared Function Line(invoice As Integer, debt As Integer) As String
        ' For example, Line(17, 20000) gives "17 20.000" when the culture groups digits with a
        ' dot, which is what the asserts expect.
        Return invoice & " " & FormatNumber(debt, 0)
    End Function

    Private Shared Function Rows(sql As String, ParamArray args() As Object) As String()
        ' Each row becomes one string of its values joined by spaces, such as "17 20000 5000".
        Return Db.Table(sql, args).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray)).ToArray()
    End Function
End Class
