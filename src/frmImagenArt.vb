' Shows an item's image, description and price: the constructor looks up a file named after the
' code, slides the picture into place, then fills the text fields.
Imports Transitions

Public Class frmImagenArt
    Private Sub closep_Click(sender As Object, e As EventArgs) Handles closep.Click
        Me.Close()
    End Sub

    Sub New(cod As String, des As String, pre As Integer)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Busca_IMG(cod, des, pre)
    End Sub

    Private Sub Busca_IMG(cod As String, des As String, pre As Integer)

        ' Each match overwrites ImageLocation, so with several matches the last file found is
        ' shown.
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Settings.imgPath, FileIO.SearchOption.SearchAllSubDirectories, cod & ".*")
            picIMG.ImageLocation = foundFile
        Next

        If picIMG.ImageLocation = "" Then picIMG.Image = My.Resources.imagen_no_disponible

        Dim t As New Transition(New TransitionType_Linear(700))

        ' Reset to the top so the 700 ms linear transition slides it down to 39.
        picIMG.Top = 0
        t.add(picIMG, "Top", 39)
        t.run()

        txtdes.Text = des
        lblPre.Text = FormatNumber(pre, 0)
    End Sub

End Class
