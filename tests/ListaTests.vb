Public Class ListaTests
    Const Pagina As String = "uno dos tres cuatro cinco seis siete ocho nueve diez once doce trece catorce quince dieciséis diecisiete dieciocho diecinueve veinte"
    Const Original As String = "rojo verde azul negro blanco gris rosa marrón violeta naranja"

    Private Function chequeados(ByVal form As Form1, ByVal ParamArray archivos() As String) As String
        Dim carpeta As String = carpetaCon(archivos)
        chequear(form, Enumerable.Range(0, archivos.Length \ 2).Select(Function(i) Path.Combine(carpeta, archivos(2 * i))).ToArray())
        Return carpeta
    End Function

    <Fact>
    Public Sub FiltrarDejaLosProcesadosPorEncimaDelUmbralYDevuelveEnEsperaLosQueNoTienenPorcentaje()
        Dim buscador As Stubs.SearchStandIn = buscadorCon(carpetaCon("pagina.txt", Pagina))
        Using form As Form1 = abrirForm1()
            Dim carpeta As String = chequeados(form, "copiado.txt", Pagina, "mitad.txt", Pagina.Substring(0, Pagina.IndexOf(" once")) & " " & Original, "original.txt", Original & " " & Original, "vacio.txt", "")
            Assert.Equal({"0%", "50%", "100%", "--"}, columna(form.ListView1, 1))
            form.filtrarBtn.PerformClick()
            Assert.Equal({"original.txt", "vacio.txt"}, columna(form.ListView1, 0).Select(AddressOf Path.GetFileName))
            Assert.Equal({"Procesado", "En espera"}, columna(form.ListView1, 2))
            form.NumericUpDown1.Value = 49
            form.filtrarBtn.PerformClick()
            Assert.Equal({"mitad.txt", "original.txt", "vacio.txt"}, columna(form.ListView1, 0).Select(AddressOf Path.GetFileName))
            form.copiaLV1Btn.PerformClick()
            Assert.Equal(String.Concat({"mitad.txt", "original.txt", "vacio.txt"}.Select(Function(a) Path.Combine(carpeta, a) & vbCrLf)), Clipboard.GetText())
        End Using
        buscador.detener()
    End Sub

    <Fact>
    Public Sub ExportarCopiaCadaArchivoConSusPalabrasYSuPrecioEnElNombre()
        Dim buscador As Stubs.SearchStandIn = buscadorCon(carpetaCon("pagina.txt", Pagina))
        Dim salida As String = carpetaCon()
        Using form As Form1 = abrirForm1()
            Dim carpeta As String = chequeados(form, "copiado.txt", Pagina, "original.txt", Original & " " & Original & " " & Original)
            form.NumericUpDown2.Value = 2.5D
            form.FolderBrowserDialog1.SelectedPath = salida
            responderDialogo(form, "OK")
            form.Button2.PerformClick()
        End Using
        Assert.Equal({"copiado-[20p]-[" & CStr(0.5) & "$].txt", "original-[30p]-[" & CStr(0.75) & "$].txt"}, Directory.GetFiles(salida).Select(AddressOf Path.GetFileName).OrderBy(Function(n) n))
        Assert.Equal(Original & " " & Original & " " & Original, File.ReadAllText(Directory.GetFiles(salida, "original*")(0)))
        buscador.detener()
    End Sub
End Class
