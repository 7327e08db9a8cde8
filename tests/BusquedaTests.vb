Public Class BusquedaTests
    <Fact>
    Public Sub ChequeaFraseNoDaUrlSinResultadosNiConOtraMayusculaYDa503CuandoElBuscadorLoResponde()
        Dim buscador As Stubs.SearchStandIn = buscadorCon(carpetaCon("pagina.txt", "En Verano La Playa Se Llena De Turistas que llegan en autobús"), 2)
        Using form As Form1 = abrirForm1()
            Assert.Equal("", form.chequeaFrase("nadie escribió nunca esta frase "))
            Assert.Equal("", form.chequeaFrase("en verano la playa se llena "))
            Assert.Equal("503", form.chequeaFrase("que llegan en autobús "))
        End Using
        buscador.detener()
    End Sub
End Class
