' Stand-in for Microsoft Excel, which cannot be had here: CreateObject("Excel.Application") finds
' this class by its ProgId when ExcelStandIn.dll sits in the program's folder. It holds only what
' ClassCommon.ExpToExcel uses, keeps the cells it is given per worksheet, and writes each worksheet
' that holds cells to a CSV file in the folder named by PRINELIA_EXCEL_DIR (the temporary folder by
' default), so that the export can be read.
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("Excel.Application")>
Public Class ExcelApplication
    Public Property Visible As Boolean
    Public Property SheetsInNewWorkbook As Integer = 1
    Public ReadOnly Property Workbooks As New ExcelWorkbooks(Me)
    Friend Sheets As New List(Of ExcelWorksheet)
    Friend Active As ExcelWorksheet

    Public ReadOnly Property Worksheets(ByVal index As Integer) As ExcelWorksheet
        Get
            Return Sheets(index - 1)
        End Get
    End Property

    Public ReadOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As ExcelCell
        Get
            Return New ExcelCell(Active, row, column)
        End Get
    End Property
End Class

Public Class ExcelWorkbooks
    Private ReadOnly app As ExcelApplication

    Friend Sub New(ByVal app As ExcelApplication)
        Me.app = app
    End Sub

    Public Sub Add()
        Dim folder As String = Environment.GetEnvironmentVariable("PRINELIA_EXCEL_DIR")
        If String.IsNullOrEmpty(folder) Then folder = Path.GetTempPath()
        Directory.CreateDirectory(folder)
        Dim book As String = Path.Combine(folder, "PrineLia-" & Now.ToString("yyyyMMdd-HHmmss-fff"))
        app.Sheets.Clear()
        For i As Integer = 1 To app.SheetsInNewWorkbook
            app.Sheets.Add(New ExcelWorksheet(app, book & "-Sheet" & i & ".csv"))
        Next
        app.Active = app.Sheets(0)
    End Sub
End Class

Public Class ExcelWorksheet
    Private ReadOnly app As ExcelApplication
    Private ReadOnly file As String
    Private ReadOnly values As New SortedDictionary(Of Integer, SortedDictionary(Of Integer, Object))

    Friend Sub New(ByVal app As ExcelApplication, ByVal file As String)
        Me.app = app
        Me.file = file
    End Sub

    Public Sub [Select]()
        app.Active = Me
    End Sub

    Friend Function GetValue(ByVal row As Integer, ByVal column As Integer) As Object
        If values.ContainsKey(row) AndAlso values(row).ContainsKey(column) Then Return values(row)(column)
        Return Nothing
    End Function

    ''' <summary>
    ''' Keeps the value and writes the sheet again, rows 1 to the last used, columns 1 to the last
    ''' used, empty cells blank.
    ''' </summary>
    Friend Sub SetValue(ByVal row As Integer, ByVal column As Integer, ByVal value As Object)
        If Not values.ContainsKey(row) Then values(row) = New SortedDictionary(Of Integer, Object)
        values(row)(column) = value
        Dim lastColumn As Integer = values.Values.Max(Function(r) r.Keys.Max())
        Using w As New StreamWriter(file)
            For r As Integer = 1 To values.Keys.Max()
                Dim fields As New List(Of String)
                For c As Integer = 1 To lastColumn
                    Dim text As String = Convert.ToString(GetValue(r, c))
                    If text.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then text = """" & text.Replace("""", """""") & """"
                    fields.Add(text)
                Next
                w.WriteLine(String.Join(",", fields))
            Next
        End Using
    End Sub
End Class

Public Class ExcelCell
    Private ReadOnly sheet As ExcelWorksheet
    Private ReadOnly row, column As Integer

    Friend Sub New(ByVal sheet As ExcelWorksheet, ByVal row As Integer, ByVal column As Integer)
        Me.sheet = sheet
        Me.row = row
        Me.column = column
    End Sub

    Public Property Value As Object
        Get
            Return sheet.GetValue(row, column)
        End Get
        Set(ByVal v As Object)
            sheet.SetValue(row, column, v)
        End Set
    End Property
End Class
