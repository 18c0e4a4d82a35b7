' Stand-in for Excel's automation server (outside code that can't be had here). It keeps only what
' Form5 calls late-bound: Visible, Workbooks.Add/Open/Close, Worksheets(i), Cells(row, column).Value
' and Quit. A workbook (.xlsx or .xls) is read for real through the ExcelDataReader package.
Imports System.Runtime.InteropServices
Imports ExcelDataReader

<ProgId("Excel.Application")>
Public Class Application
    Public Property Visible As Boolean
    Public ReadOnly Property Workbooks As New Workbooks

    ' A cell of the active sheet: the first sheet of the workbook opened last.
    Public Function Cells(ByVal row As Integer, ByVal column As Integer) As Range
        Return Workbooks.Active.Worksheets(1).Cells(row, column)
    End Function

    Public Sub Quit()
        Workbooks.Close()
    End Sub
End Class

Public Class Workbooks
    Private ReadOnly books As New List(Of Workbook)

    Friend ReadOnly Property Active As Workbook
        Get
            Return books(books.Count - 1)
        End Get
    End Property

    ' A new, empty workbook with one sheet.
    Public Function Add() As Workbook
        Dim book As New Workbook(New DataSet())
        book.Data.Tables.Add()
        books.Add(book)
        Return book
    End Function

    Public Function Open(ByVal filename As String) As Workbook
        Using stream = IO.File.Open(filename, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite),
              reader = ExcelReaderFactory.CreateReader(stream)
            Dim data As New DataSet()
            Do
                Dim sheet = data.Tables.Add()
                For c = 1 To reader.FieldCount
                    sheet.Columns.Add()
                Next
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    sheet.Rows.Add(values)
                End While
            Loop While reader.NextResult()
            books.Add(New Workbook(data))
        End Using
        Return Active
    End Function

    Public Sub Close()
        books.Clear()
    End Sub
End Class

Public Class Workbook
    Friend ReadOnly Data As DataSet

    Friend Sub New(ByVal data As DataSet)
        Me.Data = data
    End Sub

    ' Sheets are numbered from 1.
    Public Function Worksheets(ByVal index As Integer) As Worksheet
        Return New Worksheet(Data.Tables(index - 1))
    End Function
End Class

Public Class Worksheet
    Private ReadOnly table As DataTable

    Friend Sub New(ByVal table As DataTable)
        Me.table = table
    End Sub

    ' Rows and columns are numbered from 1; a cell outside the used area is empty.
    Public Function Cells(ByVal row As Integer, ByVal column As Integer) As Range
        If row > table.Rows.Count OrElse column > table.Columns.Count Then Return New Range(Nothing)
        Dim value = table.Rows(row - 1)(column - 1)
        Return New Range(If(TypeOf value Is DBNull, Nothing, value))
    End Function
End Class

Public Class Range
    Public ReadOnly Property Value As Object

    Friend Sub New(ByVal value As Object)
        Me.Value = value
    End Sub
End Class
