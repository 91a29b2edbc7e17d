' Stand-in for Excel's automation object (ProgId "Excel.Application"), which is Windows-only COM.
' CreateObject finds it by its ProgId. It holds the cells it is given and, when made visible,
' writes the sheet as tab-separated text to Book1.txt beside the program; formatting is dropped.
Imports System.Runtime.InteropServices

Namespace Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Private asCells As New Dictionary(Of Point, Range)

        Public ReadOnly Property Workbooks As New Workbooks

        Public ReadOnly Property Columns As New Columns

        ''' <summary>
        ''' Rows and columns start at 1, as in Excel.
        ''' </summary>
        Public Property Cells(ByVal row As Integer, ByVal col As Integer) As Object
            Get
                If row < 1 OrElse col < 1 Then Throw New ArgumentOutOfRangeException("row, col")
                Dim key As New Point(col, row)
                If Not asCells.ContainsKey(key) Then asCells(key) = New Range
                Return asCells(key)
            End Get
            Set(ByVal value As Object)
                Cells(row, col).Value = value
            End Set
        End Property

        Public WriteOnly Property Visible As Boolean
            Set(ByVal value As Boolean)
                If Not value Then Return
                Dim lastRow As Integer = 0
                Dim lastCol As Integer = 0
                For Each key As Point In asCells.Keys
                    lastRow = Math.Max(lastRow, key.Y)
                    lastCol = Math.Max(lastCol, key.X)
                Next
                Dim sheet As New System.Text.StringBuilder()
                For r As Integer = 1 To lastRow
                    Dim line As New List(Of String)
                    For c As Integer = 1 To lastCol
                        Dim cell As Range = Nothing
                        line.Add(If(asCells.TryGetValue(New Point(c, r), cell), Convert.ToString(cell.Value), ""))
                    Next
                    sheet.AppendLine(String.Join(vbTab, line))
                Next
                IO.File.WriteAllText(IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "Book1.txt"), sheet.ToString())
            End Set
        End Property
    End Class

    Public Class Workbooks
        Public Sub Add(ByVal Template As Object)
        End Sub
    End Class

    Public Class Columns
        Public Sub AutoFit()
        End Sub
    End Class

    Public Class Range
        Public Property Value As Object
        Public ReadOnly Property Font As New Font

        Public Sub BorderAround(ByVal LineStyle As Object)
        End Sub
    End Class

    Public Class Font
        Public Property Bold As Boolean
    End Class
End Namespace
