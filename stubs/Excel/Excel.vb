' A stand-in for Microsoft.Office.Interop.Excel (Excel's COM automation), for HCPdll's development
' and tests: no COM and no Excel. It keeps the cells it is given, and when UserControl is set to True
' it writes each workbook's active sheet to <temp>\<workbook name>.csv and prints that file's path.

''' <summary>Excel itself; New starts an empty instance.</summary>
Public Class Application
    Private _userControl As Boolean
    Public Property Visible As Boolean
    Public ReadOnly Property Workbooks As New Workbooks

    ''' <summary>Set to True when the workbooks are handed to the user: each is saved as CSV then.</summary>
    Public Property UserControl As Boolean
        Get
            Return _userControl
        End Get
        Set(value As Boolean)
            _userControl = value
            If value Then
                For Each book In Workbooks.Books
                    Console.WriteLine(book.SaveCsv())
                Next
            End If
        End Set
    End Property
End Class

Public Class Workbooks
    Friend ReadOnly Books As New List(Of Workbook)

    ''' <summary>A new workbook named Book1, Book2, ... with one empty sheet.</summary>
    Public Function Add() As Workbook
        Dim book As New Workbook With {.Name = "Book" & (Books.Count + 1)}
        Books.Add(book)
        Return book
    End Function
End Class

Public Class Workbook
    Public Property Name As String
    Public ReadOnly Property ActiveSheet As New Worksheet

    ''' <summary>Writes the active sheet to the temp folder as Name.csv; returns the full path.</summary>
    Friend Function SaveCsv() As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Name & ".csv")
        IO.File.WriteAllText(path, ActiveSheet.ToCsv())
        Return path
    End Function
End Class

Public Class Worksheet
    Private ReadOnly _cells As New Dictionary(Of (Integer, Integer), Range)
    Public Property Name As String = "Sheet1"

    ''' <summary>The cell at row, column (both from 1); made on first use.</summary>
    Public ReadOnly Property Cells(row As Integer, column As Integer) As Range
        Get
            Dim cell As Range = Nothing
            If Not _cells.TryGetValue((row, column), cell) Then
                cell = New Range
                _cells((row, column)) = cell
            End If
            Return cell
        End Get
    End Property

    ''' <summary>Rows 1..last, columns 1..last of the cells that hold a value; RFC 4180 quoting.</summary>
    Friend Function ToCsv() As String
        Dim lastRow = 0, lastCol = 0
        For Each kv In _cells
            If kv.Value.Value IsNot Nothing Then
                lastRow = Math.Max(lastRow, kv.Key.Item1)
                lastCol = Math.Max(lastCol, kv.Key.Item2)
            End If
        Next
        Dim sb As New Text.StringBuilder
        For r = 1 To lastRow
            For c = 1 To lastCol
                If c > 1 Then sb.Append(","c)
                Dim cell As Range = Nothing
                If _cells.TryGetValue((r, c), cell) Then
                    Dim text = Convert.ToString(cell.Value, Globalization.CultureInfo.InvariantCulture)
                    If text.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
                        text = """" & text.Replace("""", """""") & """"
                    End If
                    sb.Append(text)
                End If
            Next
            sb.Append(ControlChars.CrLf)
        Next
        Return sb.ToString()
    End Function
End Class

''' <summary>One cell: its value and its font.</summary>
Public Class Range
    Public Property Value As Object
    Public ReadOnly Property Font As New Font
End Class

Public Class Font
    ''' <summary>Kept only to be read back; a CSV file has no bold.</summary>
    Public Property Bold As Boolean
End Class
