' A plain stand-in for the provider's SOAP API server, which can't be had here. It answers
' the client's SOAP 1.1 RPC/encoded requests on loopback from what each request carries:
' a fault when the credentials are missing, else success, the operation's name and each
' field received as name=value (api_password left out). It runs no numbers, accounts or
' billing.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.Xml

''' <summary>
''' Start runs Serve on a background thread that handles one request at a time until Stop closes the
''' listener, which makes GetContext throw and ends the loop. For each request, Answer finds the
''' params element under the body's first child. If params carries an href of the form #id, Answer
''' uses the body element with that id instead. It counts the non-empty username and password
''' fields, then writes either a 500 fault or a string-array reply.
''' </summary>
Public Class StandInServer
    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly listener As New HttpListener()
    Private worker As Thread

    Public Sub New(ByVal port As Integer)
        Me.listener.Prefixes.Add("http://localhost:" & port & "/")
    End Sub

    Public Sub Start()
        Me.listener.Start()
        Me.worker = New Thread(AddressOf Me.Serve)
        Me.worker.IsBackground = True
        Me.worker.Start()
    End Sub

    Public Sub [Stop]()
        Me.listener.Close()
    End Sub

    Private Sub Serve()
        While Me.listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = Me.listener.GetContext()
            Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException
                Return
            End Try
            Try
                Me.Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
                context.Response.Abort()
            End Try
        End While
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim request As New XmlDocument()
        request.Load(context.Request.InputStream)
        Dim namespaces As New XmlNamespaceManager(request.NameTable)
        namespaces.AddNamespace("soap", SoapNs)
        Dim body As XmlElement = CType(request.SelectSingleNode("/soap:Envelope/soap:Body", namespaces), XmlElement)
        Dim operation As XmlElement = CType(body.SelectSingleNode("*"), XmlElement)
        Dim fields As XmlElement = CType(operation.SelectSingleNode("*[local-name()='params']"), XmlElement)
        Dim href As String = fields.GetAttribute("href")
        If href.StartsWith("#") Then
            fields = CType(body.SelectSingleNode("*[@id='" & href.Substring(1) & "']"), XmlElement)
        End If
        Dim items As New List(Of String) From {"success", operation.LocalName}
        Dim credentials As Integer = 0
        For Each field As XmlNode In fields.ChildNodes
            If field.NodeType <> XmlNodeType.Element Then Continue For
            If (field.LocalName = "api_username" OrElse field.LocalName = "api_password") AndAlso field.InnerText <> "" Then credentials += 1
            If field.LocalName <> "api_password" Then items.Add(field.LocalName & "=" & field.InnerText)
        Next
        Dim reply As New MemoryStream()
        Dim writer As XmlWriter = XmlWriter.Create(reply, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
        writer.WriteStartElement("soap", "Envelope", SoapNs)
        writer.WriteAttributeString("xmlns", "soapenc", Nothing, "http://schemas.xmlsoap.org/soap/encoding/")
        writer.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
        writer.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
        writer.WriteStartElement("soap", "Body", SoapNs)
        If credentials < 2 Then
            context.Response.StatusCode = 500
            writer.WriteStartElement("soap", "Fault", SoapNs)
            writer.WriteElementString("faultcode", "soap:Client")
            writer.WriteElementString("faultstring", "missing_credentials")
            ' The credentials are body fields, so SOAP 1.1 wants a detail element.
            writer.WriteElementString("detail", "")
        Else
            writer.WriteStartElement(operation.LocalName & "Response", "urn:RalreVikService")
            writer.WriteStartElement("return", "")
            writer.WriteAttributeString("xsi", "type", Nothing, "soapenc:Array")
            writer.WriteAttributeString("soapenc", "arrayType", Nothing, "xsd:string[" & items.Count & "]")
            For Each item As String In items
                writer.WriteStartElement("item")
                writer.WriteAttributeString("xsi", "type", Nothing, "xsd:string")
                writer.WriteString(item)
                writer.WriteEndElement()
            Next
        End If
        writer.Close()
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = reply.Length
        context.Response.OutputStream.Write(reply.ToArray(), 0, CInt(reply.Length))
        context.Response.Close()
    End Sub
End Class

Module Program
    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8080)
        Dim server As New StandInServer(port)
        server.Start()
        Console.WriteLine("http://localhost:" & port & "/")
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
