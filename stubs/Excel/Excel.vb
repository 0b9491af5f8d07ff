' Stand-in for Microsoft Excel: Excel is a host program, its interop assembly is not served and there
' is no COM here. It holds just the members that BuLi's ExcelExport calls. It shows no window; it keeps
' every value set on the sheet and, each time a value is set, writes the sheet as tab-separated text,
' row by row, to ExcelExport.tsv in the temp folder.

Public Class Application
    Public Property Visible As Boolean
    Public ReadOnly Property Workbooks As New Workbooks
End Class

Public Class Workbooks
    Public Function Add() As Workbook
        Return New Workbook
    End Function
End Class

Public Class Workbook
    Public ReadOnly Property ActiveSheet As Object = New Worksheet
End Class

Public Class Worksheet

    Private Shared ReadOnly ExportFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "ExcelExport.tsv")

    Private ReadOnly kept As New Dictionary(Of (Row As Integer, Column As Integer), Range)

    Public ReadOnly Property Cells(row As Integer, column As Integer) As Range
        Get
            If Not kept.ContainsKey((row, column)) Then kept((row, column)) = New Range(Me)
            Return kept((row, column))
        End Get
    End Property

    Friend Sub Write()
        Dim lastColumn = kept.Keys.Max(Function(k) k.Column)
        Dim lines = From r In Enumerable.Range(1, kept.Keys.Max(Function(k) k.Row))
                    Select String.Join(vbTab, From c In Enumerable.Range(1, lastColumn)
                                              Select Convert.ToString(If(kept.ContainsKey((r, c)), kept((r, c)).Value, Nothing)))
        IO.File.WriteAllLines(ExportFile, lines)
    End Sub

End Class

Public Class Range

    Private ReadOnly sheet As Worksheet
    Private cellValue As Object

    Friend Sub New(sheet As Worksheet)
        Me.sheet = sheet
    End Sub

    Public Property Value As Object
        Get
            Return cellValue
        End Get
        Set(value As Object)
            cellValue = value
            sheet.Write()
        End Set
    End Property

    Public ReadOnly Property Font As New Font

End Class

Public Class Font
    Public Property Bold As Boolean
End Class
