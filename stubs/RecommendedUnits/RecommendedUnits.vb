' Stand-in for the maker's recommended-units web service, which cannot be had here. It answers
' GET /calculator/RecommendedUnits.ashx?intemp=..&ambtemp=..&capacity=.. (°F, °F, BTUH) with the
' units of catalogue.csv whose rating covers the capacity and whose limits cover both
' temperatures, as XML in the column order Form1.GetRecommendedUnits renames: model, rating,
' depth, voltage, URL. Any other path gets 404. Run: mono RecommendedUnits.exe [prefix], the
' prefix defaulting to http://127.0.0.1:8765/.
Public Module RecommendedUnitsService

    Sub Main(ByVal args As String())
        Dim strPrefix As String = If(args.Length > 0, args(0), "http://127.0.0.1:8765/")
        Start(strPrefix)
        Console.WriteLine("Recommended-units stand-in listening on " & strPrefix)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ' Starts answering on strPrefix from a background thread.
    Public Sub Start(ByVal strPrefix As String)
        Dim listener As New Net.HttpListener()
        listener.Prefixes.Add(strPrefix)
        listener.Start()
        Dim worker As New Threading.Thread(Sub() Serve(listener)) With {.IsBackground = True}
        worker.Start()
    End Sub

    Private Sub Serve(ByVal listener As Net.HttpListener)
        Do While listener.IsListening
            Dim context As Net.HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Exit Do
            End Try
            Try
                Answer(context)
            Catch ex As Exception
                context.Response.StatusCode = 400
            End Try
            context.Response.Close()
        Loop
    End Sub

    Private Sub Answer(ByVal context As Net.HttpListenerContext)
        If context.Request.Url.AbsolutePath <> "/calculator/RecommendedUnits.ashx" Then
            context.Response.StatusCode = 404
            Return
        End If
        Dim query = context.Request.QueryString
        Dim invariant = Globalization.CultureInfo.InvariantCulture
        Dim dblInternalTemp As Double = Double.Parse(query("intemp"), invariant)
        Dim dblAmbientTemp As Double = Double.Parse(query("ambtemp"), invariant)
        Dim dblCapacity As Double = Double.Parse(query("capacity"), invariant)

        Dim buffer As New IO.MemoryStream()
        Using writer = Xml.XmlWriter.Create(buffer)
            writer.WriteStartElement("RecommendedUnits")
            Dim strCatalogue = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "catalogue.csv")
            For Each strLine In IO.File.ReadAllLines(strCatalogue).Skip(1)
                ' Model, rating (BTUH), depth, voltage, URL path, highest ambient and lowest
                ' enclosure temperature (°F) the unit is rated for.
                Dim fields = strLine.Split(","c)
                If Double.Parse(fields(1), invariant) >= dblCapacity AndAlso dblAmbientTemp <= Double.Parse(fields(5), invariant) _
                    AndAlso dblInternalTemp >= Double.Parse(fields(6), invariant) Then
                    writer.WriteStartElement("Unit")
                    writer.WriteElementString("Model", fields(0))
                    writer.WriteElementString("Rating", fields(1))
                    writer.WriteElementString("Depth", fields(2))
                    writer.WriteElementString("Voltage", fields(3))
                    writer.WriteElementString("Url", fields(4))
                    writer.WriteEndElement()
                End If
            Next
            writer.WriteEndElement()
        End Using
        context.Response.ContentType = "text/xml"
        context.Response.OutputStream.Write(buffer.ToArray(), 0, CInt(buffer.Length))
    End Sub

End Module
