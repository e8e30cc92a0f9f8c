' A STAND-IN, NOT A REPORT SERVER. It answers the ReportService2010 SOAP endpoint over HttpListener
' so that the client library can run here. It keeps its catalog and settings in memory, renders
' no report, runs no schedule, delivers nothing, connects to no database and checks no password.
' Every operation is a public method of this class named as the operation: it reads its
' arguments by local name and returns the children of the OpResponse wrapper. A bad argument
' throws SoapFault, which goes back as a SOAP fault with faultcode soap:Client.
Partial Public Class ReportServer
    Public Shared ReadOnly NS As XNamespace = "http://schemas.microsoft.com/sqlserver/reporting/2010/03/01/ReportServer"
    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Xsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"
    Private ReadOnly listener As New HttpListener()
    Private ReadOnly ProcessUser As String = Environment.UserName
    Private CurrentUser As String = ProcessUser
    Private RequestHeader As XElement
    Public ReadOnly Url As String

    Public Sub New(url As String)
        Me.Url = url
        listener.Prefixes.Add(url.Substring(0, url.LastIndexOf("/"c) + 1))
        Items("/") = New Item With {.Path = "/", .TypeName = "Folder", .CreatedBy = ProcessUser, .ModifiedBy = ProcessUser}
    End Sub

    Public Sub Start()
        listener.Start()
        Dim worker As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Return
            End Try
            Dim status = 200
            Dim answer As XElement
            Try
                Dim envelope = XDocument.Load(context.Request.InputStream).Root
                RequestHeader = envelope.Element(Soap + "Header")
                Dim request = envelope.Element(Soap + "Body").Elements().First()
                Dim operation = request.Name.LocalName
                Dim method = GetType(ReportServer).GetMethod(operation, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
                If method Is Nothing OrElse method.GetParameters().Length <> 1 Then Throw New SoapFault(operation & " is not served by the stand-in report server.")
                answer = New XElement(NS + (operation & "Response"), method.Invoke(Me, New Object() {request}))
            Catch ex As Exception
                Dim cause = If(TypeOf ex Is Reflection.TargetInvocationException, ex.InnerException, ex)
                status = 500
                answer = New XElement(Soap + "Fault", New XElement("faultcode", If(TypeOf cause Is SoapFault, "soap:Client", "soap:Server")), New XElement("faultstring", cause.Message))
            End Try
            Dim reply As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XAttribute(XNamespace.Xmlns + "xsi", Xsi),
                New XElement(Soap + "Header", E("ServerInfoHeader", E("ReportServerDateTime", Now.ToString("s")), E("ReportServerEdition", "Stand-in"))),
                New XElement(Soap + "Body", answer))
            Dim bytes = Text.Encoding.UTF8.GetBytes(reply.ToString(SaveOptions.DisableFormatting))
            context.Response.StatusCode = status
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.ContentLength64 = bytes.Length
            Try
                context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                context.Response.Close()
            Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is HttpListenerException
                ' The client went away before its answer: drop the connection and serve the next request.
                context.Response.Abort()
            End Try
        End While
    End Sub

    ' An element in the service namespace.
    Private Shared Function E(name As String, ParamArray content() As Object) As XElement
        Return New XElement(NS + name, content)
    End Function

    ' An element for a value, left out when the value is Nothing.
    Private Shared Function V(name As String, value As Object) As XElement
        Return If(value Is Nothing, Nothing, E(name, value))
    End Function

    ' A String() member: one <string> element a value.
    Private Shared Function Strings(name As String, values As IEnumerable(Of String)) As XElement
        Return E(name, values.Select(Function(s) E("string", s)))
    End Function

    ' A copy of a kept element under another name, its xsi:type written so that it resolves anywhere.
    Private Shared Function Renamed(kept As XElement, name As String) As XElement
        If kept Is Nothing Then Return Nothing
        Dim copy = New XElement(NS + name, kept.Attributes().Where(Function(a) Not a.IsNamespaceDeclaration), kept.Nodes())
        Dim type = copy.Attribute(Xsi + "type")
        If type IsNot Nothing Then type.Value = type.Value.Substring(type.Value.IndexOf(":"c) + 1)
        Return copy
    End Function

    ' The argument element of that local name; Nothing when it is missing or nil.
    Private Shared Function Arg(request As XElement, name As String) As XElement
        Dim found = request.Elements().FirstOrDefault(Function(x) x.Name.LocalName = name)
        If found Is Nothing OrElse CStr(found.Attribute(Xsi + "nil")) = "true" Then Return Nothing
        Return found
    End Function

    Private Shared Function Str(request As XElement, name As String) As String
        Dim found = Arg(request, name)
        Return If(found Is Nothing, Nothing, found.Value)
    End Function

    Private Shared Function Bool(request As XElement, name As String) As Boolean
        Return Str(request, name) = "true" OrElse Str(request, name) = "1"
    End Function

    ' The items of an array argument; none when it is missing.
    Private Shared Function List(request As XElement, name As String) As IEnumerable(Of XElement)
        Dim found = Arg(request, name)
        Return If(found Is Nothing, Enumerable.Empty(Of XElement)(), found.Elements())
    End Function

    Private Shared Function NewID() As String
        Return Guid.NewGuid().ToString()
    End Function
End Class

Public Class SoapFault
    Inherits Exception

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub
End Class
