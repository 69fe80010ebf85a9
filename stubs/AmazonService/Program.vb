' Stand-in for the product-search SOAP web service, which can't be reached from here. It listens on a
' loopback address (the first argument, else the one src/app.config names) and answers ItemSearch from
' catalogue.xml beside it: the items of the requested SearchIndex whose title, director or actors
' contain every keyword. A request it can't read gets a SOAP fault.
Imports System.Net

Public Module Program

    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Aws As XNamespace = "http://webservices.amazon.com/AWSECommerceService/2011-08-01"

    Public Sub Main(ByVal args As String())
        Dim prefix As String = If(args.Length > 0, args(0), "http://127.0.0.1:8731/")
        Dim listener As New HttpListener
        listener.Prefixes.Add(prefix)
        listener.Start()
        Console.WriteLine("Product-search stand-in listening on " & prefix)
        Serve(listener)
    End Sub

    ''' <summary>
    ''' Answers the requests that come to the started listener, one at a time, until the process ends.
    ''' </summary>
    Public Sub Serve(ByVal listener As HttpListener)
        Dim catalogue As XDocument = XDocument.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "catalogue.xml"))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim answer As XElement
            Try
                answer = ItemSearch(catalogue, XDocument.Load(context.Request.InputStream).Descendants(Aws + "ItemSearch").Single())
            Catch ex As Exception
                context.Response.StatusCode = 500
                answer = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", ex.Message))
            End Try
            context.Response.ContentType = "text/xml; charset=utf-8"
            Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", answer))
            envelope.Save(context.Response.OutputStream)
            context.Response.Close()
        Loop
    End Sub

    Private Function ItemSearch(ByVal catalogue As XDocument, ByVal search As XElement) As XElement
        Dim items As New XElement(Aws + "Items")
        For Each request As XElement In search.Elements(Aws + "Request")
            Dim index As String = request.Element(Aws + "SearchIndex").Value
            Dim keywords() As String = request.Element(Aws + "Keywords").Value.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            For Each item As XElement In catalogue.Root.Elements(Aws + "Item")
                Dim searched As String = String.Join(" ", From field In item.Descendants() Where field.Name.LocalName = "Title" OrElse field.Name.LocalName = "Director" OrElse field.Name.LocalName = "Actor" Select field.Value)
                If item.Attribute("SearchIndex").Value = index AndAlso keywords.All(Function(k) searched.IndexOf(k, StringComparison.OrdinalIgnoreCase) >= 0) Then
                    items.Add(New XElement(Aws + "Item", item.Elements()))
                End If
            Next
        Next
        Return New XElement(Aws + "ItemSearchResponse", items)
    End Function
End Module
