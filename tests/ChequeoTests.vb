Public Class ChequeoTests
    Const Pagina As String = "Antes de empezar conviene saber que el tren nocturno sale de la estación vieja a las diez y llega a la costa cuando amanece sobre el puerto pesquero del norte según dicen los viajeros habituales de la línea"

    <Fact>
    Public Sub IniciarMarcaCadaArchivoYListaLasFrasesCopiadasConLaUrlEntera()
        Dim buscador As Stubs.SearchStandIn = buscadorCon(carpetaCon("pagina.txt", Pagina))
        Dim archivos As String = carpetaCon(
            "copiado.txt", "el tren nocturno sale de la estación vieja a las diez y llega a la costa cuando amanece sobre el puerto mi gato duerme en la silla azul del comedor",
            "original.txt", "mi abuela cultivaba tomates enormes en un rincón del patio y los regalaba a todos los vecinos",
            "borrado.txt", "un archivo que se borra antes de iniciar",
            "palabra.txt", "hola",
            "vacio.txt", "")
        Using form As Form1 = abrirForm1()
            agregarArchivos(form, {"copiado.txt", "original.txt", "borrado.txt", "palabra.txt", "vacio.txt"}.Select(Function(a) Path.Combine(archivos, a)).ToArray())
            File.Delete(Path.Combine(archivos, "borrado.txt"))
            form.iniciarBtn.PerformClick()
            esperar(Function() form.iniciarBtn.Enabled)
            Assert.Equal({"33%", "100%", "--", "--", "--"}, columna(form.ListView1, 1))
            Assert.Equal({"Procesado", "Procesado", "Error al abrir Archivo", "Error al abrir Archivo", "Error al abrir Archivo"}, columna(form.ListView1, 2))
            Dim copiado As String = Path.Combine(archivos, "copiado.txt")
            Dim url As String = "http://127.0.0.1:" & buscador.puerto & "/pagina.txt"
            Assert.Equal({copiado, copiado}, columna(form.ListView2, 0))
            Assert.Equal({"el tren nocturno sale de la estación vieja a las ", "diez y llega a la costa cuando amanece sobre el "}, columna(form.ListView2, 1))
            Assert.Equal({url, url}, columna(form.ListView2, 2))
            form.Button1.PerformClick()
            Assert.Equal(String.Concat(columna(form.ListView2, 1).Select(Function(frase) copiado & vbTab & frase & vbTab & url & vbCrLf)), Clipboard.GetText())
            form.eliminarResLVBtn.PerformClick()
            form.borrarLv1Btn.PerformClick()
            Assert.Equal({0, 0}, {form.ListView1.Items.Count, form.ListView2.Items.Count})
        End Using
        buscador.detener()
    End Sub

    <Fact>
    Public Sub DetenerParaTrasLaFraseEnCursoYUnNuevoIniciarRetomaElArchivo()
        Dim buscador As Stubs.SearchStandIn = buscadorCon(carpetaCon("pagina.txt", Pagina))
        Dim archivos As String = carpetaCon("copiado.txt", Pagina)
        Using form As Form1 = abrirForm1()
            agregarArchivos(form, Path.Combine(archivos, "copiado.txt"))
            form.TrackBar1.Value = 1
            form.iniciarBtn.PerformClick()
            ' Detener while the worker waits before its first phrase.
            Dim enLaEspera As Date = Now.AddMilliseconds(500)
            esperar(Function() Now > enLaEspera)
            form.detenerBtn.PerformClick()
            esperar(Function() form.iniciarBtn.Enabled)
            Assert.Equal({"--", "En proceso"}, {form.ListView1.Items(0).SubItems(1).Text, form.ListView1.Items(0).SubItems(2).Text})
            Assert.Equal(1, form.ListView2.Items.Count)
            form.iniciarBtn.PerformClick()
            esperar(Function() form.iniciarBtn.Enabled)
            Assert.Equal({"0%", "Procesado"}, {form.ListView1.Items(0).SubItems(1).Text, form.ListView1.Items(0).SubItems(2).Text})
            ' With no result page, as when the search can't be reached, the run stops with "Error en la conexión." and the file is not counted.
            buscador.detener()
            agregarArchivos(form, Path.Combine(archivos, "copiado.txt"))
            responderDialogo(form, "OK")
            form.iniciarBtn.PerformClick()
            esperar(Function() form.chequearBtn.Enabled)
            Assert.Equal({"--", "En proceso"}, {form.ListView1.Items(1).SubItems(1).Text, form.ListView1.Items(1).SubItems(2).Text})
        End Using
        buscador.detener()
    End Sub
End Class
