' Stand-in for the DRAVADEX web service, which cannot be had here. It answers the two SOAP 1.1 operations
' that UpdateQUANETIA calls, LoginTest and Get_DataTable, from a SQLite database made at start from a SQL script.
' Usage: DravadexService [address (http://127.0.0.1:8080/)] [SQL script (T_DLLS.sql beside the program)]
Imports System.Data
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml
Imports Microsoft.Data.Sqlite

Module Program

    Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const ServiceNamespace As String = "http://tempuri.org/"
    Const ServicePath As String = "/webservice_dravadex/ws_dravadex_quanetia.asmx"

    Private Db As SqliteConnection

    Sub Main(args As String())
        Dim address As String = If(args.Length > 0, args(0), "http://127.0.0.1:8080/")
        Dim script As String = If(args.Length > 1, args(1), Path.Combine(AppContext.BaseDirectory, "T_DLLS.sql"))
        Db = New SqliteConnection("Data Source=:memory:")
        Db.Open()
        Using command As New SqliteCommand(File.ReadAllText(script), Db)
            command.ExecuteNonQuery()
        End Using
        Dim listener As New HttpListener()
        listener.Prefixes.Add(address)
        listener.Start()
        Console.WriteLine("DRAVADEX stand-in on " & address)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
            Finally
                context.Response.Close()
            End Try
        Loop
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        If context.Request.HttpMethod <> "POST" OrElse Not context.Request.Url.AbsolutePath.Equals(ServicePath, StringComparison.OrdinalIgnoreCase) Then
            context.Response.StatusCode = 404
            Return
        End If
        Dim request As New XmlDocument()
        request.Load(context.Request.InputStream)
        Dim names As New XmlNamespaceManager(request.NameTable)
        names.AddNamespace("soap", SoapNamespace)
        names.AddNamespace("service", ServiceNamespace)
        Dim operation As XmlElement = CType(request.SelectSingleNode("/soap:Envelope/soap:Body/service:*", names), XmlElement)
        Dim name As String = If(operation Is Nothing, "", operation.LocalName)
        Dim table As DataTable = Nothing
        Dim fault As String = Nothing
        Try
            Select Case name
                Case "LoginTest"
                Case "Get_DataTable"
                    table = Query(operation("sql", ServiceNamespace).InnerText)
                Case Else
                    Throw New InvalidOperationException("Unknown operation: " & name)
            End Select
        Catch ex As Exception
            fault = ex.Message
        End Try

        context.Response.StatusCode = If(fault Is Nothing, 200, 500)
        context.Response.ContentType = "text/xml; charset=utf-8"
        Using writer As XmlWriter = XmlWriter.Create(context.Response.OutputStream, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            writer.WriteStartElement("soap", "Envelope", SoapNamespace)
            writer.WriteStartElement("Body", SoapNamespace)
            If fault IsNot Nothing Then
                writer.WriteStartElement("Fault", SoapNamespace)
                writer.WriteElementString("faultcode", "soap:Server")
                writer.WriteElementString("faultstring", fault)
                writer.WriteEndElement()
            Else
                writer.WriteStartElement(name & "Response", ServiceNamespace)
                writer.WriteStartElement(name & "Result", ServiceNamespace)
                If table Is Nothing Then
                    writer.WriteString("True")
                Else
                    table.WriteXmlSchema(writer)
                    table.WriteXml(writer, XmlWriteMode.DiffGram)
                End If
                writer.WriteEndElement()
                writer.WriteEndElement()
            End If
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
    End Sub

    Private Function Query(sql As String) As DataTable
        Dim table As New DataTable("Table")
        Using command As New SqliteCommand(sql, Db), reader As SqliteDataReader = command.ExecuteReader()
            For i As Integer = 0 To reader.FieldCount - 1
                table.Columns.Add(reader.GetName(i), reader.GetFieldType(i))
            Next
            While reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                table.Rows.Add(values)
            End While
        End Using
        Return table
    End Function

End Module
