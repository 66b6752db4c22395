' Stand-in for Excel's automation object, for machines with no Excel and no COM. It is not Excel:
' CreateObject("Excel.Application") finds this class by its ProgId, and it holds only the members
' that Form1 calls. The workbook itself is read and written by ClosedXML.
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel

<ProgId("Excel.Application")>
Public Class ExcelApplication

    Public ReadOnly Property Workbooks As New ExcelWorkbooks
    Public Property ActiveSheet As ExcelWorksheet

    ''' <summary>The workbook opened last; Form1 calls its Save.</summary>
    Public ReadOnly Property ActiveWorkbook As XLWorkbook
        Get
            Return Workbooks.Active
        End Get
    End Property

    ''' <summary>A sheet of the workbook opened last, as Excel's Worksheets of the active workbook.</summary>
    Public Function Worksheets(ByVal name As String) As ExcelWorksheet
        Return New ExcelWorksheet(Me, Workbooks.Active.Worksheet(name))
    End Function

    ''' <summary>Ends the application, closing what is still open.</summary>
    Public Sub Quit()
        Workbooks.Close()
    End Sub

End Class

Public Class ExcelWorkbooks

    Private ReadOnly books As New List(Of XLWorkbook)

    Friend ReadOnly Property Active As XLWorkbook
        Get
            Return books(books.Count - 1)
        End Get
    End Property

    ''' <summary>Opens the existing workbook at path; a missing file is an error, as in Excel.</summary>
    Public Sub Open(ByVal path As String)
        books.Add(New XLWorkbook(path))
    End Sub

    ''' <summary>Closes every open workbook; changes that were not saved are lost.</summary>
    Public Sub Close()
        For Each book In books
            book.Dispose()
        Next
        books.Clear()
    End Sub

End Class

Public Class ExcelWorksheet

    Private ReadOnly app As ExcelApplication
    Private ReadOnly sheet As IXLWorksheet

    Friend Sub New(ByVal app As ExcelApplication, ByVal sheet As IXLWorksheet)
        Me.app = app
        Me.sheet = sheet
    End Sub

    Public Sub Activate()
        app.ActiveSheet = Me
    End Sub

    Public Function Cells(ByVal row As Integer, ByVal column As Integer) As ExcelRange
        Return New ExcelRange(sheet.Cell(row, column))
    End Function

End Class

Public Class ExcelRange

    Private ReadOnly cell As IXLCell

    Friend Sub New(ByVal cell As IXLCell)
        Me.cell = cell
    End Sub

    Public WriteOnly Property Value As Object
        Set(ByVal x As Object)
            cell.Value = XLCellValue.FromObject(x)
        End Set
    End Property

End Class
