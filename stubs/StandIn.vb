' Stand-in for the registration and version web service that src/Reference.vb calls. The real
' server can't be had, so this one answers its 38 operations on this machine only: the version
' numbers and the Update DataSet come from banben.xml beside it, and every licence operation
' (log-in, registration, binding, return, retrieval) is always refused.
Imports System.Data
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.Xml

Public Module StandIn
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const ServiceNamespace As String = "http://tempuri.org/"
    Private ReadOnly LicenceOperations() As String = {"denglu", "xingcaidenglu", "zhuce", "xingcaizhuce", "Binding", "fanhui", "xingcaifanhui", "zhaohui", "xingcaizhaohui"}

    Public Sub Main(ByVal args() As String)
        Dim prefix As String = If(args.Length > 0, args(0), "http://localhost:8080/")
        Start(prefix)
        Console.WriteLine("Stand-in web service listening on " & prefix)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>Starts answering on prefix from a background thread; closing the listener stops it.</summary>
    Public Function Start(ByVal prefix As String) As HttpListener
        Dim data As New DataSet()
        data.ReadXml(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "banben.xml"))
        data.Tables("banben").PrimaryKey = {data.Tables("banben").Columns("name")}
        Dim listener As New HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        Dim worker As New Thread(
            Sub()
                Do
                    Dim context As HttpListenerContext
                    Try
                        context = listener.GetContext()
                    Catch When Not listener.IsListening
                        Exit Do
                    End Try
                    Answer(context, data)
                Loop
            End Sub)
        worker.IsBackground = True
        worker.Start()
        Return listener
    End Function

    Private Sub Answer(ByVal context As HttpListenerContext, ByVal data As DataSet)
        Dim operation As String = If(context.Request.Headers("SOAPAction"), "").Trim(""""c).Replace(ServiceNamespace, "")
        Dim fault As String = Nothing
        Dim row As DataRow = Nothing
        If Array.IndexOf(LicenceOperations, operation) >= 0 Then
            fault = "The stand-in refuses " & operation & "."
        ElseIf operation <> "Update" Then
            row = data.Tables("banben").Rows.Find(operation)
            If row Is Nothing Then fault = "The stand-in holds no version number for " & operation & "."
        End If
        Dim body As New MemoryStream()
        Using writer As XmlWriter = XmlWriter.Create(body, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            writer.WriteStartElement("soap", "Envelope", SoapNamespace)
            writer.WriteStartElement("Body", SoapNamespace)
            If fault IsNot Nothing Then
                writer.WriteStartElement("Fault", SoapNamespace)
                writer.WriteElementString("faultcode", "", "soap:Server")
                writer.WriteElementString("faultstring", "", fault)
                writer.WriteEndElement()
            Else
                writer.WriteStartElement(operation & "Response", ServiceNamespace)
                writer.WriteStartElement(operation & "Result", ServiceNamespace)
                If operation = "Update" Then
                    data.WriteXmlSchema(writer)
                    data.WriteXml(writer, XmlWriteMode.DiffGram)
                Else
                    writer.WriteString(CStr(row("number")))
                End If
                writer.WriteEndElement()
                writer.WriteEndElement()
            End If
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
        context.Response.StatusCode = If(fault Is Nothing, 200, 500)
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = body.Length
        context.Response.OutputStream.Write(body.ToArray(), 0, CInt(body.Length))
        context.Response.Close()
    End Sub
End Module
