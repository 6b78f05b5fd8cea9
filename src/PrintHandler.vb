Imports System.Drawing.Printing

''' <summary>
''' Prints the table at TableIndex of DataSetToPrint as a report headed ReportTitle: each row is a
''' block of "column: value" lines, over as many pages as it needs.
''' </summary>
Public Class PrintHandler

    ' The page settings chosen in PageSetupDialog; every later Print and PrintPreview uses them.
    Private Shared ChosenPageSettings As PageSettings

    ''' <summary>The most rows printed.</summary>
    Public Property LineThreshold As Integer
    ''' <summary>How many of the first columns are printed; 0 prints every column.</summary>
    Public Property NumberOfColumns As Integer
    Public Property DataSetToPrint As DataSet
    Public Property ReportTitle As String
    Public Property TableIndex As Integer

    Private Lines As List(Of String)
    Private NextLine As Integer

    ''' <summary>
    ''' Sends the report to the default printer.
    ''' </summary>
    Public Sub Print()
        Using document As PrintDocument = CreateDocument()
            document.Print()
        End Using
    End Sub

    Public Sub PrintPreview()
        Using document As PrintDocument = CreateDocument(), preview As New PrintPreviewDialog
            preview.Document = document
            preview.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Lets the user choose the page settings, and with AllowPrinter the printer too.
    ''' </summary>
    Public Sub PageSetupDialog(ByVal AllowPrinter As Boolean)
        Using document As New PrintDocument, dialog As New PageSetupDialog
            If ChosenPageSettings IsNot Nothing Then document.DefaultPageSettings = ChosenPageSettings
            dialog.Document = document
            dialog.AllowPrinter = AllowPrinter
            If dialog.ShowDialog() = DialogResult.OK Then ChosenPageSettings = document.DefaultPageSettings
        End Using
    End Sub

    Private Function CreateDocument() As PrintDocument
        Dim table As DataTable = DataSetToPrint.Tables(TableIndex)
        Dim columnCount As Integer = table.Columns.Count
        If NumberOfColumns > 0 Then columnCount = Math.Min(NumberOfColumns, columnCount)

        Lines = New List(Of String)
        For Each row As DataRow In table.Select().Take(LineThreshold)
            For i As Integer = 0 To columnCount - 1
                If Not IsDBNull(row(i)) AndAlso row(i).ToString <> "" Then Lines.Add(table.Columns(i).ColumnName & ": " & row(i).ToString)
            Next
            Lines.Add("")
        Next

        Dim document As New PrintDocument
        document.DocumentName = ReportTitle
        If ChosenPageSettings IsNot Nothing Then document.DefaultPageSettings = ChosenPageSettings
        AddHandler document.BeginPrint, Sub() NextLine = 0
        AddHandler document.PrintPage, AddressOf PrintPage
        Return document
    End Function

    Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Using titleFont As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Bold), lineFont As New Font(FontFamily.GenericSansSerif, 10)
            Dim bounds As Rectangle = e.MarginBounds
            e.Graphics.DrawString(ReportTitle, titleFont, Brushes.Black, bounds.Left, bounds.Top)
            Dim y As Single = bounds.Top + titleFont.GetHeight(e.Graphics) * 2

            Do While NextLine < Lines.Count
                Dim height As Single = Math.Max(e.Graphics.MeasureString(Lines(NextLine), lineFont, bounds.Width).Height, lineFont.GetHeight(e.Graphics))
                If y + height > bounds.Bottom Then Exit Do
                e.Graphics.DrawString(Lines(NextLine), lineFont, Brushes.Black, New RectangleF(bounds.Left, y, bounds.Width, bounds.Bottom - y))
                y += height
                NextLine += 1
            Loop
            e.HasMorePages = NextLine < Lines.Count
        End Using
    End Sub

End Class
