Imports DorneVel

''' <summary>
''' Drives Form1 as a user does: fills the boxes, clicks a button on its tab and reads the tab's
''' result box, with the program's client pointed at the stand-in.
''' </summary>
Public Class Form1Tests
    Implements IClassFixture(Of StandIn), IDisposable

    Private ReadOnly form As New Form1

    Public Sub New()
        ' Under Mono, PerformClick does nothing until the form is shown.
        form.Show()
        Box("txt_username").Text = "demo"
        Box("txt_password").Text = "demo123"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Box(ByVal name As String) As Control
        ' The search covers nested controls too, so buttons and boxes inside tab pages are found.
        ' A name that matches nothing makes the index throw, which fails the test at once.
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Clicks the button on its tab and returns what the result box shows under "Output:".</summary>
    Private Function Click(ByVal button As String, ByVal result As String) As String
        Dim target As Button = CType(Box(button), Button)
        ' PerformClick does nothing for a control that can't be selected, and a button on a tab
        ' page that is not showing is hidden, so its tab is brought up first. A button whose
        ' parent is not a TabPage makes the cast throw.
        CType(Box("TabControl1"), TabControl).SelectedTab = CType(target.Parent, TabPage)
        target.PerformClick()
        ' The box is read straight after the click, so this relies on the click handler having
        ' filled it before PerformClick returns.
        Dim text As String = Box(result).Text
        Dim at As Integer = text.IndexOf("Output:")
        ' Everything up to and including the first "Output:" is dropped: "…Output:<response>…"
        ' gives "<response>…", and text without the marker comes back whole.
        Return If(at < 0, text, text.Substring(at + "Output:".Length))
    End Function

    ''' <summary>
    ''' DataSet.Tables(name) gives Nothing when the XML held no element for that table. This happens
    ''' when the table had no rows, since GetXml writes only rows.
    ''' </summary>
    Private Function Table(ByVal xml As String, ByVal name As String) As DataTable
        Dim reply As New DataSet
        reply.ReadXml(New IO.StringReader(xml))
        Return reply.Tables(name)
    End Function

    Private Function Credits() As Integer
        Return CInt(Table(Click("but_credits_str", "txt_credits_result"), "credits").Rows(0)("balance"))
    End Function

    Private Shared Function Columns(ByVal rows As DataTable) As String()
        Return rows.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray()
    End Function

    <Fact>
    Public Sub SendChargesACreditForEachMessageSent()
        Dim before As Integer = Credits()
        Box("txt_number").Text = "0123456789"

        Dim reply As String = Click("but_send_ds_ds", "txt_send_results")
        Assert.Equal(CStr(before - 4), Table(reply, "result").Rows(0)("credits"))
        Assert.Equal("4", Table(reply, "result").Rows(0)("msgs_success_count"))
        Assert.Contains("456789", Table(reply, "entries_success").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("numto"))))

        Dim zipped As String = Click("but_send_zip_zip", "txt_send_results")
        ' The zipped send adds one more charge on top of the first send, which the store still
        ' keeps, giving before - 5 in all.
        Assert.Equal(CStr(before - 5), Table(zipped, "result").Rows(0)("credits"))
        Assert.Equal("Sent", Table(zipped, "entries_success").Rows(0)("status"))
    End Sub

    <Fact>
    Public Sub SentListsTheMessagesSentWithTheColumnsAsked()
        Dim listed As DataTable = Table(Click("but_sent_str_str", "txt_sent_results"), "sent")
        ' Nothing here means no sent rows exist yet, because an empty table leaves no trace in the
        ' reply's XML. Earlier tests in the class may already have added rows, so the count is
        ' taken first.
        Dim before As Integer = If(listed Is Nothing, 0, listed.Rows.Count)
        Box("txt_number").Text = "447700900555"
        Click("but_send_str_str", "txt_send_results")

        Dim sent As DataTable = Table(Click("but_sent_str_ds", "txt_sent_results"), "sent")
        Assert.Equal(before + 1, sent.Rows.Count)
        Assert.Equal({"numto", "customerid", "status", "statusdate"}, Columns(sent))
        Assert.Equal("447700900555", sent.Rows(sent.Rows.Count - 1)("numto"))
        Assert.Equal(Date.Now.ToString("dd/MMM/yyyy", Globalization.CultureInfo.InvariantCulture), sent.Rows(sent.Rows.Count - 1)("statusdate"))
    End Sub

    <Fact>
    Public Sub ReplyListsTheRepliesWithTheColumnsAsked()
        Dim replies As DataTable = Table(Click("but_reply_ds_ds", "txt_reply_results"), "replies")

        Assert.Equal(3, replies.Rows.Count)
        Assert.Equal({"numfrom", "receiveddata", "received", "sentcustomerid"}, Columns(replies))
        Assert.Equal("20261102091500", replies.Rows(0)("received"))
    End Sub

    <Fact>
    Public Sub CreditsDropAfterASend()
        Dim before As Integer = Credits()
        Box("txt_number").Text = "447700900556"
        Click("but_send_str_ds", "txt_send_results")

        Dim reply As DataTable = Table(Click("but_credits_ds", "txt_credits_result"), "credits")
        Assert.Equal(CStr(before - 1), reply.Rows(0)("balance"))
    End Sub

    <Fact>
    Public Sub ShortCodesListsTheColumnsAsked()
        Dim shortcodes As DataTable = Table(Click("but_shortcode_ds_str", "txt_shortcode_result"), "shortcodes")

        Assert.Equal(2, shortcodes.Rows.Count)
        Assert.Equal({"shortcode", "enddate", "posturl"}, Columns(shortcodes))
        Assert.Equal("20270630000000", shortcodes.Rows(0)("enddate"))
    End Sub

    <Fact>
    Public Sub ShortCodeUpdateChangesTheShortCode()
        Box("txt_shortcode_update_id").Text = "2"

        Dim updated As DataRow = Table(Click("but_shortcode_update_ds_ds", "txt_shortcode_update_result"), "shortcodes").Rows(0)
        Assert.Equal("Win a TV!", updated("campaign"))
        Assert.Equal("", updated("response"))

        updated = Table(Click("but_shortcode_update_str_str", "txt_shortcode_update_result"), "shortcodes").Rows(0)
        Assert.Equal("http://www.mydomain.example/mypage.asp?ID=@@ID@@&SC=@@SC@@", updated("posturl"))
        Assert.Equal("Win a TV!", updated("campaign"))
    End Sub

    <Fact>
    Public Sub ShortCodeGetListsTheMessagesReceived()
        Dim messages As DataTable = Table(Click("but_shortcode_get_str_str", "txt_shortcode_get_result"), "messages")

        Assert.Equal(3, messages.Rows.Count)
        Assert.Equal("QUIZ A", messages.Rows(0)("data"))
        Assert.Equal("10/Nov/2026", messages.Rows(0)("received"))
    End Sub

    <Fact>
    Public Sub GroupsListListsTheGroups()
        Dim groups As DataTable = Table(Click("but_groups_list_str_ds", "txt_groups_list_result"), "groups")

        Assert.Equal({"groupname", "groupdesc", "groupcreated"}, Columns(groups))
        Assert.Equal({"Staff", "Customers"}, groups.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("groupname"))))
        Assert.Equal("12/Jan/2026", groups.Rows(0)("groupcreated"))
    End Sub

    <Fact>
    Public Sub ZipAndUnzipRoundTripAndUnzipRejectsShortInput()
        Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes("<senddata><entries><numto>1</numto></entries></senddata>")

        Assert.Equal(bytes, form.Unzip(form.Zip(bytes)))
        ' Three bytes are expected to be refused with InvalidDataException specifically, not with
        ' any other exception type.
        Assert.Throws(Of IO.InvalidDataException)(Function() form.Unzip(New Byte() {31, 139, 8}))
    End Sub

End Class
