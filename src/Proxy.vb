''' <summary>
''' An HTTP proxy: "host:port", its credentials, and its row in proxyLV.
''' </summary>
Public Class Proxy
    Public proxy As String
    Public usuario As String
    Public clave As String
    Public itemProxyLv As Integer
End Class
