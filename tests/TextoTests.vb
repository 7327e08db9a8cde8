Public Class TextoTests
    Private Function palabras(ByVal desde As Integer, ByVal hasta As Integer) As String
        Return String.Join(" ", Enumerable.Range(desde, hasta - desde + 1).Select(Function(i) "p" & i))
    End Function

    Private Function frases(ByVal textoCompleto As String) As List(Of String)
        Dim texto As New Texto With {.textoCompleto = textoCompleto, .cantidadPalabrasFrase = 10}
        texto.agregarListaPalabras()
        texto.crearListaFrases()
        Return Enumerable.Range(0, texto.cantidadListaFrases()).Select(Function(n) texto.obtenerFrase(n)).ToList()
    End Function

    <Fact>
    Public Sub VeinticincoPalabrasDanDosFrasesDeDiezYUnaCortaQueTerminanEnEspacio()
        Assert.Equal({palabras(0, 9) & " ", palabras(10, 19) & " ", palabras(20, 24) & " "}, frases(palabras(0, 24)))
    End Sub

    <Fact>
    Public Sub CuentaLasPalabrasDelTextoYUnTextoVacioNoTieneNiPalabrasNiFrases()
        Assert.Equal(25, New Texto With {.textoCompleto = palabras(0, 24)}.cantidadPalabrasTotales())
        Assert.Equal(0, New Texto With {.textoCompleto = ""}.cantidadPalabrasTotales())
        Assert.Empty(frases(""))
    End Sub
End Class
