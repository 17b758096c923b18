' Every request built by this class skips the Expect: 100-Continue handshake and closes its
' connection after the response.
Imports System
Imports System.Web
Imports System.Web.Services.Protocols
Imports System.Net

Public Class MyAPI_Fix
    Inherits DorneVel.MyAPI.API

    Protected Overrides Function GetWebRequest(ByVal Uri As Uri) As System.Net.WebRequest
        ' This is a process-wide static setting, so it also affects every other HTTP request the
        ' application makes.
        ServicePointManager.Expect100Continue = False
        Dim Request As HttpWebRequest = CType(MyBase.GetWebRequest(Uri), HttpWebRequest)
        Request.KeepAlive = False
        Return Request
    End Function

End Class
