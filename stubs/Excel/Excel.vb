' Stand-in for Microsoft Excel's automation object (ProgId "Excel.Application"), used by WDay's log
' export (frm_Export.Exporta_Excel) where there is no Excel and no COM: CreateObject finds this class
' by its ProgId among the program's own assemblies. It keeps the values written into the cells, and
' Workbook.SaveAs writes them to the file name asked for as a plain text table: one line a row, the
' cells separated by tabs. Formatting (fonts, alignment, borders, merging, number format, AutoFit)
' is accepted and has no effect.

<ProgId("Excel.Application")>
Public Class Application
    ' 11 is the version whose workbooks frm_Export saves as .xls, the name spreadsheet programs also
    ' open as a tab-separated text table (a .xlsx must be a zip package).
    Public ReadOnly Property Version As String = "11"
    Public Property Visible As Boolean = False
    Public Property DisplayAlerts As Boolean = True
    Public ReadOnly Property Workbooks As New Workbooks
End Class

Public Class Workbooks
    Public Function Add() As Workbook
        Return New Workbook
    End Function
End Class

Public Class Workbook
    ' A new workbook holds one sheet.
    Private ReadOnly X_Sheets As New List(Of Worksheet) From {New Worksheet}

    Public ReadOnly Property Worksheets(ByVal Index As Integer) As Worksheet
        Get
            Return X_Sheets(Index - 1)
        End Get
    End Property

    ' Saves the first sheet as text, as Excel's "Text (Tab delimited)" format does, replacing a file
    ' of the same name.
    Public Sub SaveAs(ByVal Filename As String)
        Dim oSheet As Worksheet = X_Sheets(0)
        Dim sb As New StringBuilder
        For R As Integer = 1 To oSheet.X_Last_Row
            Dim X_Row(oSheet.X_Last_Col - 1) As String
            For C As Integer = 1 To oSheet.X_Last_Col
                X_Row(C - 1) = oSheet.Cell_Text(R, C)
            Next C
            sb.Append(String.Join(vbTab, X_Row) & vbCrLf)
        Next R
        File.WriteAllText(Filename, sb.ToString, Encoding.UTF8)
    End Sub
End Class

Public Class Worksheet
    Friend Const X_Max_Row As Integer = 1048576
    Friend Const X_Max_Col As Integer = 16384
    Private ReadOnly X_Values As New Dictionary(Of Long, Object)
    Friend X_Last_Row As Integer = 0
    Friend X_Last_Col As Integer = 0

    ' Cells is the range of the whole sheet; Cells(row, column) goes through its default Item.
    Public ReadOnly Property Cells As Range
        Get
            Return New Range(Me, 1, 1, X_Max_Row, X_Max_Col)
        End Get
    End Property

    ' Cell1 is an address such as "A1" or "A1:O1".
    Public ReadOnly Property Range(ByVal Cell1 As String) As Range
        Get
            Dim X_Part() As String = Cell1.Split(":"c)
            Dim X_First() As Integer = Address(X_Part(0))
            Dim X_Last() As Integer = Address(X_Part(X_Part.Length - 1))
            Return New Range(Me, X_First(0), X_First(1), X_Last(0), X_Last(1))
        End Get
    End Property

    ' "O12" gives {12, 15}: the letters are the column in base 26, the digits the row.
    Private Shared Function Address(ByVal X_Cell As String) As Integer()
        Dim X_Col As Integer = 0
        Dim I As Integer = 0
        X_Cell = X_Cell.Trim.Replace("$", "").ToUpperInvariant
        Do While I < X_Cell.Length AndAlso Char.IsLetter(X_Cell(I))
            X_Col = X_Col * 26 + (AscW(X_Cell(I)) - AscW("A"c) + 1)
            I = I + 1
        Loop
        Return New Integer() {CInt(X_Cell.Substring(I)), X_Col}
    End Function

    Friend Sub Set_Value(ByVal R As Integer, ByVal C As Integer, ByVal Value As Object)
        X_Values(CLng(R) * X_Max_Col + C) = Value
        If R > X_Last_Row Then X_Last_Row = R
        If C > X_Last_Col Then X_Last_Col = C
    End Sub

    Friend Function Cell_Text(ByVal R As Integer, ByVal C As Integer) As String
        Dim Value As Object = Nothing
        If X_Values.TryGetValue(CLng(R) * X_Max_Col + C, Value) AndAlso Value IsNot Nothing Then
            Return Value.ToString
        End If
        Return ""
    End Function
End Class

Public Class Range
    Private ReadOnly X_Sheet As Worksheet
    Private ReadOnly X_Row1, X_Col1, X_Row2, X_Col2 As Integer

    Friend Sub New(ByVal oSheet As Worksheet, ByVal Row1 As Integer, ByVal Col1 As Integer, ByVal Row2 As Integer, ByVal Col2 As Integer)
        X_Sheet = oSheet
        X_Row1 = Row1
        X_Col1 = Col1
        X_Row2 = Row2
        X_Col2 = Col2
    End Sub

    ' Item(row, column) counts from the range's top left cell: reading gives that cell's range,
    ' assigning writes that cell's value.
    Default Public Property Item(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Object
        Get
            Dim R As Integer = X_Row1 + RowIndex - 1
            Dim C As Integer = X_Col1 + ColumnIndex - 1
            Return New Range(X_Sheet, R, C, R, C)
        End Get
        Set(ByVal Value As Object)
            X_Sheet.Set_Value(X_Row1 + RowIndex - 1, X_Col1 + ColumnIndex - 1, Value)
        End Set
    End Property

    Public ReadOnly Property EntireRow As Range
        Get
            Return New Range(X_Sheet, X_Row1, 1, X_Row2, Worksheet.X_Max_Col)
        End Get
    End Property

    Public ReadOnly Property EntireColumn As Range
        Get
            Return New Range(X_Sheet, 1, X_Col1, Worksheet.X_Max_Row, X_Col2)
        End Get
    End Property

    Public ReadOnly Property Font As New Font
    Public ReadOnly Property Borders As New Borders
    Public Property HorizontalAlignment As Object
    Public Property MergeCells As Object
    Public Property NumberFormat As Object

    Public Sub AutoFit()
    End Sub
End Class

Public Class Font
    Public Property Bold As Object
    Public Property Name As Object
    Public Property Size As Object
End Class

Public Class Borders
    Public Property LineStyle As Object
    Public Property Weight As Object
End Class
