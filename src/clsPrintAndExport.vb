Imports System.Drawing.Printing

''' <summary>
''' Prints a DataGridView on the default printer: the header texts of its visible columns in display
''' order, then one line a row with the values as the grid shows them, page after page.
''' </summary>
Public Class clsPrintAndExport

    Private ReadOnly theDGV As DataGridView
    Private WithEvents doc As New PrintDocument
    Private nextRow As Integer

    Public Sub New(dgv As DataGridView)
        theDGV = dgv
    End Sub

    Public Sub Print()
        nextRow = 0
        doc.Print()
    End Sub

    Private Sub doc_PrintPage(sender As Object, e As PrintPageEventArgs) Handles doc.PrintPage
        Dim cols = theDGV.Columns.Cast(Of DataGridViewColumn).
            Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        Dim lineHeight = theDGV.Font.GetHeight(e.Graphics)
        Dim y As Single = e.MarginBounds.Top

        Using bold As New Font(theDGV.Font, FontStyle.Bold)
            PrintLine(e, cols.Select(Function(c) c.HeaderText), bold, y)
        End Using
        y += lineHeight

        While nextRow < theDGV.Rows.Count
            Dim row = theDGV.Rows(nextRow)
            If Not row.IsNewRow Then
                If y + lineHeight > e.MarginBounds.Bottom Then
                    e.HasMorePages = True
                    Return
                End If
                PrintLine(e, cols.Select(Function(c) Convert.ToString(row.Cells(c.Index).FormattedValue)), theDGV.Font, y)
                y += lineHeight
            End If
            nextRow += 1
        End While
    End Sub

    ''' <summary>Prints the texts side by side in equal columns across the page.</summary>
    Private Sub PrintLine(e As PrintPageEventArgs, texts As IEnumerable(Of String), fnt As Font, y As Single)
        Dim list = texts.ToList()
        Dim width As Single = e.MarginBounds.Width / list.Count
        For i = 0 To list.Count - 1
            e.Graphics.DrawString(list(i), fnt, Brushes.Black, e.MarginBounds.Left + i * width, y)
        Next
    End Sub

End Class
