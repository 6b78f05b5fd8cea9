' Event handlers for the main inventory form, which keeps a Listings table in InventoryDataSet and
' shows it through ListingsBindingSource to the grid and the bound text boxes. Load fills the
' table through ListingsTableAdapter. The status menu and the barcode search narrow the view by
' setting the binding source's Filter. New, delete and the calendar and image pickers edit rows in
' memory, and SaveData writes them back. Other handlers copy the data to the clipboard, print
' through PrintHandler and drive the embedded web browser, and nearly every risky step is wrapped
' so that a failure ends in a message box instead of an unhandled exception.
Partial Public Class main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Exactly one of the nine status items is checked at a time. Adding a status means updating
    ''' the Checked lines in every one of these handlers. Each filter starts from the first listing:
    ''' Mono's CurrencyManager fails on a filter that leaves the current position past the end.
    ''' </summary>
    Private Sub AllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllToolStripMenuItem.Click
        AllToolStripMenuItem.Checked = True
        BoughtToolStripMenuItem.Checked = False
        HoldingToolStripMenuItem.Checked = False
        BeingAuctionedToolStripMenuItem.Checked = False
        SoldAwaitingPaymentToolStripMenuItem.Checked = False
        PaidAwaitingPostageToolStripMenuItem.Checked = False
        PostedAwaitingFeedbackToolStripMenuItem.Checked = False
        ReturnedToolStripMenuItem.Checked = False
        ClosedToolStripMenuItem.Checked = False
        ' An empty filter shows every row again, so no MoveFirst is needed here: a view that can
        ' only grow cannot leave the position past its end.
        Me.ListingsBindingSource.Filter = ""
    End Sub

    ''' <summary>
    ''' The filter becomes "&lt;status column&gt; like '%Bought%'", a substring match, so any status
    ''' text that contains Bought is shown. Matching follows the table's CaseSensitive setting.
    ''' </summary>
    Private Sub BoughtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoughtToolStripMenuItem.Click
        AllToolStripMenuItem.Checked = False
        BoughtToolStripMenuItem.Checked = True
        HoldingToolStripMenuItem.Checked = False
        BeingAuctionedToolStripMenuItem.Checked = False
        SoldAwaitingPaymentToolStripMenuItem.Checked = False
        PaidAwaitingPostageToolStripMenuItem.Checked = False
        PostedAwaitingFeedbackToolStripMenuItem.Checked = False
        ReturnedToolStripMenuItem.Checked = False
        ClosedToolStripMenuItem.Checked = False
        ' The check marks are set before the Try, so if the filter throws, the menu shows the new
        ' status while the grid keeps the previous filter.
        Try
            Me.ListingsBindingSource.MoveFirst()
            Me.ListingsBindingSource.Filter = String.Format("{0} like '%{1}%'", _
                                     InventoryDataSet.Listings.StatusColumn.ColumnName, "Bought")
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Filters on the substring Holding; see the Bought handler for how the expression is built.
    ''' </summary>
    Private Sub HoldingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoldingToolStripMenuItem.Click
        AllToolStripMenuItem.Checked = False
        BoughtToolStripMenuItem.Checked = False
        HoldingToolStripMenuItem.Checked = True
        BeingAuctionedToolStripMenuItem.Checked = False
        SoldAwaitingPaymentToolStripMenuItem.Checked = False
        PaidAwaitingPostageToolStripMenuItem.Checked = False
        PostedAwaitingFeedbackToolStripMenuItem.Checked = False
        ReturnedToolStripMenuItem.Checked = False
        ClosedToolStripMenuItem.Checked = False
        Try
            Me.ListingsBindingSource.MoveFirst()
            Me.ListingsBindingSource.Filter = String.Format("{0} like '%{1}%'", _
                                     InventoryDataSet.Listings.StatusColumn.ColumnName, "Holding")
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Filters on the substring Being Auctioned. The space is part of the pattern, so stored text
    ''' must contain it exactly.
    ''' </summary>
    Private Sub BeingAuctionedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeingAuctionedToolStripMenuItem.Click
        AllToolStripMenuItem.Checked = False
        BoughtToolStripMenuItem.Checked = False
        HoldingToolStripMenuItem.Checked = False
        BeingAuctionedToolStripMenuItem.Checked = True
        SoldAwaitingPaymentToolStripMenuItem.Checked = False
        PaidAwaitingPostageToolStripMenuItem.Checked = False
        PostedAwaitingFeedbackToolStripMenuItem.Checked = False
        ReturnedToolStripMenuItem.Checked = False
        ClosedToolStripMenuItem.Checked = False
        Try
            Me.ListingsBindingSource.MoveFirst()
            Me.ListingsBindingSource.Filter = String.Format("{0} like '%{1}%'", _
                                      InventoryDataSet.Listings.StatusColumn.ColumnName, "Being Auctioned")
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The pattern includes the spaced hyphen, so a stored status like "Sold-Awaiting Payment"
    ''' without the spaces would not match.
    ''' </summary>
    Private Sub SoldAwaitingPaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoldAwaitingPaymentToolStripMenuItem.Click
        AllToolStripMenuItem.Checked = False
        BoughtToolStripMenuItem.Checked = False
        HoldingToolStripMenuItem.Checked = False
        BeingAuctionedToolStripMenuItem.Checked = False
        SoldAwaitingPaymentToolStripMenuItem.Checked = True
        PaidAwaitingPostageToolStripMenuItem.Checked = False
        PostedAwaitingFeedbackToolStripMenuItem.Checked = False
        ReturnedToolStripMenuItem.Checked = False
        ClosedToolStripMenuItem.Checked = False

        Try
            Me.ListingsBindingSource.MoveFirst()
            Me.ListingsBindingSource.Filter = String.Format("{0} like '%{1}%'", _
                                    InventoryDataSet.Listings.StatusColumn.ColumnName, "Sold - Awaiting Payment")
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Filters on the substring Paid - Awaiting Postage. Spacing must match the stored text, as in
    ''' the other hyphenated statuses.
    ''' </summary>
    Private Sub PaidAwaitingPostageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaidAwaitingPostageToolStripMenuItem.Click
        AllToolStripMenuItem.Checked = False
        BoughtToolStripMenuItem.Checked = False
        HoldingToolStripMenuItem.Checked = False
        BeingAuctionedToolStripMenuItem.Checked = False
        SoldAwaitingPaymentToolStripMenuItem.Checked = False
        PaidAwaitingPostageToolStripMenuItem.Checked = True
        PostedAwaitingFeedbackToolStripMenuItem.Checked = False
        ReturnedToolStripMenuItem.Checked = False
        ClosedToolStripMenuItem.Checked = False

        Try
            Me.ListingsBindingSource.MoveFirst()
            Me.ListingsBindingSource.Filter = String.Format("{0} like '%{1}%'", _
                                    InventoryDataSet.Listings.StatusColumn.ColumnName, "Paid - Awaiting Postage")
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Filters on the substring Posted - Awaiting Feedback.
    ''' </summary>
    Private Sub PostedAwaitingFeedbackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostedAwaitingFeedbackToolStripMenuItem.Click
        AllToolStripMenuItem.Checked = False
        BoughtToolStripMenuItem.Checked = False
        HoldingToolStripMenuItem.Checked = False
        BeingAuctionedToolStripMenuItem.Checked = False
        SoldAwaitingPaymentToolStripMenuItem.Checked = False
        PaidAwaitingPostageToolStripMenuItem.Checked = False
        PostedAwaitingFeedbackToolStripMenuItem.Checked = True
        ReturnedToolStripMenuItem.Checked = False
        ClosedToolStripMenuItem.Checked = False

        Try
            Me.ListingsBindingSource.MoveFirst()
            Me.ListingsBindingSource.Filter = String.Format("{0} like '%{1}%'", _
                                    InventoryDataSet.Listings.StatusColumn.ColumnName, "Posted - Awaiting Feedback")
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Filters on the substring Returned.
    ''' </summary>
    Private Sub ReturnedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnedToolStripMenuItem.Click
        AllToolStripMenuItem.Checked = False
        BoughtToolStripMenuItem.Checked = False
        HoldingToolStripMenuItem.Checked = False
        BeingAuctionedToolStripMenuItem.Checked = False
        SoldAwaitingPaymentToolStripMenuItem.Checked = False
        PaidAwaitingPostageToolStripMenuItem.Checked = False
        PostedAwaitingFeedbackToolStripMenuItem.Checked = False
        ReturnedToolStripMenuItem.Checked = True
        ClosedToolStripMenuItem.Checked = False

        Try
            Me.ListingsBindingSource.MoveFirst()
            Me.ListingsBindingSource.Filter = String.Format("{0} like '%{1}%'", _
                                    InventoryDataSet.Listings.StatusColumn.ColumnName, "Returned")
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Filters on the substring Closed.
    ''' </summary>
    Private Sub ClosedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosedToolStripMenuItem.Click
        AllToolStripMenuItem.Checked = False
        BoughtToolStripMenuItem.Checked = False
        HoldingToolStripMenuItem.Checked = False
        BeingAuctionedToolStripMenuItem.Checked = False
        SoldAwaitingPaymentToolStripMenuItem.Checked = False
        PaidAwaitingPostageToolStripMenuItem.Checked = False
        PostedAwaitingFeedbackToolStripMenuItem.Checked = False
        ReturnedToolStripMenuItem.Checked = False
        ClosedToolStripMenuItem.Checked = True

        Try
            Me.ListingsBindingSource.MoveFirst()
            Me.ListingsBindingSource.Filter = String.Format("{0} like '%{1}%'", _
                                    InventoryDataSet.Listings.StatusColumn.ColumnName, "Closed")
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the URL the browser actually arrived at into the address box, so redirects and
    ''' back/forward moves show the real page.
    ''' </summary>
    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        ToolStripTextBox2.Text = WebBrowser1.Document.Url.ToString
    End Sub

    ''' <summary>
    ''' Prints the listings directly: PreviewDoc is False, so the Print branch runs. The same setup
    ''' is repeated in the two print menu handlers, so a change to report settings belongs in all
    ''' three.
    ''' </summary>
    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        Try
            Dim PrintHandler As PrintHandler = New PrintHandler
            Dim NumColumns As Integer
            Dim TableIndex As Integer = 0
            Dim PreviewDoc As Boolean = False

            With PrintHandler
                .LineThreshold = 500
                .NumberOfColumns = NumColumns
                .DataSetToPrint = Me.InventoryDataSet
                .ReportTitle = "myListings"
                .DataSetToPrint = Me.InventoryDataSet
                .TableIndex = TableIndex
                If PreviewDoc = True Then
                    .PrintPreview()
                Else
                    .Print()
                End If
            End With

            PrintHandler = Nothing

        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveData()
    End Sub

    ''' <summary>
    ''' The Save button commits pending edits and writes them to the database.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        SaveData()
    End Sub

    ''' <summary>
    ''' Loads the listings once when the form opens. If Fill fails, the message shows and the form
    ''' opens with an empty table.
    ''' </summary>
    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.ListingsTableAdapter.Fill(Me.InventoryDataSet.Listings)
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes every added, edited and deleted listing to the database. On an error the edits stay
    ''' in the dataset, so a later Save can write them.
    ''' </summary>
    Private Sub SaveData()
        Try
            ' Validate pushes the focused control's pending text into its binding, and EndEdit
            ' then commits the current row's edit to the DataRow. Without both, the value being
            ' typed when Save was pressed would be left out of the Update.
            Me.Validate()
            Me.ListingsBindingSource.EndEdit()
            ' Update sends an INSERT, UPDATE or DELETE for each row according to its RowState and
            ' marks rows unchanged once they succeed.
            Me.ListingsTableAdapter.Update(Me.InventoryDataSet.Listings)
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try
    End Sub

    Private Sub DeleteCurrent()
        Try
            ' On a DataView-backed source the row is marked deleted, or dropped outright if it was
            ' never saved. The database row goes only at the next SaveData.
            Me.ListingsBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        ' Copies every table of InventoryDataSet, not just the grid's rows, so a filter in force
        ' does not limit what is copied.
        CopyDGtoClipboard(DataGridView1)
    End Sub

    ''' <summary>
    ''' Builds tab-separated text that a spreadsheet splits into cells on paste: the table name, a
    ''' blank line, a header line, then one line per row. Each cell, header included, is followed by
    ''' a tab, so every line ends with one. For two columns with values "Lamp" and null, the row
    ''' line is "Lamp", tab, tab.
    ''' </summary>
    Private Sub ExportToExcel(ByRef tbl As DataTable)
        Try

            Dim sb As New Text.StringBuilder
            Dim i As Integer
            Dim j As Integer
            Dim tempdate As DateTime

            sb.Append(tbl.TableName & vbCrLf & vbCrLf)

            For i = 0 To tbl.Columns.Count - 1
                If Not IsDBNull(tbl.Columns(i).ColumnName) Then
                    sb.Append(tbl.Columns(i).ColumnName)
                End If
                sb.Append(vbTab)
            Next
            sb.Append(vbCrLf)

            For j = 0 To tbl.Rows.Count - 1
                For i = 0 To tbl.Columns.Count - 1
                    ' A null cell writes nothing but still gets its tab, so later columns stay
                    ' aligned.
                    If Not IsDBNull(tbl.Rows(j).Item(i)) Then
                        If TypeOf tbl.Rows(j).Item(i) Is DateTime Then
                            ' Dates are written as short dates in the current culture, which drops
                            ' the time of day.
                            tempdate = CDate(tbl.Rows(j).Item(i))
                            sb.Append(tempdate.ToShortDateString)
                        Else
                            ' Other values go through StringBuilder.Append(Object), which uses
                            ' their ToString in the current culture.
                            sb.Append(tbl.Rows(j).Item(i))
                        End If
                    End If
                    sb.Append(vbTab)
                Next
                sb.Append(vbCrLf)
            Next

            ' The text goes to the clipboard without the persist flag, unlike CopyDGtoClipboard.
            Clipboard.SetDataObject(sb.ToString)

        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try

    End Sub

    Public Sub CopyDGtoClipboard(ByVal dg As DataGridView)
        Dim tbls As DataSet
        Dim tbl As DataTable
        Dim txt As String

        Try
            tbls = InventoryDataSet

            ' Tables come out in the dataset's order, each followed by a blank line.
            If tbls.Tables.Count > 0 Then
                ' Copy the contents to the clipboard in string format.
                ' Define the string that represents the table in text
                ' format.
                txt = String.Empty

                ' Get the data from the tables.
                For Each tbl In tbls.Tables
                    txt = txt & TableToString(tbl)

                    ' Separate tables with a blank line.
                    txt = txt & vbCrLf & vbCrLf
                Next tbl

                ' Put the result on the clipboard.
                If txt <> String.Empty Then Clipboard.SetDataObject(txt, True)
            End If
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns the table name on its own line, then comma-separated lines: a header and one line
    ''' per row. Guid and Byte() columns are skipped in both the header and the rows, so the fields
    ''' stay aligned. For columns Id (Guid), Title and Price, the header reads "Title,Price". Values
    ''' are not quoted, so a comma inside a value adds a field. A table with no rows gives its name,
    ''' a blank line and the empty marker, with no header.
    ''' </summary>
    Private Function TableToString(ByVal dt As DataTable) As String
        ' Display the table's name.
        Dim result As String = dt.TableName & vbCrLf
        Dim delimiter As String = String.Empty

        ' Add the field names.
        If dt.Rows.Count > 0 Then
            For Each col As DataColumn In dt.Columns
                If col.DataType IsNot GetType(System.Guid) AndAlso col.DataType IsNot GetType(Byte()) Then
                    result &= delimiter & col.ColumnName
                    ' The delimiter starts empty and becomes a comma after the first included
                    ' column, so lines never begin with a comma.
                    delimiter = ","
                End If
            Next col

            result &= vbCrLf

            ' Add the data.
            For Each row As DataRow In dt.Rows
                ' Reset for each row so every row starts without a leading comma.
                delimiter = String.Empty

                ' Add this row's values.
                For Each col As DataColumn In dt.Columns
                    If col.DataType IsNot GetType(System.Guid) AndAlso col.DataType IsNot GetType(Byte()) Then
                        If Not Convert.IsDBNull(row(col.ColumnName)) Then
                            result &= delimiter & row(col.ColumnName).ToString
                        Else
                            ' A null still advances the delimiter, leaving an empty field between
                            ' commas.
                            result &= delimiter & ""
                        End If

                        delimiter = ","
                    End If
                Next col

                ' Finish this row.
                result &= vbCrLf
            Next row
        Else
            ' Note that the table is empty.
            result &= vbCrLf & "---> Table was empty!"
        End If

        Return result
    End Function

    ''' <summary>
    ''' Prints the listings directly with the same settings as the toolbar print button.
    ''' </summary>
    Private Sub PrintListingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintListingsToolStripMenuItem.Click
        Try
            Dim PrintHandler As PrintHandler = New PrintHandler
            Dim NumColumns As Integer
            Dim TableIndex As Integer = 0
            Dim PreviewDoc As Boolean = False

            With PrintHandler
                .LineThreshold = 500
                .NumberOfColumns = NumColumns
                .DataSetToPrint = Me.InventoryDataSet
                .ReportTitle = "myListings"
                .DataSetToPrint = Me.InventoryDataSet
                .TableIndex = TableIndex
                If PreviewDoc = True Then
                    .PrintPreview()
                Else
                    .Print()
                End If
            End With

            PrintHandler = Nothing

        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same setup as the other print handlers, but PreviewDoc is True, so the preview branch runs
    ''' instead of printing.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Try
            Dim PrintHandler As PrintHandler = New PrintHandler
            Dim NumColumns As Integer
            Dim TableIndex As Integer = 0
            Dim PreviewDoc As Boolean = True

            With PrintHandler
                .LineThreshold = 500
                .NumberOfColumns = NumColumns
                .DataSetToPrint = Me.InventoryDataSet
                .ReportTitle = "myListings"
                .DataSetToPrint = Me.InventoryDataSet
                .TableIndex = TableIndex
                If PreviewDoc = True Then
                    .PrintPreview()
                Else
                    .Print()
                End If
            End With

            PrintHandler = Nothing

        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Two menu items share this handler and both open PrintHandler's page setup dialog.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click, PreferencesToolStripMenuItem.Click
        Try
            Dim PrintHandler As PrintHandler = New PrintHandler
            PrintHandler.PageSetupDialog(True)

            PrintHandler = Nothing

        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try

    End Sub

    Private Sub HelpInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpInformationToolStripMenuItem.Click
        Dim mainhelp As New help
        ' The dialog blocks until the help form closes. A form shown with ShowDialog is not
        ' disposed on close, hence the explicit Dispose.
        mainhelp.ShowDialog()
        mainhelp.Dispose()
    End Sub

    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click
        REG.ShowDialog()
    End Sub

    Private Sub ToolStripTextBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox2.KeyDown
        ' Only Enter triggers navigation, and the text is passed as typed.
        If e.KeyValue = Keys.Enter Then
            WebBrowser1.Navigate(ToolStripTextBox2.Text)
        End If

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        Try
            ' Starts the system calculator as a separate process. If it cannot be started, the
            ' exception is shown in the message box.
            System.Diagnostics.Process.Start("calc.exe")
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try


    End Sub

    Private Sub NewItemToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewItemToolStripMenuItem1.Click, NewItemToolStripMenuItem.Click
        ' The new row stays pending and only reaches the database when SaveData runs Update.
        Me.ListingsBindingSource.AddNew()
        ' Mono's BindingSource stays where it was after AddNew, so move to the new row.
        Me.ListingsBindingSource.Position = Me.ListingsBindingSource.Count - 1
    End Sub

    Private Sub DeleteItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteItemToolStripMenuItem.Click
        ' Shares DeleteCurrent with Button3, so both remove the current listing the same way.
        DeleteCurrent()
    End Sub

    ''' <summary>
    ''' Highlights the focused field. The sixteen controls listed here must match the LostFocus
    ''' list, or a control would stay yellow. sender is Object, so BackColor is resolved at run
    ''' time.
    ''' </summary>
    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus, TextBox5.GotFocus, TextBox4.GotFocus, TextBox3.GotFocus, ComboBox1.GotFocus, TextBox9.GotFocus, TextBox8.GotFocus, TextBox7.GotFocus, TextBox6.GotFocus, TextBox11.GotFocus, TextBox10.GotFocus, TextBox12.GotFocus, TextBox1.GotFocus, TextBox15.GotFocus, TextBox14.GotFocus, TextBox13.GotFocus
        sender.BackColor = Color.Yellow
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus, TextBox5.LostFocus, TextBox4.LostFocus, TextBox3.LostFocus, ComboBox1.LostFocus, TextBox9.LostFocus, TextBox8.LostFocus, TextBox7.LostFocus, TextBox6.LostFocus, TextBox11.LostFocus, TextBox10.LostFocus, TextBox12.LostFocus, TextBox1.LostFocus, TextBox15.LostFocus, TextBox14.LostFocus, TextBox13.LostFocus
        ' Resets to white, not to the control's earlier color.
        sender.BackColor = Color.White
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Button4 opens MonthCalendar2 for TextBox13. Button6 pairs MonthCalendar1 with TextBox14,
        ' and Button7 pairs MonthCalendar3 with TextBox15.
        MonthCalendar2.Visible = True
        ' IsDate guards CDate, which throws on text that is not a date. The parsed date becomes
        ' the calendar's TodayDate marker.
        If IsDate(TextBox13.Text) Then MonthCalendar2.TodayDate = CDate(TextBox13.Text)
        ' Focus is needed so the calendar's LostFocus handler can hide it when the user clicks
        ' elsewhere.
        MonthCalendar2.Focus()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MonthCalendar1.Visible = True
        If IsDate(TextBox14.Text) Then MonthCalendar1.TodayDate = CDate(TextBox14.Text)
        MonthCalendar1.Focus()

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        MonthCalendar3.Visible = True
        If IsDate(TextBox15.Text) Then MonthCalendar3.TodayDate = CDate(TextBox15.Text)
        MonthCalendar3.Focus()
    End Sub


    Private Sub MonthCalendar3_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar3.DateSelected
        ' CStr of a date with no time part yields the date alone, in the current culture. The
        ' bound text box passes it to the row when it validates.
        TextBox15.Text = CStr(MonthCalendar3.SelectionRange.Start)
        MonthCalendar3.Visible = False
        ' Focus returns to the text box, so the calendar's LostFocus also fires, and hiding there
        ' again is harmless.
        TextBox15.Focus()
    End Sub

    Private Sub MonthCalendar2_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar2.DateSelected
        TextBox13.Text = CStr(MonthCalendar2.SelectionRange.Start)
        MonthCalendar2.Visible = False
        TextBox13.Focus()
    End Sub

    Private Sub MonthCalendar1_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        TextBox14.Text = CStr(MonthCalendar1.SelectionRange.Start)
        MonthCalendar1.Visible = False
        TextBox14.Focus()
    End Sub

    Private Sub MonthCalendar3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthCalendar3.LostFocus
        ' Hides the calendar when focus leaves it without a date being picked.
        MonthCalendar3.Visible = False
    End Sub

    Private Sub MonthCalendar2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthCalendar2.LostFocus
        MonthCalendar2.Visible = False
    End Sub

    Private Sub MonthCalendar1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthCalendar1.LostFocus
        MonthCalendar1.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Deletes the current listing; nothing leaves the database until the next Save.
        DeleteCurrent()
    End Sub

    ''' <summary>
    ''' The chosen file's path is written to the current listing's image field, and PictureBox1
    ''' shows the file.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                TextBox12.Text = OpenFileDialog1.FileName
                ' WriteValue pushes the path into the current row at once instead of waiting for
                ' validation. Only the path is stored, not the image data.
                TextBox12.DataBindings("Text").WriteValue()
                ' ImageLocation loads the picture from that path, so the preview depends on the
                ' file staying where it is.
                PictureBox1.ImageLocation = OpenFileDialog1.FileName
            End If
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Exports the whole Listings table as tab-separated text, ignoring any filter on the view.
        ExportToExcel(InventoryDataSet.Listings)
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Try
            Me.ListingsBindingSource.MoveFirst()
            ' An empty box shows every listing, those without a barcode too.
            If ToolStripTextBox1.Text = "" Then
                Me.ListingsBindingSource.Filter = ""
            Else
                ' Substring match on the barcode column: typing 123 shows a barcode such as A1234.
                ' The text is placed between quotes as typed, so % and * act as wildcards inside
                ' it.
                Me.ListingsBindingSource.Filter = String.Format("{0} like '%{1}%'", _
                                    InventoryDataSet.Listings.BarcodeIDColumn.ColumnName, ToolStripTextBox1.Text)
            End If
        Catch ex As Exception
            MsgBox("An error has occured please contact support www.support-desk.example and report : " & ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Navigates to whatever the address box holds, the same as pressing Enter in it.
        WebBrowser1.Navigate(ToolStripTextBox2.Text)
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Back, Forward and Refresh act on the embedded browser's own history and page.
        WebBrowser1.GoBack()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub MyAuctionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyAuctionToolStripMenuItem.Click
        ' Each of these three menu items opens a fixed start page in the embedded browser, and the
        ' Navigated handler then updates the address box.
        WebBrowser1.Navigate("http://my.ebay.co.uk/")
    End Sub

    Private Sub MyPostageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyPostageToolStripMenuItem.Click
        WebBrowser1.Navigate("http://www.royalmail.com/")
    End Sub

    Private Sub MyMoneyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyMoneyToolStripMenuItem.Click
        WebBrowser1.Navigate("https://www.paypal.com/")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Title and version come from the assembly's information.
        MsgBox(My.Application.Info.Title & " version " & My.Application.Info.Version.ToString)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick writes the current time in the long time format.
        lbltime.Text = Now.ToLongTimeString
    End Sub

End Class
