Imports System.Drawing.Printing

''' <summary>
''' Prints a DataGridView on the default printer: the header texts of its visible columns in display
''' order, then one line a row with the values as the grid shows them, page after page.
''' </summary>
Public Class clsPrintAndExport

    Private ReadOnly theDGV As DataGridView
    Private WithEvents doc As New PrintDocument
    Private header As String()
    Private lines As List(Of String())
    Private nextRow As Integer

    Public Sub New(dgv As DataGridView)
        theDGV = dgv
    End Sub

    Public Sub Print()
        Dim cols = theDGV.Columns.Cast(Of DataGridViewColumn).
            Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        header = cols.Select(Function(c) c.HeaderText).ToArray()
        lines = theDGV.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).
            Select(Function(r) cols.Select(Function(c) Convert.ToString(r.Cells(c.Index).FormattedValue)).ToArray()).ToList()
        nextRow = 0
        doc.Print()
    End Sub

    Private Sub doc_PrintPage(sender As Object, e As PrintPageEventArgs) Handles doc.PrintPage
        ' Drawn in points, which Mono's printer graphics use whatever PageUnit says; the margins
        ' come in hundredths of an inch.
        e.Graphics.PageUnit = GraphicsUnit.Point
        Dim left = e.MarginBounds.Left * 0.72F, y = e.MarginBounds.Top * 0.72F
        Dim bottom = e.MarginBounds.Bottom * 0.72F, lineHeight = theDGV.Font.GetHeight(e.Graphics)

        Using bold As New Font(theDGV.Font, FontStyle.Bold)
            ' Each column as wide as its widest text, and a gap.
            Dim widths = Enumerable.Range(0, header.Length).Select(
                Function(i) lines.Select(Function(l) e.Graphics.MeasureString(l(i), theDGV.Font).Width).
                    Concat({e.Graphics.MeasureString(header(i), bold).Width}).Max() + 12).ToArray()

            PrintLine(e.Graphics, header, widths, bold, left, y)
            y += lineHeight
            While nextRow < lines.Count
                If y + lineHeight > bottom Then
                    e.HasMorePages = True
                    Return
                End If
                PrintLine(e.Graphics, lines(nextRow), widths, theDGV.Font, left, y)
                y += lineHeight
                nextRow += 1
            End While
        End Using
    End Sub

    Private Sub PrintLine(g As Graphics, texts As String(), widths As Single(), fnt As Font, x As Single, y As Single)
        For i = 0 To texts.Length - 1
            g.DrawString(texts(i), fnt, Brushes.Black, x, y)
            x += widths(i)
        Next
    End Sub

End Class
