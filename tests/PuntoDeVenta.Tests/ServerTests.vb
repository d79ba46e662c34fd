''' <summary>The program's own queries as the database server answers them: rights and errors.</summary>
Public Class ServerTests
    <Fact>
    Public Sub RightsAreReadForTheLoggedInUserAndAreNoneForAnUnknownOne()
        Ui.Login()
        Try
            ' Three "Y" entries are what the logged-in admin holds for frmVentasC. A user name
            ' found nowhere gets "N" in each of the same three slots, and no message is shown for
            ' it.
            Assert.Equal({"Y", "Y", "Y"}, Rights("frmVentasC"))
            Usuario = Ui.Unique("nadie")
            Assert.Equal({"N", "N", "N"}, Rights("frmVentasC"))
            Assert.Empty(Ui.Messages)
        Finally
            ' Usuario is shared by every later test, so it is set back to "admin" even when an
            ' assertion above fails.
            Usuario = "admin"
        End Try
    End Sub

    <Fact>
    Public Sub FailingStatementShowsTheServersMessage()
        Ui.Login()
        Dim f = CType(Given.OpenAdmin(Function(a) a.btnTimE), frmTimEmpresa)
        Dim serie = Ui.Unique("E")
        ' The first date, 31 February, is not a real date, so the server refuses the row when btnG
        ' saves it.
        f.griTimbrado.Rows.Add(Nothing, "FC", serie, "123", "001", "001", "31/02/" & Today.Year, "31/12/" & Today.Year, "1", "999", Nothing)
        f.btnG.PerformClick()
        Assert.Single(Ui.Messages)
        Assert.StartsWith("Error ObtenidoConversion failed when converting date and/or time from character string.", Ui.LastMessage())
        ' The refused statement leaves no SERIES_TIMBRADO row for this series.
        Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM SERIES_TIMBRADO WHERE SERIES = @p0", serie)))
    End Sub

    ''' <summary>
    ''' PERMISOS(form) is cast to an ArrayList, and each entry is turned into a string so that the
    ''' result compares by value with a plain array of letters.
    ''' </summary>
    Private Shared Function Rights(form As String) As String()
        Return CType(PERMISOS(form), ArrayList).Cast(Of Object)().Select(Function(v) CStr(v)).ToArray()
    End Function
End Class
