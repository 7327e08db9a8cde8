Public Class ProxyTests
    ' Pastes the proxies as "127.0.0.1:port:user:password" lines, with a line that is not one, and checks them.
    Private Sub pegarYChequear(ByVal form As Form1, ParamArray lineas() As String)
        Clipboard.SetText(String.Join(vbCrLf, lineas.Select(Function(l) "127.0.0.1:" & l).Concat({"sin-clave:8080"})))
        form.PegarDesdePortapapelesToolStripMenuItem.PerformClick()
        form.chequearBtn.PerformClick()
        esperar(Function() Not columna(form.proxyLV, 3).Any(Function(e) e = "En espera" OrElse e = "En proceso"))
    End Sub

    <Fact>
    Public Sub ChequearMarcaElBuenoConRechazoDeClaveYMuertoYEliminarRechazadosDejaElBueno()
        Dim corpus As String = carpetaCon("pagina.txt", "El próximo 13 de mayo")
        Dim bueno As New Stubs.SearchStandIn(corpus, puertoLibre(), "ana", "clave", Integer.MaxValue)
        Dim otraClave As New Stubs.SearchStandIn(corpus, puertoLibre(), "ana", "clave", Integer.MaxValue)
        Using form As Form1 = abrirForm1()
            pegarYChequear(form, bueno.puerto & ":ana:clave", otraClave.puerto & ":ana:otra", puertoLibre() & ":ana:clave")
            Assert.Equal({"200", "407", "Error"}, columna(form.proxyLV, 3))
            form.EliminarProxyRechazadosToolStripMenuItem.PerformClick()
            Assert.Equal({"127.0.0.1:" & bueno.puerto}, columna(form.proxyLV, 0))
        End Using
        bueno.detener()
        otraClave.detener()
    End Sub

    <Fact>
    Public Sub UnProxyQueResponde503SeMarcaYLaFraseSeBuscaDeNuevoConElSiguiente()
        Dim Pagina As String = String.Join(" ", Enumerable.Range(1, 50).Select(Function(i) "palabra" & i))
        Dim corpus As String = carpetaCon("pagina.txt", Pagina)
        ' The first allows only the check, the second the check and one phrase.
        Dim proxies = {1, 2, Integer.MaxValue}.Select(Function(limite) New Stubs.SearchStandIn(corpus, puertoLibre(), "ana", "clave", limite)).ToArray()
        Dim archivos As String = carpetaCon("copiado.txt", Pagina)
        Using form As Form1 = abrirForm1()
            agregarArchivos(form, Path.Combine(archivos, "copiado.txt"))
            form.usarProxyChk.Checked = True
            ' With proxies on and none listed, Iniciar warns and starts nothing.
            responderDialogo(form, "OK")
            form.iniciarBtn.PerformClick()
            Assert.Equal({True, "En espera"}, {form.iniciarBtn.Enabled, form.ListView1.Items(0).SubItems(2).Text})
            pegarYChequear(form, proxies.Select(Function(p) p.puerto & ":ana:clave").ToArray())
            form.iniciarBtn.PerformClick()
            esperar(Function() form.iniciarBtn.Enabled)
            Assert.Equal({"503", "503", "200"}, columna(form.proxyLV, 3))
            ' Each phrase that met a 503 is searched again through the next proxy.
            Assert.Equal({"0%", "Procesado"}, {form.ListView1.Items(0).SubItems(1).Text, form.ListView1.Items(0).SubItems(2).Text})
            Assert.Equal({1, 2, 2, 2, 2}.Select(Function(p) "http://127.0.0.1:" & proxies(p).puerto & "/pagina.txt"), columna(form.ListView2, 2))
        End Using
        For Each proxy In proxies
            proxy.detener()
        Next
    End Sub
End Class
