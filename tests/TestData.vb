Imports MySqlConnector

''' <summary>
''' The tests' own database, made from src/schema.sql beside the program's; My.Settings points the
''' program at it. Also reads the PDFs that the cups-pdf printer writes.
''' </summary>
Friend Module TestData
    Private Created As Boolean

    ''' <summary>
    ''' Empties the test database's Listings table, making the database first, and adds a listing
    ''' for each title, with its status, barcode and image after colons ("Teapot:Bought:B100:/tmp/a.png").
    ''' </summary>
    Public Sub Reset(ByVal ParamArray listings As String())
        If Not Created Then
            Dim builder As New MySqlConnectionStringBuilder(Global.braleNex.My.MySettings.Default.ListingsConnectionString)
            Dim name As String = builder.Database & "_test"
            builder.Database = ""
            Dim schema As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
            Execute(builder.ConnectionString, "DROP DATABASE IF EXISTS " & name & "; CREATE DATABASE " & name & "; USE " & name & "; " & schema)
            builder.Database = name
            Global.braleNex.My.MySettings.Default("ListingsConnectionString") = builder.ConnectionString
            Created = True
        End If
        Execute(Global.braleNex.My.MySettings.Default.ListingsConnectionString, "TRUNCATE TABLE Listings")
        For Each listing As String In listings
            Dim parts As String() = listing.Split(":"c)
            Execute(Global.braleNex.My.MySettings.Default.ListingsConnectionString, "INSERT INTO Listings (Title, Status, BarcodeID, image) VALUES (@p0, @p1, @p2, @p3)",
                    parts(0), If(parts.Length > 1, parts(1), Nothing), If(parts.Length > 2, parts(2), Nothing), If(parts.Length > 3, parts(3), Nothing))
        Next
    End Sub

    Private Sub Execute(ByVal connectionString As String, ByVal sql As String, ByVal ParamArray values As Object())
        Using connection As New MySqlConnection(connectionString), command As New MySqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' The listings in the database, oldest first, as Reset takes them ("Teapot:Bought").
    ''' </summary>
    Public Function StoredListings() As String()
        Dim data As New Global.braleNex.inventoryDataset
        Dim adapter As New Global.braleNex.inventoryDatasetTableAdapters.ListingsTableAdapter
        adapter.Fill(data.Listings)
        Return data.Listings.Cast(Of Global.braleNex.inventoryDataset.ListingsRow).Select(Function(row) row("Title").ToString & ":" & row("Status").ToString).ToArray()
    End Function

    Public Function PdfsPrinted() As String()
        Dim folder As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        If Not IO.Directory.Exists(folder) Then Return New String() {}
        Return IO.Directory.GetFiles(folder, "*.pdf")
    End Function

    ''' <summary>
    ''' Waits for a PDF that was not among before and returns its text.
    ''' </summary>
    Public Function TextOfNewPdf(ByVal before As String()) As String
        Dim deadline As Date = Now.AddSeconds(60)
        Do While Now < deadline
            Dim found As String = PdfsPrinted().Except(before).FirstOrDefault()
            If found IsNot Nothing Then
                Threading.Thread.Sleep(2000)
                Dim pdftotext As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & found & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim text As String = pdftotext.StandardOutput.ReadToEnd()
                pdftotext.WaitForExit()
                Return text
            End If
            Threading.Thread.Sleep(500)
        Loop
        Throw New TimeoutException("no PDF was printed")
    End Function
End Module
