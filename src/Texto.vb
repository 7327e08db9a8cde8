''' <summary>
''' The file under check: its text, and the phrases that are searched one by one.
''' </summary>
Public Class Texto
    Public archivo As String
    Public textoCompleto As String
    Public cantidadPalabrasFrase As Integer
    Public contadorCoincidencias As Integer
    Dim listaPalabras() As String = {}
    Dim listaFrases As New List(Of String)

    Public Function cantidadPalabrasTotales() As Integer
        Return textoCompleto.Split(New Char() {}, StringSplitOptions.RemoveEmptyEntries).Length
    End Function

    Public Sub agregarListaPalabras()
        listaPalabras = Split(textoCompleto, " ")
    End Sub

    Public Sub crearListaFrases()
        listaFrases = pasaTextoAFrase(listaPalabras, cantidadPalabrasFrase)
    End Sub

    Public Function cantidadListaFrases() As Integer
        Return listaFrases.Count
    End Function

    Public Function obtenerFrase(ByVal n As Integer) As String
        Return listaFrases(n)
    End Function

    ''' <summary>
    ''' Groups the words of the text split on single spaces (agregarListaPalabras) into phrases of
    ''' cantPalabrasSeparar words, each ending with a space. The inner loop reassigns n, so the outer
    ''' loop steps one phrase at a time. With 25 words and 10 per phrase, the phrases are words 0-9,
    ''' 10-19 and 20-24.
    ''' </summary>
    Private Function pasaTextoAFrase(ByVal sep() As String, ByVal cantPalabrasSeparar As Integer) As List(Of String)

        Dim listString As New List(Of String)
        Dim cfs As Integer
        cfs = sep.Count
        Dim frs As String = ""
        For n = 0 To cfs - 2
            frs = ""
            If n + cantPalabrasSeparar < cfs Then
                For i = n To n + cantPalabrasSeparar - 1
                    frs = frs & sep(i) & " "
                    n = i
                Next
                listString.Add(frs)
            Else
                For i = n To cfs - 1
                    frs = frs & sep(i) & " "
                    n = i
                Next
                listString.Add(frs)
            End If
        Next
        Return listString
    End Function
End Class
