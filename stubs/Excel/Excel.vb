' Stand-in for Microsoft Excel's automation interface (Microsoft.Office.Interop.Excel): Excel and
' COM can't be had here. It holds only the members that ExcelDaten (src/Form1.Ausgabe.vb) calls; NPOI
' reads the .xls workbook, writes the cells and saves it back to its path.
Imports System.IO
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util

Public Class ApplicationClass
    Public Property Visible As Boolean
    Public ReadOnly Property Workbooks As New Workbooks

    Public Sub Quit()
    End Sub
End Class

Public Class Workbooks
    Public Function Open(ByVal Filename As String) As Workbook
        Return New Workbook(Filename)
    End Function
End Class

Public Class Workbook
    Private ReadOnly Pfad As String
    Private ReadOnly Mappe As HSSFWorkbook
    Public ReadOnly Property Worksheets As Sheets

    Friend Sub New(ByVal Filename As String)
        Pfad = Filename
        Using Datei As New FileStream(Filename, FileMode.Open, FileAccess.Read)
            Mappe = New HSSFWorkbook(Datei)
        End Using
        Worksheets = New Sheets(Mappe)
    End Sub

    Public Sub Save()
        Using Datei As New FileStream(Pfad, FileMode.Create, FileAccess.Write)
            Mappe.Write(Datei)
        End Using
    End Sub

    ' Nothing is written here: only Save writes the file, whatever SaveChanges says.
    Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
        Mappe.Close()
    End Sub
End Class

Public Class Sheets
    Private ReadOnly Mappe As HSSFWorkbook

    Friend Sub New(ByVal Mappe As HSSFWorkbook)
        Me.Mappe = Mappe
    End Sub

    ' Counted from 1, as Excel does.
    Public ReadOnly Property Item(ByVal Index As Integer) As Worksheet
        Get
            Return New Worksheet(Mappe.GetSheetAt(Index - 1))
        End Get
    End Property
End Class

Public Class Worksheet
    Private ReadOnly Blatt As ISheet

    Friend Sub New(ByVal Blatt As ISheet)
        Me.Blatt = Blatt
    End Sub

    Public ReadOnly Property Range(ByVal Cell1 As String) As Range
        Get
            Dim Bezug As New CellReference(Cell1)
            Return New Range(Blatt, Bezug.Row, Bezug.Col)
        End Get
    End Property
End Class

Public Class Range
    Private ReadOnly Blatt As ISheet
    Private ReadOnly Zeile As Integer
    Private ReadOnly Spalte As Integer

    Friend Sub New(ByVal Blatt As ISheet, ByVal Zeile As Integer, ByVal Spalte As Integer)
        Me.Blatt = Blatt
        Me.Zeile = Zeile
        Me.Spalte = Spalte
    End Sub

    Public ReadOnly Property Offset(ByVal RowOffset As Integer, ByVal ColumnOffset As Integer) As Range
        Get
            Return New Range(Blatt, Zeile + RowOffset, Spalte + ColumnOffset)
        End Get
    End Property

    ' A number goes into the cell as a number, anything else as text.
    Public WriteOnly Property Value As Object
        Set(ByVal Wert As Object)
            Dim Reihe As IRow = If(Blatt.GetRow(Zeile), Blatt.CreateRow(Zeile))
            Dim Zelle As ICell = Reihe.GetCell(Spalte, MissingCellPolicy.CREATE_NULL_AS_BLANK)
            If TypeOf Wert Is String Then
                Zelle.SetCellValue(CStr(Wert))
            Else
                Zelle.SetCellValue(CDbl(Wert))
            End If
        End Set
    End Property
End Class
