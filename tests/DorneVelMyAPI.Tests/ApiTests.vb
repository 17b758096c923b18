Imports System.Web.Services.Protocols
Imports DorneVel.MyAPI

Public Class ApiTests
    Implements IClassFixture(Of StandIn)

    Private Const User As String = "demo"
    Private Const Password As String = "demo123"

    <Fact>
    Public Sub BlockingCallReturnsTheRowsAndColumnsAsked()
        Using client As New API
            Dim reply As New DataSet
            reply.ReadXml(New IO.StringReader(client.Reply_STR_STR(User, Password,
                "<reply><settings><id>1</id><max_recs>1</max_recs><cols_returned>NumFrom</cols_returned></settings></reply>")))

            Dim rows As DataTable = reply.Tables("replies")
            Assert.Equal(1, rows.Rows.Count)
            Assert.Equal({"numfrom"}, rows.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
            Assert.Equal("447700900102", rows.Rows(0)("numfrom"))
        End Using
    End Sub

    <Fact>
    Public Async Function AsyncCallRaisesCompletedWithTheResult() As Task
        Using client As New API
            ' The Completed event is turned into a task so the test can await it.
            Dim completed As New TaskCompletionSource(Of Credits_DSCompletedEventArgs)
            AddHandler client.Credits_DSCompleted, Sub(sender, e) completed.SetResult(e)
            client.Credits_DSAsync(User, Password)

            Dim args As Credits_DSCompletedEventArgs = Await Finished(completed)
            Assert.Equal("100", args.Result.Tables("credits").Rows(0)("balance"))
        End Using
    End Function

    <Fact>
    Public Async Function CompletedCarriesTheFaultOfAWrongPassword() As Task
        Using client As New API
            Dim completed As New TaskCompletionSource(Of Credits_STRCompletedEventArgs)
            AddHandler client.Credits_STRCompleted, Sub(sender, e) completed.SetResult(e)
            client.Credits_STRAsync(User, "wrong")

            Dim args As Credits_STRCompletedEventArgs = Await Finished(completed)
            Assert.Contains("Invalid Username or Password", Assert.IsType(Of SoapException)(args.Error).Message)
            ' Result on these event arguments rethrows the stored error wrapped in
            ' TargetInvocationException, so a failed call can only be read through Error.
            Assert.Throws(Of Reflection.TargetInvocationException)(Function() args.Result)
        End Using
    End Function

    <Fact>
    Public Async Function CancelAsyncCancelsThePendingCall() As Task
        Using client As New API
            Dim completed As New TaskCompletionSource(Of Sent_STR_ZIPCompletedEventArgs)
            AddHandler client.Sent_STR_ZIPCompleted, Sub(sender, e) completed.SetResult(e)
            Dim state As New Object
            client.Sent_STR_ZIPAsync(User, Password, "<sent />", state)
            ' The call is cancelled with the same state object straight after it starts. The
            ' Completed event must then report Cancelled and hand back that same object.
            client.CancelAsync(state)

            Dim args As Sent_STR_ZIPCompletedEventArgs = Await Finished(completed)
            Assert.True(args.Cancelled)
            Assert.Same(state, args.UserState)
        End Using
    End Function

    <Fact>
    Public Sub DefaultCredentialsFollowTheAddressUntilACallerSetsThem()
        Using client As New API
            Assert.True(client.UseDefaultCredentials)
            client.Url = "http://service.example/api5/api.asmx"
            ' Moving the address to another host turns default credentials off, but only while no
            ' caller has set them, as the second client shows.
            Assert.False(client.UseDefaultCredentials)
        End Using
        Using client As New API
            client.UseDefaultCredentials = True
            client.Url = "http://service.example/api5/api.asmx"
            Assert.True(client.UseDefaultCredentials)
        End Using
    End Sub

    ''' <summary>The Completed event's arguments, once the event has fired within ten seconds.</summary>
    Private Shared Async Function Finished(Of T)(ByVal completed As TaskCompletionSource(Of T)) As Task(Of T)
        ' WhenAny yields whichever task finished first, so a Completed event that never fires
        ' fails the test after ten seconds instead of hanging it.
        Assert.Same(completed.Task, Await Task.WhenAny(completed.Task, Task.Delay(10000)))
        Return Await completed.Task
    End Function

End Class
