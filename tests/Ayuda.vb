Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ayuda
    ' Creates the main form as the program's start does (My.MyApplication.OnCreateMainForm) and shows it.
    Function abrirForm1() As Form1
        Dim app As New Global.PlagiumBot.My.MyApplication()
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim form As Form1 = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        form.Show()
        Return form
    End Function

    ' A new folder with the given .txt files (name, text).
    Function carpetaCon(ParamArray archivos() As String) As String
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(carpeta)
        For i = 0 To archivos.Length - 1 Step 2
            File.WriteAllText(Path.Combine(carpeta, archivos(i)), archivos(i + 1))
        Next
        Return carpeta
    End Function

    Function puertoLibre() As Integer
        Dim escucha As New TcpListener(IPAddress.Loopback, 0)
        escucha.Start()
        Dim puerto As Integer = CType(escucha.LocalEndpoint, IPEndPoint).Port
        escucha.Stop()
        Return puerto
    End Function

    ' Starts the search stand-in on a free port with the corpus and makes it the default proxy, as
    ' http_proxy does for the program.
    Function buscadorCon(ByVal corpus As String, Optional ByVal limite As Integer = Integer.MaxValue) As Stubs.SearchStandIn
        Dim buscador As New Stubs.SearchStandIn(corpus, puertoLibre(), "", "", limite)
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & buscador.puerto)
        Return buscador
    End Function

    ' Adds the files through abrirArchivosBtn, answering its dialog with the paths.
    Sub agregarArchivos(ByVal form As Form1, ParamArray rutas() As String)
        responderDialogo(form, "Open", String.Join(" ", rutas.Select(Function(r) """" & r & """")))
        form.abrirArchivosBtn.PerformClick()
    End Sub

    ' Adds the files and runs Iniciar to its end.
    Sub chequear(ByVal form As Form1, ParamArray rutas() As String)
        agregarArchivos(form, rutas)
        form.iniciarBtn.PerformClick()
        esperar(Function() form.iniciarBtn.Enabled)
    End Sub

    ' Answers the next dialog that the form opens: types texto in its file name box, if given, and
    ' clicks the button labelled boton.
    Sub responderDialogo(ByVal form As Form, ByVal boton As String, Optional ByVal texto As String = Nothing)
        Dim reloj As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   Dim dialogo As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f IsNot form)
                                   If dialogo Is Nothing Then Return
                                   reloj.Stop()
                                   If texto IsNot Nothing Then
                                       dialogo.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = texto
                                   End If
                                   dialogo.Controls.OfType(Of Button).First(Function(b) b.Text = boton).PerformClick()
                               End Sub
        reloj.Start()
    End Sub

    ' Runs the form's messages until the condition holds.
    Sub esperar(ByVal condicion As Func(Of Boolean), Optional ByVal segundos As Integer = 60)
        Dim limite As Date = Now.AddSeconds(segundos)
        Do Until condicion()
            If Now > limite Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Function columna(ByVal lista As ListView, ByVal subitem As Integer) As String()
        Return lista.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(subitem).Text).ToArray()
    End Function
End Module
