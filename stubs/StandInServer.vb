' STAND-IN, NOT THE REAL SERVICE. This is a plain stand-in for the hospital's patient
' administration web service, which can't be had here. It speaks the same protocol (SOAP 1.1,
' RPC/encoded): it reads the operation from the first element of the posted Body and its
' parameters from that element's children, in order, and answers <OpResponse> in the
' urn:UMyrddinWSIntf-IMyrddinWS namespace with one "return" string computed from the request:
' Op(Name1=Value1, Name2=Value2, ...). It holds no data and no list of operations.
Option Strict Off
Option Explicit On

Public Class StandInServer
    Implements System.IDisposable
    
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    
    Private Const ServiceNamespace As String = "urn:UMyrddinWSIntf-IMyrddinWS"
    
    Private ReadOnly listener As New System.Net.HttpListener()
    
    ''' <summary>
    ''' Starts listening on prefix, an address such as http://localhost:8080/soap/ that ends in a slash.
    ''' </summary>
    Public Sub New(ByVal prefix As String)
        Me.listener.Prefixes.Add(prefix)
        Me.listener.Start()
        Dim worker As New System.Threading.Thread(AddressOf Me.Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub
    
    Private Sub Serve()
        While Me.listener.IsListening
            Dim context As System.Net.HttpListenerContext
            Try
                context = Me.listener.GetContext()
            Catch ex As System.Exception
                Return
            End Try
            Try
                Me.Answer(context)
            Catch ex As System.Exception
                ' A request that is not a SOAP envelope, such as a browser's GET, is refused and
                ' the server keeps serving.
                context.Response.StatusCode = 400
            End Try
            context.Response.Close()
        End While
    End Sub
    
    Private Sub Answer(ByVal context As System.Net.HttpListenerContext)
        Dim request As New System.Xml.XmlDocument()
        request.Load(context.Request.InputStream)
        Dim operation As System.Xml.XmlElement = FirstElement(request.DocumentElement.Item("Body", SoapNamespace))
        Dim reply As New System.Text.StringBuilder(operation.LocalName & "(")
        Dim count As Integer = 0
        For Each node As System.Xml.XmlNode In operation.ChildNodes
            If (TypeOf node Is System.Xml.XmlElement) Then
                If (count > 0) Then reply.Append(", ")
                reply.Append(node.LocalName).Append("=").Append(node.InnerText)
                count = count + 1
            End If
        Next
        reply.Append(")")
        
        context.Response.ContentType = "text/xml; charset=utf-8"
        Dim settings As New System.Xml.XmlWriterSettings()
        settings.Encoding = New System.Text.UTF8Encoding(False)
        Using writer As System.Xml.XmlWriter = System.Xml.XmlWriter.Create(context.Response.OutputStream, settings)
            writer.WriteStartElement("soap", "Envelope", SoapNamespace)
            writer.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
            writer.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
            writer.WriteStartElement("Body", SoapNamespace)
            writer.WriteAttributeString("encodingStyle", SoapNamespace, "http://schemas.xmlsoap.org/soap/encoding/")
            writer.WriteStartElement("ns1", operation.LocalName & "Response", ServiceNamespace)
            writer.WriteStartElement("return")
            writer.WriteAttributeString("type", "http://www.w3.org/2001/XMLSchema-instance", "xsd:string")
            writer.WriteString(reply.ToString())
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
    End Sub
    
    Private Shared Function FirstElement(ByVal parent As System.Xml.XmlNode) As System.Xml.XmlElement
        For Each node As System.Xml.XmlNode In parent.ChildNodes
            If (TypeOf node Is System.Xml.XmlElement) Then Return CType(node, System.Xml.XmlElement)
        Next
        Return Nothing
    End Function
    
    Public Sub Dispose() Implements System.IDisposable.Dispose
        Me.listener.Close()
    End Sub
    
    ''' <summary>
    ''' Listens on the address given as the first argument, else on the library's default address.
    ''' </summary>
    Public Shared Sub Main(ByVal args() As String)
        Dim prefix As String = New Global.PTSPatientLookup.WebServicePatientLookup.IMyrddinWSservice().Url
        If (args.Length > 0) Then prefix = args(0)
        Dim server As New StandInServer(prefix)
        System.Console.WriteLine("Stand-in patient administration service listening on " & prefix & " (Ctrl+C stops it)")
        System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
    End Sub
End Class
