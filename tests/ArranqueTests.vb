Public Class ArranqueTests
    <Fact>
    Public Sub ElArranqueAbreForm1ConSusValoresIniciales()
        Using form As Form1 = abrirForm1()
            Assert.Equal(75D, form.NumericUpDown1.Value)
            Assert.Equal(0, form.TrackBar1.Value)
            Assert.Equal(10, form.TrackBar2.Value)
            Assert.Equal("Espera de: 0 seg.", form.Label3.Text)
            Assert.Equal("Cantidad Palabras: 10", form.Label4.Text)
        End Using
    End Sub
End Class
