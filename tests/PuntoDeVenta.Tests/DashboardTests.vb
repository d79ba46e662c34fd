''' <summary>D1-D3: the dashboard's cards, charts and drill-downs (frmDashboard, frmQuerys).</summary>
Public Class DashboardTests
    ''' <summary>
    ''' Reads the six cards before and after one cash sale, one credit sale, a purchase and a
    ''' partial payment, so the deltas don't depend on data already in the database.
    ''' </summary>
    <Fact>
    Public Sub CardsAddUpTodaysReceiptsProfitPaymentsLowStockPayablesAndReceivables()
        Ui.Login()
        Dim customer = Given.Customer()
        Dim condition = Given.Condition(30)
        Dim supplier = Given.Supplier()
        Given.SupplierStamp(supplier)
        Dim bought = Given.Article(stock:=1, tipo:="C")
        Dim before = Cards()
        ' Price 10000, cost 6000, stock 3, minimum 2: the two sales leave 1 unit, which is below
        ' the minimum.
        Dim a = Given.Article(stock:=3, price:=10000, cost:=6000, minimum:=2)
        Given.CashSale(customer, a)
        Given.CreditSale(customer, condition, a)
        Dim purchase = Given.PurchaseInvoice(supplier, (bought, 2, 5000))
        Given.Payment(supplier, purchase, 4000)
        ' Deltas by card: income 10000 from the cash sale only; profit 10000 − 6000 = 4000;
        ' payments 4000; one more low-stock article; payables 2 × 5000 − 4000 = 6000; receivables
        ' 10000 from the unpaid credit sale.
        Dim after = Cards()
        ' income, profit, payments, low stock, payables, receivables
        Assert.Equal({10000.0, 4000, 4000, 1, 6000, 10000}, after.Zip(before, Function(x, y) x - y))
    End Sub

    <Fact>
    Public Sub ChartsShowThisYearsIncomeAndTheTopCustomerAndArticle()
        Ui.Login()
        Dim customer = Given.Customer()
        Dim condition = Given.Condition(30)
        ' Amounts above every other customer's and article's, so both lead their charts.
        Dim price = CDec(Db.Scalar("SELECT ISNULL(MAX(S), 0) FROM (SELECT SUM(TOTAL) S FROM RECIBOS_CAB WHERE CANCELADO = 'N' GROUP BY CLIENTE) T")) + 1000
        ' Takes the largest per-article quantity plus 2 (just 2 on an empty table, by ISNULL).
        ' With the price set 1000 above the largest per-customer total, these sales lead both top
        ' charts.
        Dim quantity = CInt(Db.Scalar("SELECT ISNULL(MAX(Q), 0) FROM (SELECT SUM(CANTIDAD) Q FROM VENTA_DET GROUP BY COD_ARTICULO) T")) + 2
        Dim a = Given.Article(stock:=1, price:=CInt(price))
        Dim b = Given.Article(stock:=quantity, price:=1000)
        ' Chart points are zero-based by month, so in March the index is 2.
        Dim month = Today.Month - 1
        Dim d = Dashboard()
        ' Records the current month's income (series 0) and net (series 2) before the sales.
        Dim income = d.Chart1.Series(0).Points(month).YValues(0), net = d.Chart1.Series(2).Points(month).YValues(0)
        Assert.Equal(12, d.Chart1.Series(0).Points.Count)

        Given.CashSale(customer, a)
        ' The line quantity is set through cell 3 of row 0 before invoicing.
        Dim f = Given.SaleLines(customer, condition, b) ' a credit sale of many units of b
        Given.TypeIntoCell(f.gridDet, 0, 3, quantity.ToString())
        ' Answers No to the message box the invoice button raises.
        Ui.Answers.Enqueue(DialogResult.No)
        f.btnfac.PerformClick()

        d = Dashboard()
        Dim months = d.Chart1.Series(0).Points
        Assert.Equal({"Enero", "Diciembre"}, {months(0).AxisLabel, months(11).AxisLabel})
        ' Income and net rise by the cash sale's price only; the credit sale adds nothing to them.
        Assert.Equal(income + price, months(month).YValues(0))
        Assert.Equal(net + price, d.Chart1.Series(2).Points(month).YValues(0))
        ' Each top chart has one to five points in ascending order, so the leader is the last
        ' point.
        For Each chart In {d.Cliente5, d.Articulos}
            Dim ys = chart.Series(0).Points.Select(Function(p) p.YValues(0)).ToList()
            Assert.InRange(ys.Count, 1, 5)
            Assert.Equal(ys.OrderBy(Function(y) y), ys)
        Next
        Dim topCustomer = d.Cliente5.Series(0).Points.Last()
        ' The axis label is the customer's code.
        Assert.Equal((customer, CDbl(price)), (topCustomer.AxisLabel, topCustomer.YValues(0)))
        Dim topArticle = d.Articulos.Series(0).Points.Last()
        ' The article chart counts units sold, labelled by article code.
        Assert.Equal((b, CDbl(quantity)), (topArticle.AxisLabel, topArticle.YValues(0)))
    End Sub

    <Fact>
    Public Sub DrillDownsListTodaysReceiptsPaymentsLowStockAndUnpaidInvoices()
        Ui.Login()
        Dim customer = Given.Customer()
        Dim condition = Given.Condition(15)
        Dim supplier = Given.Supplier()
        Given.SupplierStamp(supplier)
        ' Stock 2 and minimum 1: the two sales leave 0, so the article appears in the low-stock
        ' list with STOCK 0.
        Dim a = Given.Article(stock:=2, price:=7000, minimum:=1)
        Given.CashSale(customer, a)
        Dim invoice = Given.CreditSale(customer, condition, a)
        Dim purchase = Given.PurchaseInvoice(supplier, (Given.Article(stock:=1, tipo:="C"), 3, 1500))
        Dim payment = Given.Payment(supplier, purchase, 1000)
        Dim d = Dashboard()

        Dim income = Drill(d, d.LinkIng)
        Dim row = income.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("CLIENTE")) = customer)
        ' Only the cash sale counts as a receipt.
        Assert.Equal(7000, CDec(row("TOTAL")))
        Assert.Equal(Today, CDate(row("FECHA_CREACION")))

        Dim low = Drill(d, d.Linkstock)
        Assert.Equal(0, CDec(low.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("CODIGO")) = a)("STOCK")))

        Dim unpaid = Drill(d, d.Linkacobr)
        row = unpaid.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("CLIENTE")) = customer)
        ' The unpaid credit invoice shows total 7000, paid 0 and debt 7000.
        Assert.Equal({CDec(invoice), 7000D, 0D, 7000D}, {CDec(row("ID")), CDec(row("TOTAL_FACTURA")), CDec(row("PAGADO")), CDec(row("DEUDA"))})
        ' A 15-day condition gives a due date 14 days after today.
        Assert.Equal(Today.AddDays(14), CDate(row("FECHA_VENCIMIENTO")))

        Dim payable = Drill(d, d.LinkApagar)
        row = payable.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("CLIENTE")) = supplier)
        ' Supplier rows still use the CLIENTE column; 3 × 1500 = 4500, less 1000 paid, leaves
        ' 3500.
        Assert.Equal({CDec(purchase), 4500D, 1000D, 3500D}, {CDec(row("ID")), CDec(row("TOTAL_FACTURA")), CDec(row("PAGADO")), CDec(row("DEUDA"))})

        Dim payments = Drill(d, d.LinkEgr)
        row = payments.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("CLIENTE")) = supplier)
        Assert.Equal({CDec(payment), 1000D}, {CDec(row("ID")), CDec(row("TOTAL"))})
        Assert.Equal(Today, CDate(row("FECHA_CREACION")))
    End Sub

    ''' <summary>Opens the dashboard from the menu and lets its charts bind.</summary>
    Private Shared Function Dashboard() As frmDashboard
        ' Pumps for a second so the charts finish binding before they are read.
        Dim d = CType(Ui.Open(frmprincial.btndasb), frmDashboard)
        Ui.Pump(1000)
        Return d
    End Function

    ''' <summary>The six cards of a freshly opened dashboard, as numbers.</summary>
    Private Shared Function Cards() As Double()
        Dim d = Dashboard()
        ' The order is income, profit, payments, low stock, payables, receivables; each label's
        ' text is parsed with CDbl under the current culture.
        Return {d.lblngDia, d.lblgan, d.lbEgrDia, d.lblStock, d.lblpagos, d.lblcobr}.Select(Function(l) CDbl(l.Text)).ToArray()
    End Function

    ''' <summary>Clicks a drill-down link and returns the rows frmQuerys lists.</summary>
    Private Shared Function Drill(d As frmDashboard, link As LinkLabel) As DataTable
        ' The handler is registered before the click so it is in place when frmQuerys opens; it
        ' takes the grid's DataTable and closes the dialog. rows stays Nothing if no frmQuerys
        ' appears.
        Dim rows As DataTable = Nothing
        Ui.OnDialog("frmQuerys", Sub(q)
                                     rows = CType(CType(q, frmQuerys).gridDet.DataSource, DataTable)
                                     q.Close()
                                 End Sub)
        ' Raising OnLinkClicked with the link's first link area stands in for a user's click.
        Ui.Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
        Return rows
    End Function
End Class
