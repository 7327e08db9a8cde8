''' <summary>
''' State of one file-checking thread: its ListView1 rows and the phrases of its current file.
''' </summary>
Public Class Threads1
    Public indexActualColecc As Integer
    Public indexFraseActual As Integer
    Public pausa As Boolean
    Dim itemsAsignados As New List(Of Integer)
    Dim frasesAsignadas As New List(Of Integer)

    Public Sub agregarItemsAsignados(ByVal item As Integer)
        itemsAsignados.Add(item)
    End Sub

    Public Function obtenerItemAsignado(ByVal index As Integer) As Integer
        Return itemsAsignados(index)
    End Function

    Public Function cantidadItemsLista() As Integer
        Return itemsAsignados.Count
    End Function

    Public Sub agregarFraseAsignada(ByVal nro As Integer)
        frasesAsignadas.Add(nro)
    End Sub

    Public Function cantidadFrasesAsignadas() As Integer
        Return frasesAsignadas.Count
    End Function

    Public Sub eliminarListaFrases()
        frasesAsignadas.Clear()
    End Sub
End Class
