''' <summary>
''' Stand-in for the SMS web service. Answers the client's SOAP 1.1 calls (document/literal,
''' wrapped) over HttpListener on localhost. Each operation is named Family_IN_OUT, where IN is the
''' form of Data and OUT the form of the result (STR: XML text, DS: DataSet, ZIP: gzipped XML laid
''' out as Form1.Zip lays it out). Every answer is computed from the request and the store, which
''' Send and ShortCode_Update change in memory only.
''' </summary>
Public Class StubServer

    Public Const ServicePath As String = "/api5/api.asmx"
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Families() As String = {"Send", "Sent", "Reply", "ShortCode", "ShortCode_Update", "ShortCode_Get", "Groups_List"}
    Private Shared ReadOnly Forms() As String = {"STR", "DS", "ZIP"}
    Private Shared ReadOnly DateColumns() As String = {"received", "statusdate", "enddate", "groupcreated"}

    Private ReadOnly store As New DataSet
    Private ReadOnly listener As New HttpListener
    Private nextEventId As Integer = 1

    Public Sub New(ByVal storePath As String)
        store.ReadXml(storePath)
        NewTable(store, "sent", "sentid,eventid,smstype,numto,data,flash,customerid,status,statusdate")
    End Sub

    Public Sub Start(ByVal port As Integer)
        listener.Prefixes.Add("http://localhost:" & port & "/")
        listener.Start()
        Dim worker As New Thread(AddressOf Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Private Sub Serve()
        Do
            Answer(listener.GetContext())
        Loop
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim status As Integer = 200
        Dim body As String
        Try
            If context.Request.Url.AbsolutePath <> ServicePath Then Throw New InvalidOperationException("No service at " & context.Request.Url.AbsolutePath)
            Dim envelope As New XmlDocument
            envelope.Load(context.Request.InputStream)
            Dim soapBody As XmlNode = envelope.GetElementsByTagName("Body", SoapNamespace)(0)
            Dim operation As XmlElement = soapBody.ChildNodes.OfType(Of XmlElement)().First()
            body = Respond(operation)
        Catch ex As Exception
            status = 500
            body = Fault(ex.Message)
        End Try
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(body)
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    Private Function Respond(ByVal operation As XmlElement) As String
        Dim tags() As String = operation.LocalName.Split("_"c)
        Dim outForm As String = tags(tags.Length - 1)
        Dim family As String = String.Join("_", tags, 0, Math.Max(tags.Length - 2, 1))
        Dim inForm As String = If(tags.Length > 2, tags(tags.Length - 2), "")
        Dim known As Boolean = If(family = "Credits", tags.Length = 2, Families.Contains(family) AndAlso Forms.Contains(inForm)) AndAlso Forms.Contains(outForm)
        If Not known Then Throw New InvalidOperationException("Unknown operation " & operation.LocalName)

        Dim account As DataRow = store.Tables("account").Rows.Cast(Of DataRow)().FirstOrDefault(
            Function(r) r("username").Equals(Child(operation, "Username")) AndAlso r("password").Equals(Child(operation, "Password")))
        If account Is Nothing Then Throw New UnauthorizedAccessException("Invalid Username or Password")

        Dim request As DataSet = If(family = "Credits", New DataSet, ReadData(operation, inForm))
        Dim reply As New DataSet("response")
        Select Case family
            Case "Credits"
                Dim credits As DataTable = NewTable(reply, "credits", "balance")
                credits.Rows.Add(account("credits"))
            Case "Send"
                Send(request, account, reply)
            Case "Sent"
                List(request, store.Tables("sent"), "sentid", reply)
            Case "Reply"
                List(request, store.Tables("replies"), "replyid", reply)
            Case "ShortCode"
                Project(request, store.Tables("shortcodes").Rows.Cast(Of DataRow)(), Setting(request, "cols_returned", ""), store.Tables("shortcodes"), reply)
            Case "ShortCode_Update"
                Dim shortcode As DataRow = FindShortCode(request)
                If shortcode Is Nothing Then Throw New ArgumentException("No shortcode with id " & Setting(request, "id", ""))
                For Each column As DataColumn In request.Tables("settings").Columns
                    Dim value As Object = request.Tables("settings").Rows(0)(column)
                    If column.ColumnName.ToLowerInvariant() <> "id" AndAlso shortcode.Table.Columns.Contains(column.ColumnName) AndAlso Not IsDBNull(value) Then
                        shortcode(column.ColumnName) = value
                    End If
                Next
                Project(request, {shortcode}, "", shortcode.Table, reply)
            Case "ShortCode_Get"
                Dim messages As IEnumerable(Of DataRow) = store.Tables("messages").Rows.Cast(Of DataRow)()
                If Number(request, "id", 0) <> 0 Then
                    Dim shortcode As DataRow = FindShortCode(request)
                    messages = messages.Where(Function(m) shortcode IsNot Nothing AndAlso m("shortcode").Equals(shortcode("shortcode")))
                End If
                Project(request, messages, "", store.Tables("messages"), reply)
            Case "Groups_List"
                Project(request, store.Tables("groups").Rows.Cast(Of DataRow)(), Setting(request, "cols_returned", ""), store.Tables("groups"), reply)
        End Select
        Return Envelope(operation, outForm, reply)
    End Function

    ''' <summary>
    ''' Each entry takes the settings' default_FIELD where its own field is empty or missing. An
    ''' entry that passes is stored as sent and charged one credit, unless live is False.
    ''' </summary>
    Private Sub Send(ByVal request As DataSet, ByVal account As DataRow, ByVal reply As DataSet)
        Dim live As Boolean = Flag(request, "live", True)
        Dim eventId As Integer = nextEventId
        nextEventId += 1
        Dim success As New DataTable("entries_success")
        Dim failed As New DataTable("entries_failed")
        AddColumns(success, "customerid,numto,status")
        AddColumns(failed, "customerid,numto,reason")
        Dim entries As DataTable = If(request.Tables("entries"), New DataTable)
        For Each entry As DataRow In entries.Rows
            Dim field As Func(Of String, String) = Function(name) If(Text(entry, name) <> "", Text(entry, name), Setting(request, "default_" & name, ""))
            Dim numto As String = Text(entry, "numto")
            Dim smstype As String = If(field("type") <> "", field("type"), "SMS")
            Dim credits As Integer = Integer.Parse(account("credits").ToString())
            Dim reason As String = Nothing
            If numto = "" OrElse Not numto.All(Function(c) c >= "0"c AndAlso c <= "9"c) Then
                reason = "Invalid numto"
            ElseIf Not {"SMS", "VCARD", "WPUSH"}.Contains(smstype.ToUpperInvariant()) Then
                reason = "Invalid type " & smstype
            ElseIf field("data1") = "" Then
                reason = "No data1"
            ElseIf credits < 1 Then
                reason = "No credits left"
            End If
            If reason IsNot Nothing Then
                failed.Rows.Add(Text(entry, "customerid"), numto, reason)
            ElseIf live Then
                Dim sent As DataTable = store.Tables("sent")
                sent.Rows.Add(sent.Rows.Count + 1, eventId, smstype, numto, field("data1"), field("flash"), Text(entry, "customerid"), "Sent", DateTime.Now.ToString("s"))
                account("credits") = (credits - 1).ToString()
                success.Rows.Add(Text(entry, "customerid"), numto, "Sent")
            Else
                success.Rows.Add(Text(entry, "customerid"), numto, "Checked")
            End If
        Next
        Dim result As New DataTable("result")
        Dim counts As New Dictionary(Of String, Object) From {
            {"credits", account("credits")}, {"msgs_success_count", success.Rows.Count}, {"msgs_failed_count", failed.Rows.Count}}
        For Each count As KeyValuePair(Of String, Object) In counts
            If Flag(request, "return_" & count.Key, False) Then result.Columns.Add(count.Key)
        Next
        If result.Columns.Count > 0 Then
            result.Rows.Add(result.Columns.Cast(Of DataColumn)().Select(Function(c) counts(c.ColumnName)).ToArray())
            reply.Tables.Add(result)
        End If
        If Flag(request, "return_entries_success_status", False) Then reply.Tables.Add(success)
        If Flag(request, "return_entries_failed_status", False) Then reply.Tables.Add(failed)
    End Sub

    ''' <summary>Rows whose id is above the id setting, oldest first, at most max_recs (0: all).</summary>
    Private Sub List(ByVal request As DataSet, ByVal table As DataTable, ByVal idColumn As String, ByVal reply As DataSet)
        Dim afterId As Integer = Number(request, "id", 0)
        Dim rows As IEnumerable(Of DataRow) = table.Rows.Cast(Of DataRow)().
            Where(Function(r) CInt(r(idColumn)) > afterId).OrderBy(Function(r) CInt(r(idColumn)))
        Dim maxRecs As Integer = Number(request, "max_recs", 0)
        If maxRecs > 0 Then rows = rows.Take(maxRecs)
        Project(request, rows, Setting(request, "cols_returned", ""), table, reply)
    End Sub

    ''' <summary>
    ''' Copies rows into the reply with only the columns that cols names (any case; empty: all),
    ''' writing dates with the date_format setting.
    ''' </summary>
    Private Sub Project(ByVal request As DataSet, ByVal rows As IEnumerable(Of DataRow), ByVal cols As String, ByVal source As DataTable, ByVal reply As DataSet)
        Dim names() As String = cols.Split(","c).Select(Function(n) n.Trim()).Where(Function(n) source.Columns.Contains(n)).
            Select(Function(n) source.Columns(n).ColumnName).Distinct().ToArray()
        If names.Length = 0 Then names = source.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray()
        Dim format As String = Setting(request, "date_format", "yyyy-MM-dd HH:mm:ss")
        Dim table As DataTable = NewTable(reply, source.TableName, String.Join(",", names))
        For Each row As DataRow In rows
            table.Rows.Add(names.Select(Function(n) If(DateColumns.Contains(n) AndAlso Text(row, n) <> "",
                DateTime.Parse(Text(row, n), CultureInfo.InvariantCulture).ToString(format, CultureInfo.InvariantCulture), Text(row, n))).ToArray())
        Next
    End Sub

    Private Function FindShortCode(ByVal request As DataSet) As DataRow
        Dim id As Integer = Number(request, "id", 0)
        Return store.Tables("shortcodes").Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) CInt(r("id")) = id)
    End Function

    Private Shared Function ReadData(ByVal operation As XmlElement, ByVal form As String) As DataSet
        Dim data As New DataSet
        Try
            Dim element As XmlElement = operation.ChildNodes.OfType(Of XmlElement)().First(Function(e) e.LocalName = "Data")
            Select Case form
                Case "STR"
                    data.ReadXml(New StringReader(element.InnerText))
                Case "DS"
                    data.ReadXmlSchema(New XmlNodeReader(element.ChildNodes.OfType(Of XmlElement)().First(Function(e) e.LocalName = "schema")))
                    data.ReadXml(New XmlNodeReader(element.ChildNodes.OfType(Of XmlElement)().First(Function(e) e.LocalName = "diffgram")), XmlReadMode.DiffGram)
                Case "ZIP"
                    Dim bytes() As Byte = Convert.FromBase64String(element.InnerText)
                    Using reader As New StreamReader(New GZipStream(New MemoryStream(bytes, 0, bytes.Length - 1), CompressionMode.Decompress), Encoding.UTF8)
                        data.ReadXml(New StringReader(reader.ReadToEnd()))
                    End Using
            End Select
        Catch ex As Exception
            Throw New InvalidDataException("Data could not be read: " & ex.Message)
        End Try
        Return data
    End Function

    Private Shared Function Envelope(ByVal operation As XmlElement, ByVal form As String, ByVal reply As DataSet) As String
        Dim text As New StringWriter
        Using writer As XmlWriter = XmlWriter.Create(text, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            writer.WriteStartElement("soap", "Envelope", SoapNamespace)
            writer.WriteStartElement("soap", "Body", SoapNamespace)
            writer.WriteStartElement(operation.LocalName & "Response", operation.NamespaceURI)
            writer.WriteStartElement(operation.LocalName & "Result", operation.NamespaceURI)
            Select Case form
                Case "STR"
                    writer.WriteString(reply.GetXml())
                Case "DS"
                    reply.AcceptChanges()
                    reply.WriteXmlSchema(writer)
                    reply.WriteXml(writer, XmlWriteMode.DiffGram)
                Case "ZIP"
                    Dim zipped As New MemoryStream
                    Using zip As New GZipStream(zipped, CompressionMode.Compress, True)
                        Dim xml() As Byte = Encoding.UTF8.GetBytes(reply.GetXml())
                        zip.Write(xml, 0, xml.Length)
                    End Using
                    ' One trailing byte, as Form1.Zip leaves it and Form1.Unzip expects it.
                    zipped.WriteByte(0)
                    writer.WriteBase64(zipped.ToArray(), 0, CInt(zipped.Length))
            End Select
            writer.WriteEndDocument()
        End Using
        Return text.ToString()
    End Function

    Private Shared Function Fault(ByVal message As String) As String
        Return "<soap:Envelope xmlns:soap=""" & SoapNamespace & """><soap:Body><soap:Fault><faultcode>soap:Client</faultcode><faultstring>" &
            System.Security.SecurityElement.Escape(message) & "</faultstring><detail /></soap:Fault></soap:Body></soap:Envelope>"
    End Function

    Private Shared Function Child(ByVal operation As XmlElement, ByVal name As String) As String
        Dim element As XmlElement = operation.ChildNodes.OfType(Of XmlElement)().FirstOrDefault(Function(e) e.LocalName = name)
        Return If(element Is Nothing, "", element.InnerText)
    End Function

    Private Shared Function Text(ByVal row As DataRow, ByVal name As String) As String
        Return If(row.Table.Columns.Contains(name) AndAlso Not IsDBNull(row(name)), row(name).ToString(), "")
    End Function

    Private Shared Function Setting(ByVal request As DataSet, ByVal name As String, ByVal byDefault As String) As String
        Dim settings As DataTable = request.Tables("settings")
        If settings Is Nothing OrElse settings.Rows.Count = 0 OrElse Text(settings.Rows(0), name) = "" Then Return byDefault
        Return Text(settings.Rows(0), name)
    End Function

    Private Shared Function Number(ByVal request As DataSet, ByVal name As String, ByVal byDefault As Integer) As Integer
        Return Integer.Parse(Setting(request, name, byDefault.ToString()))
    End Function

    Private Shared Function Flag(ByVal request As DataSet, ByVal name As String, ByVal byDefault As Boolean) As Boolean
        Return Boolean.Parse(Setting(request, name, byDefault.ToString()))
    End Function

    Private Shared Function NewTable(ByVal reply As DataSet, ByVal name As String, ByVal columns As String) As DataTable
        Dim table As DataTable = reply.Tables.Add(name)
        AddColumns(table, columns)
        Return table
    End Function

    Private Shared Sub AddColumns(ByVal table As DataTable, ByVal columns As String)
        For Each name As String In columns.Split(","c)
            table.Columns.Add(name)
        Next
    End Sub

End Class
