' Stands in for Microsoft Excel's interop library (Microsoft.Office.Interop.Excel): the members
' that the migration screen calls, kept in memory and read from and written to real .xlsx files
' through the MiniExcel package.
Imports MiniExcelLibs
Imports MiniExcelLibs.OpenXml

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        ' The cells of the active sheet of the active (last added or opened) workbook.
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Workbooks.Books.Last().ActiveSheet, 1, 1, 1048576, 16384)
            End Get
        End Property

        ' Closes every workbook still open, unsaved.
        Public Sub Quit()
            Workbooks.Books.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Books As New List(Of Workbook)

        Public Function Add() As Workbook
            Dim libro As New Workbook(Me)
            libro.Sheets.Add(New Worksheet("Hoja1"))
            Books.Add(libro)
            Return libro
        End Function

        Public Function Open(Filename As String) As Workbook
            Dim libro As New Workbook(Me)
            For Each nombre In MiniExcel.GetSheetNames(Filename)
                Dim hoja As New Worksheet(nombre)
                Dim fila As Integer = 0
                For Each row As IDictionary(Of String, Object) In MiniExcel.Query(Filename, False, nombre)
                    fila += 1
                    For Each celda In row
                        If celda.Value IsNot Nothing Then hoja.Values((fila, Worksheet.ColumnNumber(celda.Key))) = celda.Value
                    Next
                Next
                libro.Sheets.Add(hoja)
            Next
            Books.Add(libro)
            Return libro
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Sheets As New List(Of Worksheet)
        Private ReadOnly Owner As Workbooks

        Friend Sub New(owner As Workbooks)
            Me.Owner = owner
        End Sub

        Public ReadOnly Property Worksheets(index As Integer) As Worksheet
            Get
                Return Sheets(index - 1)
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return Sheets(0)
            End Get
        End Property

        ' Each sheet is written from A1 to its last used cell, so every cell keeps its address.
        Public Sub SaveAs(Filename As String)
            Dim libro As New DataSet
            For Each hoja In Sheets
                Dim tabla = libro.Tables.Add(hoja.Name)
                Dim usado = hoja.UsedRange
                For c = 1 To usado.Col2
                    tabla.Columns.Add(c.ToString, GetType(Object))
                Next
                For f = 1 To usado.Row2
                    Dim fila = tabla.Rows.Add()
                    For c = 1 To usado.Col2
                        Dim v As Object = Nothing
                        If hoja.Values.TryGetValue((f, c), v) Then fila(c - 1) = v
                    Next
                Next
            Next
            ' Plain cells as Excel writes them: no table style, filter or frozen row.
            Dim config As New OpenXmlConfiguration With {.TableStyles = TableStyles.None, .AutoFilter = False, .FreezeRowCount = 0,
                .FastMode = True, .EnableAutoWidth = Sheets.Exists(Function(h) h.AutoFit)}
            MiniExcel.SaveAs(Filename, libro, printHeader:=False, configuration:=config)
        End Sub

        ' Closes without saving; SaveChanges is accepted as Excel takes it.
        Public Sub Close(Optional SaveChanges As Object = Nothing)
            Owner.Books.Remove(Me)
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Name As String
        Friend ReadOnly Values As New Dictionary(Of (Integer, Integer), Object)
        Friend AutoFit As Boolean

        Friend Sub New(name As String)
            Me.Name = name
        End Sub

        ' "A" is 1, "Z" 26, "AA" 27.
        Friend Shared Function ColumnNumber(letras As String) As Integer
            Dim n As Integer = 0
            For Each l In letras.ToUpperInvariant()
                n = n * 26 + AscW(l) - AscW("A"c) + 1
            Next
            Return n
        End Function

        ' A single cell's address such as "B12".
        Public ReadOnly Property Range(Cell1 As String) As Range
            Get
                Dim letras = Cell1.TrimEnd("0123456789".ToCharArray())
                Dim fila = Integer.Parse(Cell1.Substring(letras.Length))
                Dim col = ColumnNumber(letras)
                Return New Range(Me, fila, col, fila, col)
            End Get
        End Property

        ' From the first to the last row and column that hold a value; A1 on an empty sheet.
        Public ReadOnly Property UsedRange As Range
            Get
                If Values.Count = 0 Then Return New Range(Me, 1, 1, 1, 1)
                Return New Range(Me, Values.Keys.Min(Function(k) k.Item1), Values.Keys.Min(Function(k) k.Item2),
                                 Values.Keys.Max(Function(k) k.Item1), Values.Keys.Max(Function(k) k.Item2))
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Me, 1, 1, 1048576, 16384)
            End Get
        End Property
    End Class

    Public Class Range
        Private ReadOnly Sheet As Worksheet
        Friend ReadOnly Row1, Col1, Row2, Col2 As Integer
        Private ReadOnly ByRows As Boolean

        Friend Sub New(sheet As Worksheet, row1 As Integer, col1 As Integer, row2 As Integer, col2 As Integer, Optional byRows As Boolean = False)
            Me.Sheet = sheet
            Me.Row1 = row1
            Me.Col1 = col1
            Me.Row2 = row2
            Me.Col2 = col2
            Me.ByRows = byRows
        End Sub

        ' Cells(row, column) = value, counted from the range's first cell. Nothing or DBNull
        ' empties the cell.
        Default Public WriteOnly Property Item(RowIndex As Integer, ColumnIndex As Integer) As Object
            Set(value As Object)
                Dim celda = (Row1 + RowIndex - 1, Col1 + ColumnIndex - 1)
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    Sheet.Values.Remove(celda)
                Else
                    Sheet.Values(celda) = value
                End If
            End Set
        End Property

        ' The value of the range's first cell; Nothing when it is empty.
        Public ReadOnly Property Value As Object
            Get
                Dim v As Object = Nothing
                Sheet.Values.TryGetValue((Row1, Col1), v)
                Return v
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Sheet, Row1, Col1, Row2, Col2, True)
            End Get
        End Property

        ' Rows.Count is the number of rows; any other range counts its cells.
        Public ReadOnly Property Count As Integer
            Get
                If ByRows Then Return Row2 - Row1 + 1
                Return (Row2 - Row1 + 1) * (Col2 - Col1 + 1)
            End Get
        End Property

        ' Widths are fitted to the contents when the workbook is saved.
        Public Sub AutoFit()
            Sheet.AutoFit = True
        End Sub
    End Class
End Namespace
