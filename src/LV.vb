''' <summary>
''' Snapshot of ListView1's rows as "path;originality;words" strings, read back by the filter.
''' </summary>
Public Class LV
    Dim contListaLV As New List(Of String)

    Public Sub agregarContListaLV(ByVal registro As String)
        contListaLV.Add(registro)
    End Sub

    Public Sub eliminarContListaLV()
        contListaLV.Clear()
    End Sub

    Public Function cantidadContListaLV() As Integer
        Return contListaLV.Count
    End Function

    Public Function obtenerContListaLV(ByVal i As Integer) As String
        Return contListaLV(i)
    End Function
End Class
