' Shows one of several Crystal Reports in an embedded viewer, choosing the report by the type code
' given to the constructor and filling its parameters from the constructor's value or from the
' public desde and hasta fields. The caller builds the form, sets desde and hasta when needed, and
' then calls carga_formulario. Each report document shown is closed and disposed once it is
' replaced or when the form closes.
Imports CrystalDecisions.CrystalReports.Engine
Public Class frmReportes_A4
    Public desde As String
    Public hasta As String
    Public tipoo As String
    Public value As String
    ''' <summary>
    ''' Theming runs after InitializeComponent because it recolours the separator, which only exists
    ''' once the designer controls are built.
    ''' </summary>
    Sub New(ByVal VALOR As String, ByVal tipo As String)
        InitializeComponent()
        TEMA()
        value = VALOR
        tipoo = tipo
    End Sub

    Private Sub TEMA()
        If My.Settings.tema = "PURPLE" Then
            BunifuSeparator1.LineColor = PURPLE
        ElseIf My.Settings.tema = "OSCURO" Then
            BunifuSeparator1.LineColor = OSCURO
        End If
    End Sub
    ''' <summary>
    ''' Every report gets the same database logon from the application settings before its
    ''' parameters are set.
    ''' </summary>
    Sub carga_formulario()
        ' The current source is kept so it can be released after a new report has taken its place.
        Dim anterior As Object = ReportViewA4.ReportSource
        ReportViewA4.Refresh()
        ' The type code picks the report, for example "CAJA" with value "12" shows
        ' control_ingreso_dia with caja set to 12.
        If tipoo = "CAJA" Then
            Dim rp As New control_ingreso_dia
            rp.SetDatabaseLogon(My.Settings.user, My.Settings.pass, My.Settings.server, My.Settings.database)
            ' Integer.Parse throws if the value is empty or not a whole number, so "CAJA" needs a
            ' numeric value.
            rp.SetParameterValue("caja", Integer.Parse(value))
            ReportViewA4.ReportSource = rp
        ElseIf tipoo = "INV" Then
            Dim rp As New ListadoArticulo
            rp.SetDatabaseLogon(My.Settings.user, My.Settings.pass, My.Settings.server, My.Settings.database)
            ' An empty value is swapped for a fixed placeholder so the parameter is never left
            ' unset.
            If value <> "" Then
                rp.SetParameterValue("CATEGORIA", value)
            Else
                rp.SetParameterValue("CATEGORIA", "x")
            End If
            ' This is the only difference between "INV" and "INV2", which passes "T" here.
            rp.SetParameterValue("Sbajo", "F")
            ReportViewA4.ReportSource = rp
        ElseIf tipoo = "INV2" Then
            Dim rp As New ListadoArticulo
            rp.SetDatabaseLogon(My.Settings.user, My.Settings.pass, My.Settings.server, My.Settings.database)
            If value <> "" Then
                rp.SetParameterValue("CATEGORIA", value)
            Else
                rp.SetParameterValue("CATEGORIA", "x")
            End If
            rp.SetParameterValue("Sbajo", "T")
            ReportViewA4.ReportSource = rp
        ElseIf tipoo = "CLI" Then
            Dim rp As New saldoCliente
            rp.SetDatabaseLogon(My.Settings.user, My.Settings.pass, My.Settings.server, My.Settings.database)
            If value <> "" Then
                rp.SetParameterValue("@CLIENTE", value)
            Else
                rp.SetParameterValue("@CLIENTE", "y")
            End If
            ReportViewA4.ReportSource = rp
        ElseIf tipoo = "PRO" Then
            Dim rp As New saldoProveedor
            rp.SetDatabaseLogon(My.Settings.user, My.Settings.pass, My.Settings.server, My.Settings.database)
            If value <> "" Then
                rp.SetParameterValue("cliente", value)
            Else
                rp.SetParameterValue("cliente", "y")
            End If
            ReportViewA4.ReportSource = rp
        ElseIf tipoo = "RESUM" Then
            Dim rp As New Resumen_de_movimiento
            rp.SetDatabaseLogon(My.Settings.user, My.Settings.pass, My.Settings.server, My.Settings.database)
            ' These period reports read desde and hasta, so the caller must set them before
            ' calling this method.
            rp.SetParameterValue("desde", desde)
            rp.SetParameterValue("hasta", hasta)
            ReportViewA4.ReportSource = rp
        ElseIf tipoo = "VENPER" Then
            Dim rp As New Resumen_Venta_por_periodo
            rp.SetDatabaseLogon(My.Settings.user, My.Settings.pass, My.Settings.server, My.Settings.database)
            rp.SetParameterValue("fechad", desde)
            rp.SetParameterValue("fechah", hasta)
            ReportViewA4.ReportSource = rp
        ElseIf tipoo = "COMPER" Then
            Dim rp As New Resumen_gastos_por_periodo
            rp.SetDatabaseLogon(My.Settings.user, My.Settings.pass, My.Settings.server, My.Settings.database)
            rp.SetParameterValue("fechad", desde)
            rp.SetParameterValue("fechah", hasta)
            ReportViewA4.ReportSource = rp
        ElseIf tipoo = "ARTV" Then
            Dim rp As New V_articulo_por_periodo
            rp.SetDatabaseLogon(My.Settings.user, My.Settings.pass, My.Settings.server, My.Settings.database)
            rp.SetParameterValue("fechad", desde)
            rp.SetParameterValue("fechah", hasta)
            ReportViewA4.ReportSource = rp
        End If
        ' An unknown type code leaves the old source in place, and this check keeps it open.
        If ReportViewA4.ReportSource IsNot anterior Then
            cerrar_reporte(anterior)
        End If
    End Sub

    Private Sub cerrar_reporte(ByVal rpt As Object)
        ' TryCast gives Nothing for an empty source or any other object type, and those cases are
        ' skipped.
        Dim doc As ReportDocument = TryCast(rpt, ReportDocument)
        If doc IsNot Nothing Then
            doc.Close()
            doc.Dispose()
        End If
    End Sub

    Private Sub frmReportes_A4_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dim actual As Object = ReportViewA4.ReportSource
        ' The viewer is detached first so it no longer refers to the document that is about to be
        ' disposed.
        ReportViewA4.ReportSource = Nothing
        cerrar_reporte(actual)
    End Sub

    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Me.Close()
    End Sub
End Class
