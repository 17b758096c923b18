''' <summary>
''' Example: one blocking and one asynchronous call of DorneVel.MyAPI.API.
''' Usage: mono Example.exe USERNAME PASSWORD
''' </summary>
Module Program

    Sub Main(ByVal args() As String)
        Using api As New DorneVel.MyAPI.API
            Console.WriteLine(api.Credits_STR(args(0), args(1)))

            Dim done As New ManualResetEvent(False)
            AddHandler api.Credits_DSCompleted,
                Sub(sender As Object, e As DorneVel.MyAPI.Credits_DSCompletedEventArgs)
                    Console.WriteLine(If(e.Error Is Nothing, e.Result.GetXml(), e.Error.Message))
                    done.Set()
                End Sub
            api.Credits_DSAsync(args(0), args(1))
            done.WaitOne()
        End Using
    End Sub

End Module
