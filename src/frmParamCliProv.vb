''' <summary>
''' Lets the user pick a client or provider code and opens an A4 report for it. The constructor
''' stores the mode letter, and "P" relabels the filter label. The search button fills txtcli from a
''' listacliente list whose query filters by mode, and the open button passes txtcli and "PRO" or
''' "CLI" to frmReportes_A4, calling carga_formulario before showing it. Load applies the saved
''' theme colours.
''' </summary>
Public Class frmParamCliProv
    Private _TIPO As String
    Public Sub New(ByVal tipo As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _TIPO = tipo
        Me.VALORES()
    End Sub

    Private Sub VALORES()
        Try
            ' Only "P" changes the label; any other mode keeps the designer text.
            If _TIPO = "P" Then
                Me.LBLFIL.Text = "Proveedor"

            End If

        Catch ex As Exception
            mensajeError(ex)
        End Try
    End Sub

    Private Sub btnopen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnopen.Click

        Cursor.Current = Cursors.WaitCursor


        If _TIPO = "P" Then

            Dim f As New frmReportes_A4(Me.txtcli.Text, "PRO")
            f.carga_formulario()

            f.ShowDialog()
            f.Dispose()

        Else

            Dim f As New frmReportes_A4(Me.txtcli.Text, "CLI")
            f.carga_formulario()

            f.ShowDialog()
            f.Dispose()

        End If

        Cursor.Current = Cursors.Default

    End Sub

    Private Sub btnbusca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbusca.Click

        If _TIPO = "C" Then

            ' ORDER BY 2 sorts clients by NOMBRE; the provider query below has no ordering.
            Dim f As New listacliente("Select  a.ID,NOMBRE,A.DIRECCION,A.CIUDAD FROM CLIENTES A WHERE a.TIPO = 'C' ORDER BY 2", "C")
            Me.AddOwnedForm(f)
            f.ShowDialog()
            ' The code is copied only when _CLOS is False; otherwise txtcli keeps its previous
            ' value.
            If f._CLOS = False Then
                txtcli.Text = f._CODIGO
            End If


        Else
            Dim f As New listacliente("select ID,NOMBRE,DIRECCION,CIUDAD from CLIENTES WHERE TIPO = 'P'", "P")

            Me.AddOwnedForm(f)
            f.ShowDialog()
            If f._CLOS = False Then
                txtcli.Text = f._CODIGO
            End If


        End If


    End Sub

    Private Sub closep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closep.Click
        Me.Close()

    End Sub

    Private Sub frmParamCliProv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TEMA()

    End Sub

    Private Sub TEMA()

        ' Any other theme value leaves the designer colours.
        If My.Settings.tema = "PURPLE" Then

            Me.BunifuSeparator1.LineColor = PURPLE
            Me.btnopen.BackColor = PURPLE

        ElseIf My.Settings.tema = "OSCURO" Then

            Me.BunifuSeparator1.LineColor = OSCURO
            Me.btnopen.BackColor = OSCURO
        End If


    End Sub
End Class
