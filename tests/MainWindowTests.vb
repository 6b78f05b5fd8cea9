''' <summary>
''' Exercises the main window against the test database. Each test seeds Listings with
''' TestData.Reset, opens a fresh form through Ui.WithMain, acts through menus, buttons and bound
''' fields, and checks the grid, controls, clipboard or stored rows. Ui.Type and Ui.Click move focus
''' as a user would, so edits are validated into the bound row before Button5 saves. Modal dialogs
''' are answered by handlers registered with OnNextDialog before the action that opens them.
''' </summary>
Public Class MainWindowTests

    Private Shared Function GridTitles(ByVal form As main) As String()
        ' Reads the Title cell of every grid row in display order, so a filter or find shows up as
        ' the titles it leaves.
        Return form.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells("Title").Value)).ToArray()
    End Function

    Private Shared Function CheckedStatuses(ByVal form As main) As String()
        ' The tests expect exactly one status item checked at a time.
        Return form.ToolStripDropDownButton1.DropDownItems.OfType(Of ToolStripMenuItem).Where(Function(item) item.Checked).Select(Function(item) item.Text).ToArray()
    End Function

    <Fact>
    Public Sub StatusFilterShowsOneStatusThenAll()
        TestData.Reset("Teapot:Sold - Awaiting Payment", "Lamp:Holding", "Vase:Bought")
        Ui.WithMain(Sub(form)
                        ' Moving to Vase first means the chosen filter hides the current listing.
                        form.ListingsBindingSource.Position = 2
                        form.SoldAwaitingPaymentToolStripMenuItem.PerformClick()
                        Assert.Equal({"Teapot"}, GridTitles(form))
                        Assert.Equal({"Sold - Awaiting Payment"}, CheckedStatuses(form))

                        form.AllToolStripMenuItem.PerformClick()
                        Assert.Equal({"Teapot", "Lamp", "Vase"}, GridTitles(form))
                        Assert.Equal({"All"}, CheckedStatuses(form))
                    End Sub)
    End Sub

    <Fact>
    Public Sub NewItemIsSavedWithTheGridAndFieldEdits()
        TestData.Reset("Lamp")
        Ui.WithMain(Sub(form)
                        ' The new row lands after Lamp, so grid row index 1 is the new listing
                        ' whose Status cell is set directly.
                        form.NewItemToolStripMenuItem1.PerformClick()
                        form.DataGridView1.Rows(1).Cells("Status").Value = "Bought"
                        Ui.Type(form.TextBox3, "Teapot")
                        ' Click moves focus off TextBox3 first, so the typed title is validated
                        ' into the new row before Button5 saves.
                        Ui.Click(form.Button5)
                        Assert.Equal({"Lamp:", "Teapot:Bought"}, TestData.StoredListings())

                        ' A second save of the same row must update it in place rather than add
                        ' another listing.
                        Ui.Type(form.TextBox3, "Blue teapot")
                        Ui.Click(form.Button5)
                        Assert.Equal({"Lamp:", "Blue teapot:Bought"}, TestData.StoredListings())
                    End Sub)
    End Sub

    <Fact>
    Public Sub DeleteItemIsSaved()
        TestData.Reset("Teapot", "Lamp")
        Ui.WithMain(Sub(form)
                        form.DeleteItemToolStripMenuItem.PerformClick()
                        Assert.Equal({"Lamp"}, GridTitles(form))
                        Ui.Click(form.Button5)
                    End Sub)
        Assert.Equal({"Lamp:"}, TestData.StoredListings())
    End Sub

    <Fact>
    Public Sub SaveWithTheDatabaseDownShowsTheMessageAndKeepsTheEdit()
        TestData.Reset("Teapot")
        Dim settings As Global.braleNex.My.MySettings = Global.braleNex.My.MySettings.Default
        Dim working As String = settings.ListingsConnectionString
        Ui.WithMain(Sub(form)
                        Dim message As String = Nothing
                        Ui.Type(form.TextBox3, "Lamp")
                        ' Setting the value by name swaps in a connection string with Port=1
                        ' added, so the save cannot reach the database; the Finally puts the
                        ' working string back.
                        settings("ListingsConnectionString") = working & ";Port=1"
                        Try
                            ' The error box is modal, so its answer is registered before the click
                            ' and reads its text with TextOf.
                            Ui.OnNextDialog(Sub(box)
                                                message = Ui.TextOf(box)
                                                box.Close()
                                            End Sub)
                            Ui.Click(form.Button5)
                        Finally
                            settings("ListingsConnectionString") = working
                        End Try
                        Assert.Contains("An error has occured", message)
                        ' The failed save must leave the table unchanged yet keep the typed title
                        ' in the form, which the second save, with the working string back, then
                        ' writes.
                        Assert.Equal({"Teapot:"}, TestData.StoredListings())

                        Ui.Click(form.Button5)
                    End Sub)
        Assert.Equal({"Lamp:"}, TestData.StoredListings())
    End Sub

    <Fact>
    Public Sub CopyPutsEveryListingOnTheClipboardAsCommaSeparatedText()
        TestData.Reset("Teapot:Bought", "Lamp:Holding")
        Ui.WithMain(Sub(form)
                        form.ToolStripButton11.PerformClick()
                        Dim lines As String() = Clipboard.GetText().Split({vbCrLf}, StringSplitOptions.None)
                        ' Expected layout: table name, a header of column names, then one
                        ' comma-separated line per row. Only line starts are checked, since the
                        ' later columns are not seeded.
                        Assert.Equal("Listings", lines(0))
                        Assert.StartsWith("id,BarcodeID,eBayId,Title,Description,Status,", lines(1))
                        ' The ids 1 and 2 rely on Reset's TRUNCATE restarting the table's id
                        ' numbering.
                        Assert.StartsWith("1,,,Teapot,,Bought,", lines(2))
                        Assert.StartsWith("2,,,Lamp,,Holding,", lines(3))
                    End Sub)
    End Sub

    <Fact>
    Public Sub PickedCalendarDateLandsInItsTextBox()
        TestData.Reset("Teapot")
        Ui.WithMain(Sub(form)
                        form.Button4.PerformClick()
                        Dim calendar As MonthCalendar = form.MonthCalendar2
                        Assert.True(calendar.Visible)

                        ' Tomorrow is chosen so the picked date differs from today's.
                        Dim day As Date = calendar.TodayDate.Date.AddDays(1)
                        Dim spot As Point = Point.Empty
                        ' Scans the calendar in 4-pixel steps with HitTest for a point over
                        ' tomorrow's day cell, stopping after the first row of points that holds
                        ' one.
                        For y As Integer = 0 To calendar.Height - 1 Step 4
                            For x As Integer = 0 To calendar.Width - 1 Step 4
                                Dim hit As MonthCalendar.HitTestInfo = calendar.HitTest(x, y)
                                If hit.HitArea = MonthCalendar.HitArea.Date AndAlso hit.Time.Date = day Then spot = New Point(x, y)
                            Next
                            If spot <> Point.Empty Then Exit For
                        Next
                        ' The protected mouse handlers are invoked through reflection at that
                        ' point, as a left click would raise them, so the calendar reacts as it
                        ' does to a real click.
                        For Each mouseEvent As String In {"OnMouseDown", "OnMouseUp"}
                            GetType(MonthCalendar).GetMethod(mouseEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(calendar, {New MouseEventArgs(MouseButtons.Left, 1, spot.X, spot.Y, 0)})
                        Next

                        ' The text box must hold the date as CStr formats it under the current
                        ' culture, and the calendar must hide again.
                        Assert.Equal(CStr(day), form.TextBox13.Text)
                        Assert.False(calendar.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub FocusedFieldTurnsYellowAndBackToWhite()
        TestData.Reset("Teapot")
        Ui.WithMain(Sub(form)
                        form.TextBox3.Focus()
                        Assert.Equal(Color.Yellow, form.TextBox3.BackColor)
                        form.ComboBox1.Focus()
                        Assert.Equal(Color.White, form.TextBox3.BackColor)
                        Assert.Equal(Color.Yellow, form.ComboBox1.BackColor)
                    End Sub)
    End Sub

    <Fact>
    Public Sub CalculatorButtonStartsCalcExeFromThePath()
        TestData.Reset()
        ' A unique temp folder holds a fake calc.exe: a shell script that creates calc.exe.ran
        ' beside itself when run.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "braleNex-calc-" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Dim calc As String = IO.Path.Combine(folder, "calc.exe")
        IO.File.WriteAllText(calc, "#!/bin/sh" & vbLf & "touch ""$0.ran""" & vbLf)
        ' The script is made executable and put first on PATH, so starting calc.exe by name finds
        ' it; PATH is restored whatever the click does.
        Process.Start("chmod", "+x """ & calc & """").WaitForExit()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & path)
        Try
            Ui.WithMain(Sub(form) form.ToolStripButton12.PerformClick())
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try

        ' The started process runs on its own, so the test polls for the marker file for up to 10
        ' seconds.
        Dim deadline As Date = Now.AddSeconds(10)
        Do Until IO.File.Exists(calc & ".ran") OrElse Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        Assert.True(IO.File.Exists(calc & ".ran"))
    End Sub

    <Fact>
    Public Sub FileNewItemAddsAListing()
        TestData.Reset("Teapot")
        Ui.WithMain(Sub(form)
                        form.NewItemToolStripMenuItem.PerformClick()
                        Assert.Equal(2, form.ListingsBindingSource.Count)
                        Assert.Equal(1, form.ListingsBindingSource.Position)
                        Assert.Equal("", form.TextBox3.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub DeleteButtonRemovesTheListingOnSave()
        TestData.Reset("Teapot", "Lamp")
        Ui.WithMain(Sub(form)
                        ' Button3 deletes the current listing, Lamp; the deletion reaches the
                        ' table when Button5 saves.
                        form.ListingsBindingSource.Position = 1
                        Ui.Click(form.Button3)
                        Ui.Click(form.Button5)
                    End Sub)
        Assert.Equal({"Teapot:"}, TestData.StoredListings())
    End Sub

    <Fact>
    Public Sub EachListingShowsItsPictureAndImageButtonSetsOneThatSaves()
        ' A folder of its own: Mono's file dialog can deadlock when closed while it still makes
        ' thumbnails of many pictures.
        Dim folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "braleNex-" & Guid.NewGuid.ToString("N"))).FullName
        Dim file As String = IO.Path.Combine(folder, "picture.png")
        Using picture As New Bitmap(8, 8)
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
        ' Jug is the only listing with neither barcode nor image; Lamp and Vase share the 8x8
        ' picture.
        TestData.Reset("Teapot:Bought:B100", "Lamp:Bought:C200:" & file, "Vase:Bought:D300:" & file, "Jug")
        Ui.WithMain(Sub(form)
                        ' Moving from one listing with a picture to another, as a click on the grid does.
                        form.ListingsBindingSource.Position = 1
                        Assert.Equal(New Size(8, 8), form.PictureBox1.Image.Size)
                        form.ListingsBindingSource.Position = 2
                        Assert.Equal(New Size(8, 8), form.PictureBox1.Image.Size)

                        ' An image is chosen for Jug, which has none; the file dialog starts in
                        ' the picture's folder with its name filled in.
                        form.ListingsBindingSource.Position = 3
                        form.OpenFileDialog1.InitialDirectory = folder
                        form.OpenFileDialog1.FileName = IO.Path.GetFileName(file)
                        Ui.OnNextDialog(Sub(dialog)
                                            Dim deadline As Date = Now.AddSeconds(1)
                                            Do While Now < deadline
                                                Application.DoEvents()
                                            Loop
                                            DirectCast(Ui.Find(dialog, "Open"), Button).PerformClick()
                                        End Sub)
                        form.Button2.PerformClick()
                        Assert.Equal(file, form.TextBox12.Text)
                        Assert.Equal(New Size(8, 8), form.PictureBox1.Image.Size)
                        Ui.Click(form.Button5)
                        ' A fresh dataset filled through the form's adapter shows what was stored,
                        ' and index 3 is Jug, so its image column must hold the chosen file.
                        Dim stored As New Global.braleNex.inventoryDataset
                        form.ListingsTableAdapter.Fill(stored.Listings)
                        Assert.Equal(file, stored.Listings(3).image)

                        ' Find from the last listing, past the end of what it finds.
                        form.ToolStripTextBox1.Text = "B1"
                        form.ToolStripButton5.PerformClick()
                        Assert.Equal({"Teapot"}, GridTitles(form))
                    End Sub)
    End Sub

    <Fact>
    Public Sub ExportToExcelPutsTheListingsOnTheClipboardAsTabSeparatedText()
        TestData.Reset("Teapot:Bought:B100")
        Ui.WithMain(Sub(form)
                        ' Unlike Copy, this layout has a blank line after the table name and
                        ' tab-separated columns, with BarcodeID filled.
                        form.ToolStripButton3.PerformClick()
                        Dim lines As String() = Clipboard.GetText().Split({vbCrLf}, StringSplitOptions.None)
                        Assert.Equal({"Listings", ""}, lines.Take(2))
                        Assert.StartsWith("id" & vbTab & "BarcodeID" & vbTab & "eBayId" & vbTab & "Title" & vbTab, lines(2))
                        Assert.StartsWith("1" & vbTab & "B100" & vbTab & vbTab & "Teapot" & vbTab & vbTab & "Bought" & vbTab, lines(3))
                    End Sub)
    End Sub

    <Fact>
    Public Sub FindShowsTheListingsWithTheBarcodeAndAnEmptyBoxShowsAll()
        TestData.Reset("Teapot:Bought:B100", "Lamp:Bought:C200", "Vase")
        Ui.WithMain(Sub(form)
                        form.ToolStripTextBox1.Text = "B1"
                        form.ToolStripButton5.PerformClick()
                        Assert.Equal({"Teapot"}, GridTitles(form))

                        form.ToolStripTextBox1.Text = ""
                        form.ToolStripButton5.PerformClick()
                        Assert.Equal({"Teapot", "Lamp", "Vase"}, GridTitles(form))
                    End Sub)
    End Sub

    <Fact>
    Public Sub ClockShowsTheTimeOfDay()
        TestData.Reset()
        Ui.WithMain(Sub(form)
                        ' lbltime must tick on its own: the loop pumps messages for up to 5
                        ' seconds until its text changes.
                        Dim first As String = form.lbltime.Text
                        Dim deadline As Date = Now.AddSeconds(5)
                        Do While form.lbltime.Text = first AndAlso Now < deadline
                            Application.DoEvents()
                            Threading.Thread.Sleep(50)
                        Loop
                        Assert.NotEqual(first, form.lbltime.Text)
                        ' If the text holds only a time, CDate gives it a default date, so the gap
                        ' to Now spans whole days; Mod 86400 strips them before the 5-second
                        ' check.
                        Assert.True(Math.Abs((CDate(form.lbltime.Text) - Now).TotalSeconds Mod 86400) < 5)
                    End Sub)
    End Sub

End Class
