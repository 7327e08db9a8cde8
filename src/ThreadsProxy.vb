''' <summary>
''' State of one proxy-check thread: its proxyLV rows and the one it checks now.
''' </summary>
Public Class ThreadsProxy
    Public indexActual As Integer
    Public pausa As Boolean
    Dim listaItems As New List(Of Integer)

    Public Sub agregarItem(ByVal item As Integer)
        listaItems.Add(item)
    End Sub

    Public Function obtenerListaItem(ByVal index As Integer) As Integer
        Return listaItems(index)
    End Function

    Public Function cantidadItemsAsig() As Integer
        Return listaItems.Count
    End Function
End Class
