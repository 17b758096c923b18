Imports System.IO
Imports System.IO.Compression


''' <summary>
''' Test form. Each button builds one request in the format its name gives (string XML or DataSet),
''' shows it under "Input:", calls the matching MyAPI_Fix method with the username and password
''' boxes, and appends the reply under "Output:". Handler names end in request_response format, so
''' _str_ds sends a string and shows the returned DataSet as XML.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Requests sent messages with a hand-built XML string. The element names match the columns of
    ''' the DataSet variants below, so both forms describe the same request.
    ''' </summary>
    Private Sub but_sent_str_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_sent_str_str.Click

        ' The request is assembled from fixed literals only, so the text is already well-formed
        ' XML and nothing in it needs escaping before it is shown and sent.
        Dim strSent As String = ""
        strSent &= "<sent>"
        strSent &= "<settings>"
        strSent &= "<id>0</id>"
        strSent &= "<max_recs>0</max_recs>"
        ' Each sent variant sends a different cols_returned list, so their requests differ in
        ' columns as well as in format.
        strSent &= "<cols_returned>Numto,CustomerID</cols_returned>"
        ' The date format is sent as text for the service. It is not applied locally.
        strSent &= "<date_format>dd/MMM/yyyy</date_format>"
        strSent &= "</settings>"
        strSent &= "</sent>"

        ' Setting Text clears the previous call's output, and the lines after it append.
        txt_sent_results.Text = "Input:" & vbCrLf
        ' The request text is written to the box before the API is called, so it stays visible
        ' even when the call itself throws and no output follows.
        txt_sent_results.AppendText(strSent & vbCrLf & vbCrLf)
        txt_sent_results.AppendText("Output:" & vbCrLf)

        ' A new MyAPI_Fix is created and disposed for every click, so nothing is kept between
        ' calls.
        Using api As New MyAPI_Fix
            ' The username and password are read from the boxes at click time and passed exactly
            ' as typed. The string reply is appended exactly as the method returns it.
            txt_sent_results.AppendText(api.Sent_STR_STR(txt_username.Text, txt_password.Text, strSent))
        End Using

    End Sub

    ''' <summary>
    ''' The request shape matches the string-to-string handler, but cols_returned asks for four
    ''' columns. The reply comes back as a DataSet and is shown through GetXml.
    ''' </summary>
    Private Sub but_sent_str_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_sent_str_ds.Click
        Dim strSent As String = ""
        strSent &= "<sent>"
        strSent &= "<settings>"
        strSent &= "<id>0</id>"
        strSent &= "<max_recs>0</max_recs>"
        strSent &= "<cols_returned>Numto,CustomerID,Status,StatusDate</cols_returned>"
        strSent &= "<date_format>dd/MMM/yyyy</date_format>"
        strSent &= "</settings>"
        strSent &= "</sent>"

        txt_sent_results.Text = "Input:" & vbCrLf
        txt_sent_results.AppendText(strSent & vbCrLf & vbCrLf)
        txt_sent_results.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' GetXml turns the returned DataSet into XML text without a schema. That text is what
            ' appears under "Output:". Any Nothing result would stop here with an exception before
            ' anything is appended.
            txt_sent_results.AppendText(api.Sent_STR_DS(txt_username.Text, txt_password.Text, strSent).GetXml)
        End Using
    End Sub

    ''' <summary>
    ''' Builds the same sent request as a DataSet and receives a DataSet. The request below asks for
    ''' nine columns, all named in lower case.
    ''' </summary>
    Private Sub but_sent_ds_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_sent_ds_ds.Click
        ' GetXml writes the DataSet name as the root element and each table as a child element, so
        ' this produces <sent><settings>...</settings></sent>, the same shape as the string
        ' request.
        Dim dsSent As New DataSet("sent")
        ' The table name becomes the child element name. It must stay "settings" to match the
        ' element used by the string variants.
        Dim dtSetting As New DataTable("settings")
        ' Columns.Add with only a name creates String columns, so every value is set as text,
        ' including "0".
        dtSetting.Columns.Add("id")
        dtSetting.Columns.Add("max_recs")
        dtSetting.Columns.Add("cols_returned")
        dtSetting.Columns.Add("date_format")
        ' NewRow gives a detached row with this table's columns. It only becomes part of the table
        ' at Rows.Add, and values set before that are kept.
        Dim setSetting As DataRow = dtSetting.NewRow
        setSetting("id") = "0"
        setSetting("max_recs") = "0"
        ' These column names are lower case, while the string variants use mixed case such as
        ' Numto and CustomerID. Each list is sent exactly as written.
        setSetting("cols_returned") = "sentid,eventid,smstype,numto,data,flash,customerid,status,statusdate"
        ' The DataSet variants send yyyyMMddHHmmss while the string variants send dd/MMM/yyyy.
        setSetting("date_format") = "yyyyMMddHHmmss"
        ' The row joins the table here, and the table joins the DataSet on the next line. GetXml
        ' serializes whatever dsSent holds when it is called, so both adds must come before it.
        dtSetting.Rows.Add(setSetting)
        dsSent.Tables.Add(dtSetting)

        txt_sent_results.Text = "Input:" & vbCrLf
        ' The XML shown here comes from the same DataSet object that is passed to the API below,
        ' so the displayed input matches what is sent.
        txt_sent_results.AppendText(dsSent.GetXml & vbCrLf & vbCrLf)
        txt_sent_results.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The DataSet object itself is passed, not its XML text. The returned DataSet is
            ' turned into text with GetXml for display.
            txt_sent_results.AppendText(api.Sent_DS_DS(txt_username.Text, txt_password.Text, dsSent).GetXml)
        End Using
    End Sub

    ''' <summary>
    ''' Builds a DataSet request and receives a plain string. cols_returned lists three columns,
    ''' with Statusdate spelled with a lower-case d.
    ''' </summary>
    Private Sub but_sent_ds_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_sent_ds_str.Click
        Dim dsSent As New DataSet("sent")
        Dim dtSetting As New DataTable("settings")
        dtSetting.Columns.Add("id")
        dtSetting.Columns.Add("max_recs")
        dtSetting.Columns.Add("cols_returned")
        dtSetting.Columns.Add("date_format")
        Dim setSetting As DataRow = dtSetting.NewRow
        setSetting("id") = "0"
        setSetting("max_recs") = "0"
        ' Statusdate here differs in case from StatusDate in the string-to-DataSet variant. Both
        ' spellings are sent unchanged.
        setSetting("cols_returned") = "CustomerID,Status,Statusdate"
        setSetting("date_format") = "yyyyMMddHHmmss"
        dtSetting.Rows.Add(setSetting)
        dsSent.Tables.Add(dtSetting)

        txt_sent_results.Text = "Input:" & vbCrLf
        txt_sent_results.AppendText(dsSent.GetXml & vbCrLf & vbCrLf)
        txt_sent_results.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The reply here is already a string, so it is appended directly with no GetXml step.
            txt_sent_results.AppendText(api.Sent_DS_STR(txt_username.Text, txt_password.Text, dsSent))
        End Using
    End Sub

    ''' <summary>
    ''' The reply handlers mirror the sent handlers. The root element is "reply" instead of "sent",
    ''' and the settings keep the same four fields.
    ''' </summary>
    Private Sub but_reply_str_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_reply_str_str.Click
        Dim strReply As String = ""
        strReply &= "<reply>"
        strReply &= "<settings>"
        strReply &= "<id>0</id>"
        strReply &= "<max_recs>0</max_recs>"
        ' Both string reply variants ask for the same two columns, numfrom and received, with the
        ' same date format.
        strReply &= "<cols_returned>numfrom,received</cols_returned>"
        strReply &= "<date_format>dd/MMM/yyyy</date_format>"
        strReply &= "</settings>"
        strReply &= "</reply>"

        txt_reply_results.Text = "Input:" & vbCrLf
        txt_reply_results.AppendText(strReply & vbCrLf & vbCrLf)
        txt_reply_results.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The string reply from Reply_STR_STR is appended unchanged below the request.
            txt_reply_results.AppendText(api.Reply_STR_STR(txt_username.Text, txt_password.Text, strReply))
        End Using

    End Sub

    ''' <summary>
    ''' Sends the same string request as the string-to-string reply handler. Only the reply format
    ''' differs.
    ''' </summary>
    Private Sub but_reply_str_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_reply_str_ds.Click
        Dim strReply As String = ""
        strReply &= "<reply>"
        strReply &= "<settings>"
        strReply &= "<id>0</id>"
        strReply &= "<max_recs>0</max_recs>"
        strReply &= "<cols_returned>numfrom,received</cols_returned>"
        strReply &= "<date_format>dd/MMM/yyyy</date_format>"
        strReply &= "</settings>"
        strReply &= "</reply>"

        txt_reply_results.Text = "Input:" & vbCrLf
        txt_reply_results.AppendText(strReply & vbCrLf & vbCrLf)
        txt_reply_results.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' GetXml renders the returned DataSet so it can share the text box with the string
            ' output.
            txt_reply_results.AppendText(api.Reply_STR_DS(txt_username.Text, txt_password.Text, strReply).GetXml)
        End Using
    End Sub

    ''' <summary>
    ''' The DataSet name "reply" becomes the root element. Its GetXml output has the same shape as
    ''' the string reply request.
    ''' </summary>
    Private Sub but_reply_ds_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_reply_ds_ds.Click
        Dim dsReply As New DataSet("reply")
        Dim dtSetting As New DataTable("settings")
        dtSetting.Columns.Add("id")
        dtSetting.Columns.Add("max_recs")
        dtSetting.Columns.Add("cols_returned")
        dtSetting.Columns.Add("date_format")
        Dim setSetting As DataRow = dtSetting.NewRow
        setSetting("id") = "0"
        setSetting("max_recs") = "0"
        ' The DataSet form asks for four columns, two more than the string reply variants.
        setSetting("cols_returned") = "numfrom,receiveddata,received,sentcustomerid"
        setSetting("date_format") = "yyyyMMddHHmmss"
        dtSetting.Rows.Add(setSetting)
        dsReply.Tables.Add(dtSetting)

        txt_reply_results.Text = "Input:" & vbCrLf
        txt_reply_results.AppendText(dsReply.GetXml & vbCrLf & vbCrLf)
        txt_reply_results.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The DataSet is passed directly, and the DataSet reply is rendered with GetXml.
            txt_reply_results.AppendText(api.Reply_DS_DS(txt_username.Text, txt_password.Text, dsReply).GetXml)
        End Using

    End Sub

    ''' <summary>
    ''' The same reply request in DataSet form, reduced to the two columns the string variants use,
    ''' and with a string reply.
    ''' </summary>
    Private Sub but_reply_ds_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_reply_ds_str.Click
        Dim dsReply As New DataSet("reply")
        Dim dtSetting As New DataTable("settings")
        dtSetting.Columns.Add("id")
        dtSetting.Columns.Add("max_recs")
        dtSetting.Columns.Add("cols_returned")
        dtSetting.Columns.Add("date_format")
        Dim setSetting As DataRow = dtSetting.NewRow
        setSetting("id") = "0"
        setSetting("max_recs") = "0"
        ' Only the two columns also used by the string reply variants are requested here.
        setSetting("cols_returned") = "numfrom,received"
        setSetting("date_format") = "yyyyMMddHHmmss"
        dtSetting.Rows.Add(setSetting)
        dsReply.Tables.Add(dtSetting)

        txt_reply_results.Text = "Input:" & vbCrLf
        txt_reply_results.AppendText(dsReply.GetXml & vbCrLf & vbCrLf)
        txt_reply_results.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The string reply is appended without conversion.
            txt_reply_results.AppendText(api.Reply_DS_STR(txt_username.Text, txt_password.Text, dsReply))
        End Using
    End Sub

    ''' <summary>
    ''' Builds a full send request from a settings table and an entries table. It sends the request
    ''' and its four entries in one call, and shows the DataSet reply as XML.
    ''' </summary>
    Private Sub but_send_ds_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_send_ds_ds.Click

        ' Only an empty box is rejected. Whitespace or non-digit text goes to the service as
        ' typed.
        If txt_number.Text.Equals("") Then
            ' MsgBox blocks until it is dismissed. Exit Sub then returns before the results box is
            ' touched, so the previous call's output stays on screen.
            MsgBox("Please enter a number")
            Exit Sub
        End If

        ' The DataSet name becomes the root element senddata. The settings table gives one
        ' settings element and the entries table gives one entries element per row.
        Dim dsSend As New DataSet("senddata")


        ' Fourteen settings columns are added by name only, so each one is a String column and
        ' every value below is text.
        Dim dtSetting As New DataTable("settings")
        dtSetting.Columns.Add("live")
        dtSetting.Columns.Add("return_credits")
        dtSetting.Columns.Add("return_msgs_success_count")
        dtSetting.Columns.Add("return_msgs_failed_count")
        dtSetting.Columns.Add("return_entries_success_status")
        dtSetting.Columns.Add("return_entries_failed_status")
        dtSetting.Columns.Add("default_senderid")
        dtSetting.Columns.Add("default_date")
        dtSetting.Columns.Add("default_time")
        dtSetting.Columns.Add("default_data1")
        dtSetting.Columns.Add("default_data2")
        dtSetting.Columns.Add("default_flash")
        dtSetting.Columns.Add("default_type")
        dtSetting.Columns.Add("default_costcentre")

        Dim setSetting As DataRow = dtSetting.NewRow
        ' Flags are sent as the text "True" and "False". The columns are String, so no conversion
        ' to Boolean takes place on this side.
        setSetting("live") = "True"
        setSetting("return_credits") = "True"
        setSetting("return_msgs_success_count") = "True"
        setSetting("return_msgs_failed_count") = "True"
        setSetting("return_entries_success_status") = "True"
        setSetting("return_entries_failed_status") = "True"
        ' GetXml writes an empty string as an empty element, while a column never assigned stays
        ' DBNull and is left out of the XML. Changing "" to unassigned therefore changes what the
        ' service receives.
        setSetting("default_senderid") = ""
        ' The invariant culture keeps "/", "MMM" and ":" the same on every machine, whatever its
        ' locale.
        setSetting("default_date") = DateTime.Now.ToString("dd/MMM/yyyy", Globalization.CultureInfo.InvariantCulture)
        ' HH is the 24-hour hour and mm the minutes. A time of five past three in the afternoon
        ' becomes "15:05".
        setSetting("default_time") = DateTime.Now.ToString("HH:mm", Globalization.CultureInfo.InvariantCulture)
        ' This default message is the text the entry with an empty data1 further down leans on.
        setSetting("default_data1") = "This is a test message. If data is not specified for data1 for an entry this is selected"
        setSetting("default_data2") = ""
        ' default_flash and default_type give the defaults that each entry below also sets on its
        ' own row.
        setSetting("default_flash") = "False"
        setSetting("default_type") = "SMS"
        setSetting("default_costcentre") = "NA"
        ' The settings table holds exactly one row, so GetXml writes a single settings element.
        dtSetting.Rows.Add(setSetting)

        ' The settings table is added before the entries table, and GetXml writes the tables in
        ' the order they were added. That places settings ahead of the entries.
        dsSend.Tables.Add(dtSetting)


        ' Entry columns are built with New DataColumn(name), which also gives String columns, the
        ' same as the Columns.Add(name) calls used for settings.
        Dim dtEntries As New DataTable("entries")
        ' GetXml writes child elements in column order, so numto comes first in every entry even
        ' though the rows assign senderid first.
        dtEntries.Columns.Add(New DataColumn("numto"))
        dtEntries.Columns.Add(New DataColumn("customerid"))
        dtEntries.Columns.Add(New DataColumn("senderid"))
        dtEntries.Columns.Add(New DataColumn("time"))
        dtEntries.Columns.Add(New DataColumn("data1"))
        dtEntries.Columns.Add(New DataColumn("data2"))
        dtEntries.Columns.Add(New DataColumn("flash"))
        dtEntries.Columns.Add(New DataColumn("type"))
        dtEntries.Columns.Add(New DataColumn("costcentre"))


        ' Four entries with different types are sent in one request: a plain SMS, an SMS with
        ' empty data1, a VCARD and a WPUSH.
        Dim rowEntry As DataRow = dtEntries.NewRow
        ' Values are assigned by column name, so the order of these assignments has no effect on
        ' the XML.
        rowEntry("senderid") = "Test me"
        ' The typed number is copied into numto unchanged. No trimming or digit check is done.
        rowEntry("numto") = txt_number.Text
        rowEntry("time") = DateTime.Now.ToString("HH:mm", Globalization.CultureInfo.InvariantCulture)
        rowEntry("data1") = "This is a test message 1!"
        rowEntry("data2") = ""
        rowEntry("flash") = "False"
        rowEntry("type") = "SMS"
        rowEntry("customerid") = "UnqiueValue1"
        rowEntry("costcentre") = "NA"
        ' The first entry is a plain SMS with its own data1, so it does not need the default
        ' message.
        dtEntries.Rows.Add(rowEntry)

        ' data1 is empty in this entry, so it relies on default_data1, as the text of that setting
        ' describes. Rows 1 and 2 carry the same customerid.
        Dim rowEntry2 As DataRow = dtEntries.NewRow
        rowEntry2("senderid") = "Test me"
        rowEntry2("numto") = txt_number.Text
        ' Each entry reads DateTime.Now again. Entries built a moment apart can therefore differ
        ' if the minute changes between rows.
        rowEntry2("time") = DateTime.Now.ToString("HH:mm", Globalization.CultureInfo.InvariantCulture)
        rowEntry2("data1") = ""
        rowEntry2("data2") = ""
        rowEntry2("flash") = "False"
        rowEntry2("type") = "SMS"
        rowEntry2("customerid") = "UnqiueValue1"
        rowEntry2("costcentre") = "NA"
        dtEntries.Rows.Add(rowEntry2)

        Dim rowEntry3 As DataRow = dtEntries.NewRow
        rowEntry3("senderid") = "Test me"
        rowEntry3("numto") = txt_number.Text
        rowEntry3("time") = DateTime.Now.ToString("HH:mm", Globalization.CultureInfo.InvariantCulture)
        rowEntry3("data1") = "Contact name"
        ' For the VCARD entry, data1 holds the contact name and data2 repeats the typed number.
        rowEntry3("data2") = txt_number.Text
        rowEntry3("flash") = "False"
        rowEntry3("type") = "VCARD"
        ' Rows 3 and 4 get a fresh GUID on each click, so their customerid differs on every run.
        rowEntry3("customerid") = Guid.NewGuid.ToString()
        ' costcentre is "NA" on every entry, the same as default_costcentre.
        rowEntry3("costcentre") = "NA"
        dtEntries.Rows.Add(rowEntry3)

        Dim rowEntry4 As DataRow = dtEntries.NewRow
        rowEntry4("senderid") = "Test me"
        ' Substring(4) drops the first four characters, so "0123456789" becomes "456789". A number
        ' shorter than four characters throws ArgumentOutOfRangeException here, after the empty
        ' check has passed and before anything is sent.
        rowEntry4("numto") = txt_number.Text.Substring(4)
        rowEntry4("time") = DateTime.Now.ToString("HH:mm", Globalization.CultureInfo.InvariantCulture)
        ' For the WPUSH entry, data1 holds the text shown to the recipient and data2 holds a web
        ' address.
        rowEntry4("data1") = "Click here for AlbeMex"
        rowEntry4("data2") = "http://www.albemex.com"
        rowEntry4("flash") = "False"
        rowEntry4("type") = "WPUSH"
        rowEntry4("customerid") = Guid.NewGuid.ToString()
        rowEntry4("costcentre") = "NA"
        ' After this Add the entries table holds four rows, so the request carries four entries
        ' elements.
        dtEntries.Rows.Add(rowEntry4)


        ' The entries table is added second, so its elements follow the settings element in the
        ' XML.
        dsSend.Tables.Add(dtEntries)

        txt_send_results.Text = "Input:" & vbCrLf
        ' The input shown is captured before the call, so it reflects the request exactly as sent.
        txt_send_results.AppendText(dsSend.GetXml & vbCrLf & vbCrLf)
        txt_send_results.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The DataSet request is passed as an object, and the DataSet reply is rendered with
            ' GetXml.
            txt_send_results.AppendText(api.Send_DS_DS(txt_username.Text, txt_password.Text, dsSend).GetXml)
        End Using

    End Sub

    ''' <summary>
    ''' String request with a DataSet reply. The request holds one entry, and the typed number goes
    ''' straight into numto.
    ''' </summary>
    Private Sub but_send_str_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_send_str_ds.Click

        ' The same empty-box check as the DataSet send handlers. Nothing is built or shown when it
        ' fails.
        If txt_number.Text.Equals("") Then
            MsgBox("Please enter a number")
            Exit Sub
        End If

        ' The string form sends only five settings and a single entry. The other settings used by
        ' the DataSet form are not sent at all.
        Dim strSenddata As String = ""

        ' Elements are concatenated in a fixed order: settings first, then a single entries
        ' element.
        strSenddata &= "<senddata>"
        strSenddata &= "<settings>"
        strSenddata &= "<return_credits>True</return_credits>"
        strSenddata &= "<return_entries_success_status>True</return_entries_success_status>"
        strSenddata &= "<return_entries_failed_status>True</return_entries_failed_status>"
        ' The date and time are formatted with the invariant culture, the same formats the DataSet
        ' send uses.
        strSenddata &= "<default_date>" & DateTime.Now.ToString("dd/MMM/yyyy", Globalization.CultureInfo.InvariantCulture) & "</default_date>"
        strSenddata &= "<default_time>" & DateTime.Now.ToString("HH:mm", Globalization.CultureInfo.InvariantCulture) & "</default_time>"
        strSenddata &= "</settings>"
        strSenddata &= "<entries>"
        ' The number is inserted as typed without escaping. It must therefore hold no XML markup
        ' characters such as < or &, or the request text changes shape.
        strSenddata &= "<numto>" & txt_number.Text & "</numto>"
        ' customerid is a fixed literal, so every click sends the same value, unlike the GUIDs in
        ' the DataSet send.
        strSenddata &= "<customerid>Some-GUID-or-unique-value</customerid>"
        strSenddata &= "<data1>Hello, this is my message</data1>"
        strSenddata &= "</entries>"
        strSenddata &= "</senddata>"


        txt_send_results.Text = "Input:" & vbCrLf
        txt_send_results.AppendText(strSenddata & vbCrLf & vbCrLf)
        txt_send_results.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The returned DataSet is rendered through GetXml before it is appended.
            txt_send_results.AppendText(api.Send_STR_DS(txt_username.Text, txt_password.Text, strSenddata).GetXml)
        End Using

    End Sub

    ''' <summary>
    ''' Same string request as the string-to-DataSet send, plus a default_data1 setting, with a
    ''' string reply.
    ''' </summary>
    Private Sub but_send_str_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_send_str_str.Click

        If txt_number.Text.Equals("") Then
            MsgBox("Please enter a number")
            Exit Sub
        End If

        Dim strSenddata As String = ""

        strSenddata &= "<senddata>"
        strSenddata &= "<settings>"
        strSenddata &= "<return_credits>True</return_credits>"
        strSenddata &= "<return_entries_success_status>True</return_entries_success_status>"
        strSenddata &= "<return_entries_failed_status>True</return_entries_failed_status>"
        ' This is the only string send variant that includes default_data1.
        strSenddata &= "<default_data1>This is a default message</default_data1>"
        strSenddata &= "<default_date>" & DateTime.Now.ToString("dd/MMM/yyyy", Globalization.CultureInfo.InvariantCulture) & "</default_date>"
        strSenddata &= "<default_time>" & DateTime.Now.ToString("HH:mm", Globalization.CultureInfo.InvariantCulture) & "</default_time>"
        strSenddata &= "</settings>"
        strSenddata &= "<entries>"
        strSenddata &= "<numto>" & txt_number.Text & "</numto>"
        strSenddata &= "<customerid>Some-GUID-or-unique-value</customerid>"
        strSenddata &= "<data1>Hello, this is my message</data1>"
        strSenddata &= "</entries>"
        strSenddata &= "</senddata>"


        txt_send_results.Text = "Input:" & vbCrLf
        txt_send_results.AppendText(strSenddata & vbCrLf & vbCrLf)
        txt_send_results.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The string reply is appended as returned.
            txt_send_results.AppendText(api.Send_STR_STR(txt_username.Text, txt_password.Text, strSenddata))
        End Using
    End Sub

    ''' <summary>
    ''' Builds the same two-table request as the DataSet-to-DataSet send. Only the API method and
    ''' the string reply differ.
    ''' </summary>
    Private Sub but_send_ds_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_send_ds_str.Click

        ' As in the other send handlers, only an empty number box is rejected before building the
        ' request.
        If txt_number.Text.Equals("") Then
            MsgBox("Please enter a number")
            Exit Sub
        End If

        Dim dsSend As New DataSet("senddata")
        Dim dtSetting As New DataTable("settings")


        dtSetting.Columns.Add("live")
        dtSetting.Columns.Add("return_credits")
        dtSetting.Columns.Add("return_msgs_success_count")
        dtSetting.Columns.Add("return_msgs_failed_count")
        dtSetting.Columns.Add("return_entries_success_status")
        dtSetting.Columns.Add("return_entries_failed_status")
        dtSetting.Columns.Add("default_senderid")
        dtSetting.Columns.Add("default_date")
        dtSetting.Columns.Add("default_time")
        dtSetting.Columns.Add("default_data1")
        dtSetting.Columns.Add("default_data2")
        dtSetting.Columns.Add("default_flash")
        dtSetting.Columns.Add("default_type")
        dtSetting.Columns.Add("default_costcentre")

        Dim setSetting As DataRow = dtSetting.NewRow
        setSetting("live") = "True"
        setSetting("return_credits") = "True"
        setSetting("return_msgs_success_count") = "True"
        setSetting("return_msgs_failed_count") = "True"
        setSetting("return_entries_success_status") = "True"
        setSetting("return_entries_failed_status") = "True"
        setSetting("default_senderid") = ""
        setSetting("default_date") = DateTime.Now.ToString("dd/MMM/yyyy", Globalization.CultureInfo.InvariantCulture)
        setSetting("default_time") = DateTime.Now.ToString("HH:mm", Globalization.CultureInfo.InvariantCulture)
        setSetting("default_data1") = "This is a test message. If data is not specified for data1 for an entry this is selected"
        setSetting("default_data2") = ""
        setSetting("default_flash") = "False"
        setSetting("default_type") = "SMS"
        setSetting("default_costcentre") = "NA"
        dtSetting.Rows.Add(setSetting)

        ' Settings go in before entries, so the XML order matches the DataSet-to-DataSet send.
        dsSend.Tables.Add(dtSetting)
        Dim dtEntries As New DataTable("entries")
        dtEntries.Columns.Add(New DataColumn("numto"))
        dtEntries.Columns.Add(New DataColumn("customerid"))
        dtEntries.Columns.Add(New DataColumn("senderid"))
        dtEntries.Columns.Add(New DataColumn("time"))
        dtEntries.Columns.Add(New DataColumn("data1"))
        dtEntries.Columns.Add(New DataColumn("data2"))
        dtEntries.Columns.Add(New DataColumn("flash"))
        dtEntries.Columns.Add(New DataColumn("type"))
        dtEntries.Columns.Add(New DataColumn("costcentre"))

        Dim rowEntry As DataRow = dtEntries.NewRow
        rowEntry("senderid") = "Test me"
        rowEntry("numto") = txt_number.Text
        rowEntry("time") = DateTime.Now.ToString("HH:mm", Globalization.CultureInfo.InvariantCulture)
        rowEntry("data1") = "This is a test message 1!"
        rowEntry("data2") = ""
        rowEntry("flash") = "False"
        rowEntry("type") = "SMS"
        rowEntry("customerid") = "UnqiueValue1"
        rowEntry("costcentre") = "NA"
        dtEntries.Rows.Add(rowEntry)

        Dim rowEntry2 As DataRow = dtEntries.NewRow
        rowEntry2("senderid") = "Test me"
        rowEntry2("numto") = txt_number.Text
        rowEntry2("time") = DateTime.Now.ToString("HH:mm", Globalization.CultureInfo.InvariantCulture)
        rowEntry2("data1") = ""
        rowEntry2("data2") = ""
        rowEntry2("flash") = "False"
        rowEntry2("type") = "SMS"
        rowEntry2("customerid") = "UnqiueValue1"
        rowEntry2("costcentre") = "NA"
        dtEntries.Rows.Add(rowEntry2)

        Dim rowEntry3 As DataRow = dtEntries.NewRow
        rowEntry3("senderid") = "Test me"
        rowEntry3("numto") = txt_number.Text
        rowEntry3("time") = DateTime.Now.ToString("HH:mm", Globalization.CultureInfo.InvariantCulture)
        rowEntry3("data1") = "Contact name"
        rowEntry3("data2") = txt_number.Text
        rowEntry3("flash") = "False"
        rowEntry3("type") = "VCARD"
        rowEntry3("customerid") = Guid.NewGuid.ToString()
        rowEntry3("costcentre") = "NA"
        dtEntries.Rows.Add(rowEntry3)

        Dim rowEntry4 As DataRow = dtEntries.NewRow
        rowEntry4("senderid") = "Test me"
        ' The same four-character cut as the DataSet-to-DataSet send. The
        ' ArgumentOutOfRangeException case for short numbers applies here too.
        rowEntry4("numto") = txt_number.Text.Substring(4)
        rowEntry4("time") = DateTime.Now.ToString("HH:mm", Globalization.CultureInfo.InvariantCulture)
        rowEntry4("data1") = "Click here for AlbeMex"
        rowEntry4("data2") = "http://www.albemex.com"
        rowEntry4("flash") = "False"
        rowEntry4("type") = "WPUSH"
        rowEntry4("customerid") = Guid.NewGuid.ToString()
        rowEntry4("costcentre") = "NA"
        dtEntries.Rows.Add(rowEntry4)

        dsSend.Tables.Add(dtEntries)

        txt_send_results.Text = "Input:" & vbCrLf
        txt_send_results.AppendText(dsSend.GetXml & vbCrLf & vbCrLf)
        txt_send_results.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The string reply is appended directly under "Output:".
            txt_send_results.AppendText(api.Send_DS_STR(txt_username.Text, txt_password.Text, dsSend))
        End Using

    End Sub

    ''' <summary>
    ''' Same request as the string send without default_data1, but carried as gzip. The request is
    ''' encoded as UTF-8 and zipped, and the zipped reply is unzipped and decoded as UTF-8.
    ''' </summary>
    Private Sub but_send_zip_zip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_send_zip_zip.Click

        ' Checks the number box first, like the other send handlers, before anything is zipped or
        ' sent.
        If txt_number.Text.Equals("") Then
            MsgBox("Please enter a number")
            Exit Sub
        End If

        Dim strSenddata As String = ""

        strSenddata &= "<senddata>"
        strSenddata &= "<settings>"
        strSenddata &= "<return_credits>True</return_credits>"
        strSenddata &= "<return_entries_success_status>True</return_entries_success_status>"
        strSenddata &= "<return_entries_failed_status>True</return_entries_failed_status>"
        strSenddata &= "<default_date>" & DateTime.Now.ToString("dd/MMM/yyyy", Globalization.CultureInfo.InvariantCulture) & "</default_date>"
        strSenddata &= "<default_time>" & DateTime.Now.ToString("HH:mm", Globalization.CultureInfo.InvariantCulture) & "</default_time>"
        strSenddata &= "</settings>"
        strSenddata &= "<entries>"
        ' The number is placed unescaped into the XML that is then zipped, so the same
        ' markup-character rule as the string send applies.
        strSenddata &= "<numto>" & txt_number.Text & "</numto>"
        strSenddata &= "<customerid>Some-GUID-or-unique-value</customerid>"
        strSenddata &= "<data1>Hello, this is my message</data1>"
        strSenddata &= "</entries>"
        strSenddata &= "</senddata>"


        ' The box shows the uncompressed XML, not the zipped bytes that are actually passed to the
        ' API.
        txt_send_results.Text = "Input:" & vbCrLf
        txt_send_results.AppendText(strSenddata & vbCrLf & vbCrLf)
        txt_send_results.AppendText("Output:" & vbCrLf)

        ' Send_ZIP_ZIP takes and returns byte arrays. Unzip reads its size field five bytes from
        ' the end, so the reply bytes must follow the layout that Zip produces.
        Using api As New MyAPI_Fix
            ' Read from the inside out: GetBytes, Zip, Send_ZIP_ZIP, Unzip, GetString.
            txt_send_results.AppendText(System.Text.Encoding.UTF8.GetString(Unzip(api.Send_ZIP_ZIP(txt_username.Text, txt_password.Text, Zip(System.Text.Encoding.UTF8.GetBytes(strSenddata))))))
        End Using

    End Sub

    ''' <summary>
    ''' The credits call takes no request body, so only the reply is shown, and the box is cleared
    ''' first.
    ''' </summary>
    Private Sub but_credits_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_credits_str.Click
        ' The credits output box has no "Input:" section, so it is simply emptied before the reply
        ' is appended.
        txt_credits_result.Text = ""
        Using api As New MyAPI_Fix
            txt_credits_result.AppendText(api.Credits_STR(txt_username.Text, txt_password.Text))
        End Using
    End Sub

    Private Sub but_credits_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_credits_ds.Click
        ' Clears the box, then shows the DataSet reply as XML.
        txt_credits_result.Text = ""
        Using api As New MyAPI_Fix
            txt_credits_result.AppendText(api.Credits_DS(txt_username.Text, txt_password.Text).GetXml)
        End Using
    End Sub

    ''' <summary>
    ''' The shortcode list request carries no id, only cols_returned and date_format inside
    ''' options/settings.
    ''' </summary>
    Private Sub but_shortcode_str_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_shortcode_str_str.Click
        Dim strOptions As String = ""
        strOptions &= "<options>"
        strOptions &= "<settings>"
        strOptions &= "<cols_returned>shortcode,enddate,posturl</cols_returned>"
        strOptions &= "<date_format>dd/MMM/yyyy</date_format>"
        strOptions &= "</settings>"
        strOptions &= "</options>"

        txt_shortcode_result.Text = "Input:" & vbCrLf
        txt_shortcode_result.AppendText(strOptions & vbCrLf & vbCrLf)
        txt_shortcode_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The string reply is appended as returned.
            txt_shortcode_result.AppendText(api.ShortCode_STR_STR(txt_username.Text, txt_password.Text, strOptions))
        End Using
    End Sub

    ''' <summary>
    ''' Sends the same string request as the string-to-string shortcode handler, with a DataSet
    ''' reply.
    ''' </summary>
    Private Sub but_shortcode_str_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_shortcode_str_ds.Click
        Dim strOptions As String = ""
        strOptions &= "<options>"
        strOptions &= "<settings>"
        strOptions &= "<cols_returned>shortcode,enddate,posturl</cols_returned>"
        strOptions &= "<date_format>dd/MMM/yyyy</date_format>"
        strOptions &= "</settings>"
        strOptions &= "</options>"

        txt_shortcode_result.Text = "Input:" & vbCrLf
        txt_shortcode_result.AppendText(strOptions & vbCrLf & vbCrLf)
        txt_shortcode_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The DataSet reply is rendered through GetXml.
            txt_shortcode_result.AppendText(api.ShortCode_STR_DS(txt_username.Text, txt_password.Text, strOptions).GetXml)
        End Using
    End Sub

    ''' <summary>
    ''' The DataSet name "options" gives the same root element as the string requests. The settings
    ''' table has only two columns.
    ''' </summary>
    Private Sub but_shortcode_ds_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_shortcode_ds_ds.Click
        Dim dsOptions As New DataSet("options")
        Dim dtSetting As New DataTable("settings")
        dtSetting.Columns.Add("cols_returned")
        dtSetting.Columns.Add("date_format")
        Dim setSetting As DataRow = dtSetting.NewRow
        setSetting("cols_returned") = "shortcode,enddate,posturl"
        ' As in the other DataSet variants, the date format here is yyyyMMddHHmmss, not
        ' dd/MMM/yyyy.
        setSetting("date_format") = "yyyyMMddHHmmss"
        dtSetting.Rows.Add(setSetting)
        dsOptions.Tables.Add(dtSetting)

        txt_shortcode_result.Text = "Input:" & vbCrLf
        txt_shortcode_result.AppendText(dsOptions.GetXml & vbCrLf & vbCrLf)
        txt_shortcode_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The DataSet goes in and the DataSet reply is rendered as XML.
            txt_shortcode_result.AppendText(api.ShortCode_DS_DS(txt_username.Text, txt_password.Text, dsOptions).GetXml)
        End Using
    End Sub

    ''' <summary>
    ''' The same DataSet shortcode request, with a string reply.
    ''' </summary>
    Private Sub but_shortcode_ds_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_shortcode_ds_str.Click
        Dim dsOptions As New DataSet("options")
        Dim dtSetting As New DataTable("settings")
        dtSetting.Columns.Add("cols_returned")
        dtSetting.Columns.Add("date_format")
        Dim setSetting As DataRow = dtSetting.NewRow
        setSetting("cols_returned") = "shortcode,enddate,posturl"
        setSetting("date_format") = "yyyyMMddHHmmss"
        dtSetting.Rows.Add(setSetting)
        dsOptions.Tables.Add(dtSetting)

        txt_shortcode_result.Text = "Input:" & vbCrLf
        txt_shortcode_result.AppendText(dsOptions.GetXml & vbCrLf & vbCrLf)
        txt_shortcode_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The string reply is appended directly.
            txt_shortcode_result.AppendText(api.ShortCode_DS_STR(txt_username.Text, txt_password.Text, dsOptions))
        End Using
    End Sub

    ''' <summary>
    ''' Updates a shortcode's settings by the typed ID. The string request sets posturl and
    ''' forwardemail.
    ''' </summary>
    Private Sub but_shortcode_update_str_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_shortcode_update_str_str.Click
        ' The ID is the only user input on this tab, and only an empty box is rejected.
        If txt_shortcode_update_id.Text.Equals("") Then
            MsgBox("Please enter a value into the ID field")
            Exit Sub
        End If

        Dim strOptions As String = ""
        strOptions &= "<options>"
        strOptions &= "<settings>"
        ' The ID text is placed into the XML exactly as typed.
        strOptions &= "<id>" & txt_shortcode_update_id.Text & "</id>"
        ' The URL sits inside hand-built XML, so its & is written as &amp;. After XML parsing the
        ' value reads ID=@@ID@@&SC=@@SC@@, with the @@ tokens passed through unchanged.
        strOptions &= "<posturl>http://www.mydomain.example/mypage.asp?ID=@@ID@@&amp;SC=@@SC@@</posturl>"
        ' forwardemail holds two addresses separated by a comma inside one element.
        strOptions &= "<forwardemail>email@mydomain.example,info@mail.example</forwardemail>"
        strOptions &= "</settings>"
        strOptions &= "</options>"

        txt_shortcode_update_result.Text = "Input:" & vbCrLf
        txt_shortcode_update_result.AppendText(strOptions & vbCrLf & vbCrLf)
        txt_shortcode_update_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The string reply is appended below the request.
            txt_shortcode_update_result.AppendText(api.ShortCode_Update_STR_STR(txt_username.Text, txt_password.Text, strOptions))
        End Using
    End Sub

    ''' <summary>
    ''' The same update request as the string-to-string handler, with the reply rendered from a
    ''' DataSet.
    ''' </summary>
    Private Sub but_shortcode_update_str_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_shortcode_update_str_ds.Click
        If txt_shortcode_update_id.Text.Equals("") Then
            MsgBox("Please enter a value into the ID field")
            Exit Sub
        End If

        Dim strOptions As String = ""
        strOptions &= "<options>"
        strOptions &= "<settings>"
        strOptions &= "<id>" & txt_shortcode_update_id.Text & "</id>"
        strOptions &= "<posturl>http://www.mydomain.example/mypage.asp?ID=@@ID@@&amp;SC=@@SC@@</posturl>"
        strOptions &= "<forwardemail>email@mydomain.example,info@mail.example</forwardemail>"
        strOptions &= "</settings>"
        strOptions &= "</options>"

        txt_shortcode_update_result.Text = "Input:" & vbCrLf
        txt_shortcode_update_result.AppendText(strOptions & vbCrLf & vbCrLf)
        txt_shortcode_update_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The returned DataSet is shown through GetXml.
            txt_shortcode_update_result.AppendText(api.ShortCode_Update_STR_DS(txt_username.Text, txt_password.Text, strOptions).GetXml)
        End Using
    End Sub

    ''' <summary>
    ''' The DataSet update request has nine settings columns, while the string update sends three
    ''' fields.
    ''' </summary>
    Private Sub but_shortcode_update_ds_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_shortcode_update_ds_str.Click
        If txt_shortcode_update_id.Text.Equals("") Then
            MsgBox("Please enter a value into the ID field")
            Exit Sub
        End If

        Dim dsOptions As New DataSet("options")
        Dim dtSettings As New DataTable("settings")

        dtSettings.Columns.Add("id")
        dtSettings.Columns.Add("posturl")
        dtSettings.Columns.Add("forwardemail")
        dtSettings.Columns.Add("forwardmobile")
        dtSettings.Columns.Add("response")
        dtSettings.Columns.Add("campaign")
        dtSettings.Columns.Add("reportday")
        dtSettings.Columns.Add("reportweek")
        dtSettings.Columns.Add("reportmonth")

        ' Only id and campaign carry values. The other fields are "", which GetXml emits as empty
        ' elements instead of leaving them out.
        Dim rowSettings As DataRow = dtSettings.NewRow
        ' Unlike the string update, the ID goes through GetXml here, and GetXml escapes characters
        ' such as < and & in element text.
        rowSettings("id") = txt_shortcode_update_id.Text
        rowSettings("posturl") = ""
        rowSettings("forwardemail") = ""
        rowSettings("forwardmobile") = ""
        rowSettings("response") = ""
        ' campaign is the only setting besides id with a non-empty value, and that value is fixed.
        rowSettings("campaign") = "Win a TV!"
        rowSettings("reportday") = ""
        rowSettings("reportweek") = ""
        rowSettings("reportmonth") = ""

        ' One row means one settings element, which sits under the options root once the table is
        ' added.
        dtSettings.Rows.Add(rowSettings)
        dsOptions.Tables.Add(dtSettings)

        txt_shortcode_update_result.Text = "Input:" & vbCrLf
        txt_shortcode_update_result.AppendText(dsOptions.GetXml & vbCrLf & vbCrLf)
        txt_shortcode_update_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The string reply is appended unchanged.
            txt_shortcode_update_result.AppendText(api.ShortCode_Update_DS_STR(txt_username.Text, txt_password.Text, dsOptions))
        End Using

    End Sub

    ''' <summary>
    ''' Identical request to the DataSet-to-string update. The DataSet reply is rendered with
    ''' GetXml.
    ''' </summary>
    Private Sub but_shortcode_update_ds_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_shortcode_update_ds_ds.Click
        If txt_shortcode_update_id.Text.Equals("") Then
            MsgBox("Please enter a value into the ID field")
            Exit Sub
        End If

        Dim dsOptions As New DataSet("options")
        Dim dtSettings As New DataTable("settings")

        dtSettings.Columns.Add("id")
        dtSettings.Columns.Add("posturl")
        dtSettings.Columns.Add("forwardemail")
        dtSettings.Columns.Add("forwardmobile")
        dtSettings.Columns.Add("response")
        dtSettings.Columns.Add("campaign")
        dtSettings.Columns.Add("reportday")
        dtSettings.Columns.Add("reportweek")
        dtSettings.Columns.Add("reportmonth")

        Dim rowSettings As DataRow = dtSettings.NewRow
        rowSettings("id") = txt_shortcode_update_id.Text
        rowSettings("posturl") = ""
        rowSettings("forwardemail") = ""
        rowSettings("forwardmobile") = ""
        rowSettings("response") = ""
        rowSettings("campaign") = "Win a TV!"
        rowSettings("reportday") = ""
        rowSettings("reportweek") = ""
        rowSettings("reportmonth") = ""

        dtSettings.Rows.Add(rowSettings)
        dsOptions.Tables.Add(dtSettings)

        txt_shortcode_update_result.Text = "Input:" & vbCrLf
        txt_shortcode_update_result.AppendText(dsOptions.GetXml & vbCrLf & vbCrLf)
        txt_shortcode_update_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The DataSet request goes in, and the DataSet reply is shown as XML.
            txt_shortcode_update_result.AppendText(api.ShortCode_Update_DS_DS(txt_username.Text, txt_password.Text, dsOptions).GetXml)
        End Using
    End Sub

    ''' <summary>
    ''' The DataSet form of the shortcode get request carries the same id as the string form, but a
    ''' different date_format.
    ''' </summary>
    Private Sub but_shortcode_get_ds_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_shortcode_get_ds_ds.Click
        Dim dsOptions As New DataSet("options")
        Dim dtSetting As New DataTable("settings")
        dtSetting.Columns.Add("id")
        dtSetting.Columns.Add("date_format")
        Dim setSetting As DataRow = dtSetting.NewRow
        ' id is the text "0", the same value the string get variants send.
        setSetting("id") = "0"
        setSetting("date_format") = "yyyyMMddHHmmss"
        dtSetting.Rows.Add(setSetting)
        dsOptions.Tables.Add(dtSetting)

        txt_shortcode_get_result.Text = "Input:" & vbCrLf
        txt_shortcode_get_result.AppendText(dsOptions.GetXml & vbCrLf & vbCrLf)
        txt_shortcode_get_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The returned DataSet is rendered with GetXml.
            txt_shortcode_get_result.AppendText(api.ShortCode_Get_DS_DS(txt_username.Text, txt_password.Text, dsOptions).GetXml)
        End Using
    End Sub

    ''' <summary>
    ''' The string get request carries id and date_format only.
    ''' </summary>
    Private Sub but_shortcode_get_str_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_shortcode_get_str_str.Click
        Dim strOptions As String = ""
        strOptions &= "<options>"
        strOptions &= "<settings>"
        strOptions &= "<id>0</id>"
        strOptions &= "<date_format>dd/MMM/yyyy</date_format>"
        strOptions &= "</settings>"
        strOptions &= "</options>"

        txt_shortcode_get_result.Text = "Input:" & vbCrLf
        txt_shortcode_get_result.AppendText(strOptions & vbCrLf & vbCrLf)
        txt_shortcode_get_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The string reply is appended directly.
            txt_shortcode_get_result.AppendText(api.ShortCode_Get_STR_STR(txt_username.Text, txt_password.Text, strOptions))
        End Using
    End Sub

    ''' <summary>
    ''' The same string get request, with a DataSet reply.
    ''' </summary>
    Private Sub but_shortcode_get_str_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_shortcode_get_str_ds.Click
        Dim strOptions As String = ""
        strOptions &= "<options>"
        strOptions &= "<settings>"
        strOptions &= "<id>0</id>"
        strOptions &= "<date_format>dd/MMM/yyyy</date_format>"
        strOptions &= "</settings>"
        strOptions &= "</options>"

        txt_shortcode_get_result.Text = "Input:" & vbCrLf
        txt_shortcode_get_result.AppendText(strOptions & vbCrLf & vbCrLf)
        txt_shortcode_get_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The DataSet reply is shown through GetXml.
            txt_shortcode_get_result.AppendText(api.ShortCode_Get_STR_DS(txt_username.Text, txt_password.Text, strOptions).GetXml)
        End Using
    End Sub

    ''' <summary>
    ''' The DataSet get request, with a string reply.
    ''' </summary>
    Private Sub but_shortcode_get_ds_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_shortcode_get_ds_str.Click
        Dim dsOptions As New DataSet("options")
        Dim dtSetting As New DataTable("settings")
        dtSetting.Columns.Add("id")
        dtSetting.Columns.Add("date_format")
        Dim setSetting As DataRow = dtSetting.NewRow
        setSetting("id") = "0"
        setSetting("date_format") = "yyyyMMddHHmmss"
        dtSetting.Rows.Add(setSetting)
        dsOptions.Tables.Add(dtSetting)

        txt_shortcode_get_result.Text = "Input:" & vbCrLf
        txt_shortcode_get_result.AppendText(dsOptions.GetXml & vbCrLf & vbCrLf)
        txt_shortcode_get_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The string reply is appended without conversion.
            txt_shortcode_get_result.AppendText(api.ShortCode_Get_DS_STR(txt_username.Text, txt_password.Text, dsOptions))
        End Using
    End Sub

    ''' <summary>
    ''' Lists groups with a fixed column list. The four groups variants differ only in request and
    ''' response format and in date_format.
    ''' </summary>
    Private Sub but_groups_list_str_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_groups_list_str_str.Click
        Dim strOptions As String = ""
        strOptions &= "<options>"
        strOptions &= "<settings>"
        ' The three column names are fixed and shared by all four groups variants.
        strOptions &= "<cols_returned>groupname,groupdesc,groupcreated</cols_returned>"
        strOptions &= "<date_format>dd/MMM/yyyy</date_format>"
        strOptions &= "</settings>"
        strOptions &= "</options>"

        txt_groups_list_result.Text = "Input:" & vbCrLf
        txt_groups_list_result.AppendText(strOptions & vbCrLf & vbCrLf)
        txt_groups_list_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            txt_groups_list_result.AppendText(api.Groups_List_STR_STR(txt_username.Text, txt_password.Text, strOptions))
        End Using
    End Sub

    ''' <summary>
    ''' The same string request as the string-to-string groups handler, with a DataSet reply.
    ''' </summary>
    Private Sub but_groups_list_str_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_groups_list_str_ds.Click
        Dim strOptions As String = ""
        strOptions &= "<options>"
        strOptions &= "<settings>"
        strOptions &= "<cols_returned>groupname,groupdesc,groupcreated</cols_returned>"
        strOptions &= "<date_format>dd/MMM/yyyy</date_format>"
        strOptions &= "</settings>"
        strOptions &= "</options>"

        txt_groups_list_result.Text = "Input:" & vbCrLf
        txt_groups_list_result.AppendText(strOptions & vbCrLf & vbCrLf)
        txt_groups_list_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The returned DataSet is turned into XML text for display.
            txt_groups_list_result.AppendText(api.Groups_List_STR_DS(txt_username.Text, txt_password.Text, strOptions).GetXml)
        End Using

    End Sub

    ''' <summary>
    ''' The DataSet form gives options/settings with the same two fields as the string requests.
    ''' </summary>
    Private Sub but_groups_list_ds_ds_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_groups_list_ds_ds.Click
        Dim dsOptions As New DataSet("options")
        Dim dtSetting As New DataTable("settings")
        dtSetting.Columns.Add("cols_returned")
        dtSetting.Columns.Add("date_format")
        Dim setSetting As DataRow = dtSetting.NewRow
        setSetting("cols_returned") = "groupname,groupdesc,groupcreated"
        setSetting("date_format") = "yyyyMMddHHmmss"
        dtSetting.Rows.Add(setSetting)
        dsOptions.Tables.Add(dtSetting)

        txt_groups_list_result.Text = "Input:" & vbCrLf
        txt_groups_list_result.AppendText(dsOptions.GetXml & vbCrLf & vbCrLf)
        txt_groups_list_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The DataSet goes in and the DataSet reply is rendered with GetXml.
            txt_groups_list_result.AppendText(api.Groups_List_DS_DS(txt_username.Text, txt_password.Text, dsOptions).GetXml)
        End Using
    End Sub

    ''' <summary>
    ''' The same DataSet groups request, with a string reply.
    ''' </summary>
    Private Sub but_groups_list_ds_str_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_groups_list_ds_str.Click
        Dim dsOptions As New DataSet("options")
        Dim dtSetting As New DataTable("settings")
        dtSetting.Columns.Add("cols_returned")
        dtSetting.Columns.Add("date_format")
        Dim setSetting As DataRow = dtSetting.NewRow
        setSetting("cols_returned") = "groupname,groupdesc,groupcreated"
        setSetting("date_format") = "yyyyMMddHHmmss"
        dtSetting.Rows.Add(setSetting)
        dsOptions.Tables.Add(dtSetting)

        txt_groups_list_result.Text = "Input:" & vbCrLf
        txt_groups_list_result.AppendText(dsOptions.GetXml & vbCrLf & vbCrLf)
        txt_groups_list_result.AppendText("Output:" & vbCrLf)

        Using api As New MyAPI_Fix
            ' The string reply is appended as returned.
            txt_groups_list_result.AppendText(api.Groups_List_DS_STR(txt_username.Text, txt_password.Text, dsOptions))
        End Using
    End Sub

    ''' <summary>
    ''' Compresses bytes into gzip form for Send_ZIP_ZIP. A Nothing input throws at
    ''' byteSource.Length. An empty array still yields a gzip header and footer.
    ''' </summary>
    Public Function Zip(ByVal byteSource As Byte()) As Byte()
        ' The MemoryStream grows as the compressor writes, so no size needs to be known in
        ' advance.
        Dim mStream As New IO.MemoryStream

        ' leaveOpen is True so that disposing the GZipStream, which writes the gzip footer, leaves
        ' mStream open to be read back below.
        Using zipStream As New GZipStream(mStream, CompressionMode.Compress, True)
            ' The whole source array is written in one call. Compressed bytes reach mStream as the
            ' GZipStream writes them and when it is disposed.
            zipStream.Write(byteSource, 0, byteSource.Length)
        End Using

        ' The compressor leaves the position at the end of the data, so rewind before copying it
        ' out.
        mStream.Position = 0

        ' A VB array bound is the upper index, so this buffer is one byte longer than the stream.
        ' A 120-byte gzip stream gives 121 bytes, and the last one stays zero. Unzip reads its
        ' size field at Length - 5, which matches this layout, so the two functions must change
        ' together.
        Dim zipBytes(mStream.Length) As Byte
        ' A single Read starting at position 0 fills the buffer. Only mStream.Length bytes exist,
        ' so the final extra byte keeps its default zero.
        mStream.Read(zipBytes, 0, zipBytes.Length)
        ' zipBytes is a separate array, so disposing the stream does not affect the returned data.
        mStream.Dispose()

        ' The caller receives the gzip bytes followed by the one trailing zero byte.
        Return zipBytes
    End Function

    ''' <summary>
    ''' Decompresses a buffer laid out the way Zip produces it. Any exception is passed on as
    ''' the cause of an InvalidDataException, including input shorter than five bytes, where the
    ''' Position assignment below goes negative.
    ''' </summary>
    Public Function Unzip(ByVal CompressedByte As Byte()) As Byte()
        Try
            ' The MemoryStream wraps the given array and starts at position 0, so it can be
            ' repositioned freely below.
            Dim mStream As New IO.MemoryStream(CompressedByte)
            ' Creating the GZipStream reads nothing yet, which leaves the shared position free to
            ' move to the size field first.
            Dim unzipStream = New GZipStream(mStream, CompressionMode.Decompress)
            ' Dim (3) declares indexes 0 to 3, which makes the four-byte buffer the size field
            ' needs.
            Dim DestinationSize(3) As Byte
            ' gzip ends with the uncompressed length as a 4-byte little-endian value. With the one
            ' trailing byte that Zip adds, it starts five bytes from the end. Bytes 2C 01 00 00
            ' read as 300. ToInt32 is signed, so the size is only meaningful below 2 GB.
            mStream.Position = mStream.Length - 5
            mStream.Read(DestinationSize, 0, 4)
            ' BitConverter follows the machine's byte order, so it reads gzip's little-endian size
            ' correctly on little-endian machines.
            Dim iDestinationSize As Integer = BitConverter.ToInt32(DestinationSize, 0)
            ' The size must be read before any decompression, because mStream and unzipStream
            ' share one position and the decompressor has to start at the gzip header.
            mStream.Position = 0
            ' An upper bound of iDestinationSize - 1 gives exactly iDestinationSize bytes. A size
            ' of 0 gives Dim (-1), which is an empty array.
            Dim unzippedData(iDestinationSize - 1) As Byte
            ' One Read may deliver only part of the data, so read until it is all there or the
            ' stream ends.
            Dim iRead As Integer = 0
            Dim iChunk As Integer
            Do
                ' Each call asks only for the bytes still missing. For a 300-byte result, a first
                ' read of 256 leaves a second request for 44.
                iChunk = unzipStream.Read(unzippedData, iRead, iDestinationSize - iRead)
                ' iRead counts all bytes delivered so far, and it also serves as the write offset
                ' for the next call.
                iRead += iChunk
            Loop While iChunk > 0 AndAlso iRead < iDestinationSize

            ' The streams are disposed only after the loop has finished, since unzipStream reads
            ' from mStream throughout the loop.
            unzipStream.Dispose()
            mStream.Dispose()

            ' If the stream ends before iDestinationSize bytes arrive, the unread tail of the
            ' array stays zero.
            Return unzippedData
        Catch ex As Exception
            ' The original exception is kept as InnerException, so callers see the underlying
            ' cause behind the single message.
            Throw New IO.InvalidDataException("The zipped reply could not be decompressed.", ex)
        End Try
    End Function
End Class
