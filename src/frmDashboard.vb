' Fills the dashboard's labels with today's totals, debts and a low-stock count, and fills three
' charts from SQL Server queries. The constructor runs VALORES_DASHBOAR once, so the form shows
' data on first display. Each Timer1 tick runs it again, and Timer2 starts a one-time slide-in of
' pnlPri. Every query method opens the shared _Conexion through OpenConexion, uses the form-level
' command, reader or adapter fields, reports errors through mensajeError and closes the connection
' at the end, so these methods must run one after another. Hovering over Chart1 highlights the
' series under the pointer, and the links open frmQuerys with fixed queries.
Imports System.Data.SqlClient
Imports Transitions


Public Class frmDashboard
    ''' <summary>
    ''' Shared by every query method and overwritten on each call. Each method closes the reader
    ''' left in this field, even when an earlier method assigned it.
    ''' </summary>
    Dim _SQLREADER As SqlDataReader
    Dim _sqldataAdap As SqlDataAdapter
    Dim _SQLCOMANND As SqlCommand
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Runs before Load, so the labels and charts already hold data when the form first
        ' appears.
        VALORES_DASHBOAR()

        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private Sub frmDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Timer1 repeats the full refresh. Timer2 fires the slide-in, which stops Timer2 on its
        ' first tick.
        Timer1.Start()
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' Moves pnlPri from Left -40 to 13 in a 700 ms linear animation. Stopping Timer2 here makes
    ''' the slide happen only once.
    ''' </summary>
    Public Sub transition()
        pnlPri.Visible = True
        Dim t As New Transition(New TransitionType_Linear(700))
        pnlPri.Left = -40

        t.add(pnlPri, "Left", 13)
        t.run()
        Timer2.Stop()
    End Sub

    ''' <summary>
    ''' The six KPI labels are filled first, then the three charts. KPI turns a failed query into
    ''' "0", so this Catch only sees conversion or control errors, and these skip every later step.
    ''' </summary>
    Private Sub VALORES_DASHBOAR()
        Try
            Dim VALOR As String
            Dim va As Double
            ' The style-105 conversion of SYSDATETIME compares the creation date with the current
            ' day. Cancelled receipts are left out.
            VALOR = KPI("SELECT isnull(SUM(isnull(a.TOTAL,0)),0) FROM RECIBOS_CAB a where a.CANCELADO = 'N' and a.FECHA_CREACION = convert(varchar,SYSDATETIME(),105)")
            ' Implicit String-to-Double conversion. A non-numeric value throws and jumps to the
            ' Catch below.
            va = VALOR
            ' Rounds to whole units with group separators, e.g. 1234567.6 shows as 1,234,568 under
            ' an en-US culture.
            lblngDia.Text = FormatNumber(va, 0)

            ' Margin for today's receipts: the sales lines' subtotal minus cost times quantity,
            ' reached through the receipt detail's ID_FACT. Example: subtotal 500 and cost 30 × 10
            ' give 200.
            VALOR = KPI("SELECT isnull(SUM(isnull(c.SUBTOTAL,0)) - isnull(sum(c.COSTO*c.CANTIDAD),0),0)
                          FROM RECIBOS_CAB a join RECIBOS_DET b on a.ID = b.ID_REC
                          join VENTA_DET c on b.ID_FACT = c.ID_FAC
                          where a.CANCELADO = 'N' and a.FECHA_CREACION = convert(varchar,SYSDATETIME(),105)")
            va = VALOR
            lblgan.Text = FormatNumber(va, 0)

            VALOR = KPI("SELECT isnull(SUM(isnull(a.TOTAL,0)),0) FROM PAGOS_CAB a where a.CANCELADO = 'N' and a.FECHA_CREACION = convert(varchar,SYSDATETIME(),105)")
            va = VALOR
            lbEgrDia.Text = FormatNumber(va, 0)

            ' Counts joined article/detail rows whose STOCK is at or below STOC_MINI, not distinct
            ' articles.
            VALOR = KPI("select count(*) from ARTICULO a join ARTICULO_DETALLE b on a.CODIGO = b.CODIGO where b.STOCK <= b.STOC_MINI")
            va = VALOR
            lblStock.Text = FormatNumber(va, 0)

            ' Outstanding amount on uncancelled purchase invoices not fully paid. Example: total
            ' 1000 with 400 paid adds 600. A NULL TOTPAGO counts as 0, and overpaid invoices are
            ' excluded.
            VALOR = KPI("select isnull(sum((TOTAL_FACTURA-ISNULL(TOTPAGO,0))),0) Deuda  from COMPRAS_CAB WHERE TOTAL_FACTURA > ISNULL(TOTPAGO,0) and CANCELADO = 'N'")
            va = VALOR
            lblpagos.Text = FormatNumber(va, 0)

            ' The same outstanding-balance sum, taken over sales invoices.
            VALOR = KPI("select isnull(sum((TOTAL_FACTURA-ISNULL(TOTPAGO,0))),0) Deuda  from VENTA_CAB WHERE TOTAL_FACTURA > ISNULL(TOTPAGO,0) and CANCELADO = 'N'")
            va = VALOR
            lblcobr.Text = FormatNumber(va, 0)


            RETORNA_VALORES_INGRESO_NETO()
            RETORNA_VALORES_TOP_CLIENTE()
            RETORNA_VALORES_TOP_ARTICULOS()
        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Has no As clause, so it returns Object. The value is the first column of the first row as
    ''' text, or "0" when there are no rows or the query fails (after mensajeError shows the error).
    ''' </summary>
    Private Function KPI(ByVal QUERY As String)
        Dim VALOR As String = "0"
        Try
            OpenConexion()
            _SQLCOMANND = New SqlCommand(QUERY, _Conexion)
            _SQLREADER = _SQLCOMANND.ExecuteReader

            If _SQLREADER.Read Then
                VALOR = _SQLREADER(0)

            Else
                VALOR = "0"
            End If
        Catch ex As Exception
            mensajeError(ex)
        End Try

        ' Runs whether or not the query succeeded, so the connection is always released before the
        ' next KPI call.
        If _SQLREADER IsNot Nothing Then _SQLREADER.Close()
        _Conexion.Close()

        Return VALOR
    End Function

    ''' <summary>
    ''' Sums this year's uncancelled receipts per month, labelled with the Spanish month name, and
    ''' binds them to Chart1 series 1. Months with no receipts produce no row.
    ''' </summary>
    Private Sub RETORNA_VALORES_INGRESO_AHNOS()
        Try
            OpenConexion()
            Dim Cliente As New ArrayList
            Dim Codigo As New ArrayList
            Dim _sql As String = "SELECT case when MONTH(A.FECHA_CREACION) = 1 then 'Enero'
                     when MONTH(A.FECHA_CREACION) = 2 then 'Febrero'
            when MONTH(A.FECHA_CREACION) = 3 then 'Marzo'
            when MONTH(A.FECHA_CREACION) = 4 then 'Abril'
            when MONTH(A.FECHA_CREACION) = 5 then 'Mayo'
            when MONTH(A.FECHA_CREACION) = 6 then 'Junio'
            when MONTH(A.FECHA_CREACION) = 7 then 'Julio'
            when MONTH(A.FECHA_CREACION) = 8 then 'Agosto'
            when MONTH(A.FECHA_CREACION) = 9 then 'Setiembre'
            when MONTH(A.FECHA_CREACION) = 10 then 'Octubre'
            when MONTH(A.FECHA_CREACION) = 11 then 'Noviembre'
            when MONTH(A.FECHA_CREACION) = 12  then 'Diciembre'
            end MES, sum(A.TOTAL) TOTAL FROM RECIBOS_CAB a where a.CANCELADO = 'N' 
                     and year(A.FECHA_CREACION) = YEAR(SYSDATETIME())
                     group by MONTH(A.FECHA_CREACION)"
            _sqldataAdap = New SqlDataAdapter(_sql, _Conexion)
            Dim sqlTable As New DataTable

            _sqldataAdap.Fill(sqlTable)

            Me.Chart1.DataSource = sqlTable

            Me.Chart1.Series(1).XValueMember = "MES"
            Me.Chart1.Series(1).YValueMembers = "TOTAL"

        Catch ex As Exception
            mensajeError(ex)
        End Try

        If _SQLREADER IsNot Nothing Then _SQLREADER.Close()
        _Conexion.Close()
    End Sub
    ''' <summary>
    ''' Same monthly grouping over PAGOS_CAB for the current year, bound to Chart1 series 2.
    ''' </summary>
    Private Sub RETORNA_VALORES_EGRESOS_AHNOS()
        Try
            OpenConexion()
            Dim Cliente As New ArrayList
            Dim Codigo As New ArrayList
            Dim _sql As String = "SELECT case when MONTH(A.FECHA_CREACION) = 1 then 'Enero'
                     when MONTH(A.FECHA_CREACION) = 2 then 'Febrero'
            when MONTH(A.FECHA_CREACION) = 3 then 'Marzo'
            when MONTH(A.FECHA_CREACION) = 4 then 'Abril'
            when MONTH(A.FECHA_CREACION) = 5 then 'Mayo'
            when MONTH(A.FECHA_CREACION) = 6 then 'Junio'
            when MONTH(A.FECHA_CREACION) = 7 then 'Julio'
            when MONTH(A.FECHA_CREACION) = 8 then 'Agosto'
            when MONTH(A.FECHA_CREACION) = 9 then 'Setiembre'
            when MONTH(A.FECHA_CREACION) = 10 then 'Octubre'
            when MONTH(A.FECHA_CREACION) = 11 then 'Noviembre'
            when MONTH(A.FECHA_CREACION) = 12  then 'Diciembre'
            end MES, sum(A.TOTAL) TOTAL FROM PAGOS_CAB a where a.CANCELADO = 'N' 
                     and year(A.FECHA_CREACION) = YEAR(SYSDATETIME())
                     group by MONTH(A.FECHA_CREACION)"
            _sqldataAdap = New SqlDataAdapter(_sql, _Conexion)
            Dim sqlTable As New DataTable

            _sqldataAdap.Fill(sqlTable)

            Me.Chart1.DataSource = sqlTable

            Me.Chart1.Series(2).XValueMember = "MES"
            Me.Chart1.Series(2).YValueMembers = "TOTAL"

        Catch ex As Exception
            mensajeError(ex)
        End Try

        If _SQLREADER IsNot Nothing Then _SQLREADER.Close()
        _Conexion.Close()
    End Sub
    ''' <summary>
    ''' Each INGRESO_NETO row supplies MES, TOTAL and a month number num. Correlated subqueries add
    ''' this year's payments (EGRESO) and receipts (INGRESO) for that month, with ISNULL turning
    ''' empty months into 0.
    ''' </summary>
    Private Sub RETORNA_VALORES_INGRESO_NETO()
        Try
            OpenConexion()
            Dim Cliente As New ArrayList
            Dim Codigo As New ArrayList
            Dim _sql As String = "select MES,TOTAL,(SELECT ISNULL(sum(A.TOTAL),0) TOTAL FROM PAGOS_CAB a where a.CANCELADO = 'N' 
                     and year(A.FECHA_CREACION) = YEAR(SYSDATETIME()) AND MONTH(A.FECHA_CREACION) = num) EGRESO,
                     (SELECT ISNULL(sum(A.TOTAL),0) TOTAL FROM RECIBOS_CAB a where a.CANCELADO = 'N' 
                     and year(A.FECHA_CREACION) = YEAR(SYSDATETIME()) AND MONTH(A.FECHA_CREACION) = num) INGRESO
					  from INGRESO_NETO"
            _sqldataAdap = New SqlDataAdapter(_sql, _Conexion)
            Dim sqlTable As New DataTable

            _sqldataAdap.Fill(sqlTable)

            Me.Chart1.DataSource = sqlTable

            ' Series 0 shows income, series 1 expenses and series 2 TOTAL. The tooltip handler
            ' relies on this index order.
            Me.Chart1.Series(0).XValueMember = "MES"
            Me.Chart1.Series(0).YValueMembers = "INGRESO"

            Me.Chart1.Series(1).XValueMember = "MES"
            Me.Chart1.Series(1).YValueMembers = "EGRESO"

            Me.Chart1.Series(2).XValueMember = "MES"
            Me.Chart1.Series(2).YValueMembers = "TOTAL"
            ' Recomputes the axis scale for the newly bound values.
            Me.Chart1.ResetAutoValues()
        Catch ex As Exception
            mensajeError(ex)
        End Try

        ' Fill returns the connection in the state it found it, so the connection opened above
        ' must still be closed here.
        _Conexion.Close()
    End Sub

    ''' <summary>
    ''' The inner query takes the five clients with the highest receipt totals. The outer ORDER BY
    ''' re-sorts them ascending, so the largest is bound last. No receipts means empty lists and a
    ''' chart with no points.
    ''' </summary>
    Private Sub RETORNA_VALORES_TOP_CLIENTE()
        Try
            OpenConexion()
            Dim Cliente As New ArrayList
            Dim Codigo As New ArrayList
            Dim _sql As String = "SELECT  * FROM(
                    SELECT TOP 5 SUM(isnull(a.TOTAL,0)) SUMA,A.CLIENTE FROM RECIBOS_CAB a where a.CANCELADO = 'N'
                    GROUP BY A.CLIENTE order by SUM(isnull(a.TOTAL,0)) desc) AS A ORDER BY A.SUMA"

            _SQLCOMANND = New SqlCommand(_sql, _Conexion)
            _SQLREADER = _SQLCOMANND.ExecuteReader

            While _SQLREADER.Read
                Cliente.Add(_SQLREADER(1))
                ' Column 1 is the client (X) and column 0 the sum (Y). Decimal.Parse goes through
                ' the value's text form, so it depends on the current culture's number format.
                Codigo.Add(Decimal.Parse(_SQLREADER(0)))
            End While


            Me.Cliente5.Series(0).Points.DataBindXY(Cliente, Codigo)
            Me.Cliente5.Series(0).IsValueShownAsLabel = True
            Me.Cliente5.Series(0).LabelFormat = "N0"

        Catch ex As Exception
            mensajeError(ex)
        End Try

        If _SQLREADER IsNot Nothing Then _SQLREADER.Close()
        _Conexion.Close()
    End Sub


    Private Sub RETORNA_VALORES_TOP_ARTICULOS()
        Try
            OpenConexion()
            Dim Cliente As New ArrayList
            Dim Codigo As New ArrayList
            ' Top five article codes by quantity on uncancelled sales, again bound smallest to
            ' largest.
            Dim _sql As String = "SELECT * FROM(select top 5 sum(A.CANTIDAD)SUMA,A.COD_ARTICULO from VENTA_DET A JOIN VENTA_CAB B ON A.ID_FAC = B.ID 
              WHERE B.CANCELADO = 'N' GROUP BY A.COD_ARTICULO order by sum(A.CANTIDAD) desc) AS A ORDER BY A.SUMA"

            _SQLCOMANND = New SqlCommand(_sql, _Conexion)
            _SQLREADER = _SQLCOMANND.ExecuteReader

            While _SQLREADER.Read
                Cliente.Add(_SQLREADER(1))
                Codigo.Add(Decimal.Parse(_SQLREADER(0)))
            End While


            Me.Articulos.Series(0).Points.DataBindXY(Cliente, Codigo)

        Catch ex As Exception
            mensajeError(ex)
        End Try

        If _SQLREADER IsNot Nothing Then _SQLREADER.Close()
        _Conexion.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Reruns every KPI and chart query, opening and closing the connection once per query.
        VALORES_DASHBOAR()
    End Sub

    ''' <summary>
    ''' Chooses the series by its ToString text. Any series other than the two named ones falls to
    ''' the last branch, which highlights series 1 (expenses).
    ''' </summary>
    Private Sub Chart1_GetToolTipText(sender As Object, e As DataVisualization.Charting.ToolTipEventArgs) Handles Chart1.GetToolTipText

        If (e.HitTestResult.ChartElementType = DataVisualization.Charting.ChartElementType.DataPoint) Then
            'and then I check for the series name
            If e.HitTestResult.Series.ToString = "Series-ingreso Neto" Then
                muesta_valor_grafico(2, 1, 0)
            ElseIf e.HitTestResult.Series.ToString = "Series-ingreso" Then
                muesta_valor_grafico(0, 1, 2)
            Else
                muesta_valor_grafico(1, 2, 0)

            End If
        Else
            ' When the pointer is not on a data point, labels and highlight borders are cleared on
            ' all three series.
            Me.Chart1.Series(0).IsValueShownAsLabel = False
            Me.Chart1.Series(0).LabelFormat = ""
            Me.Chart1.Series(1).IsValueShownAsLabel = False
            Me.Chart1.Series(1).LabelFormat = ""
            Me.Chart1.Series(2).IsValueShownAsLabel = False
            Me.Chart1.Series(2).LabelFormat = ""
            Me.Chart1.Series(0).BorderColor = Nothing
            Me.Chart1.Series(1).BorderColor = Nothing
            Me.Chart1.Series(2).BorderColor = Nothing

        End If
    End Sub
    ''' <summary>
    ''' Gives one series N0 value labels and an aqua border and clears the other two. All three must
    ''' be distinct indexes from 0 to 2 to cover every series.
    ''' </summary>
    Private Sub muesta_valor_grafico(ByVal truee As Integer, ByVal fals1 As Integer, ByVal fals2 As Integer)

        Me.Chart1.Series(truee).IsValueShownAsLabel = True
        Me.Chart1.Series(truee).LabelFormat = "N0"
        Me.Chart1.Series(truee).BorderColor = System.Drawing.Color.Aqua
        Me.Chart1.Series(fals1).IsValueShownAsLabel = False
        Me.Chart1.Series(fals1).LabelFormat = ""
        Me.Chart1.Series(fals1).BorderColor = Nothing
        Me.Chart1.Series(fals2).IsValueShownAsLabel = False
        Me.Chart1.Series(fals2).LabelFormat = ""
        Me.Chart1.Series(fals2).BorderColor = Nothing
    End Sub

    Private Sub pnlPri_Paint(sender As Object, e As PaintEventArgs) Handles pnlPri.Paint

    End Sub

    Private Sub LinkIng_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkIng.LinkClicked
        ' Each link opens frmQuerys modally with a fixed SELECT, and the call returns only when
        ' the dialog closes.
        Dim _QUERY As New frmQuerys("select * from INGRESO_DIA")
        _QUERY.ShowDialog()
    End Sub

    Private Sub LinkEgr_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkEgr.LinkClicked
        Dim _QUERY As New frmQuerys("select * from EGRESO_DIA")
        _QUERY.ShowDialog()
    End Sub

    Private Sub Linkstock_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Linkstock.LinkClicked
        Dim _QUERY As New frmQuerys("select * from STOCK_BAJO")
        _QUERY.ShowDialog()
    End Sub

    Private Sub LinkApagar_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkApagar.LinkClicked
        Dim _QUERY As New frmQuerys("select * from FACTURA_A_PAGAR")
        _QUERY.ShowDialog()
    End Sub

    Private Sub Linkacobr_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Linkacobr.LinkClicked
        Dim _QUERY As New frmQuerys("select * from FACTURA_A_COBRAR")
        _QUERY.ShowDialog()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' transition stops Timer2, so this tick runs only once after Load starts the timer.
        transition()
    End Sub
End Class
