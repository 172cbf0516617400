Imports System.Threading
Imports Pritavio

''' <summary>
''' Arranca el programa una sola vez, en su propio hilo como lo hace My.Application, y ejecuta en
''' ese hilo los pasos de las pruebas. Las ventanas modales se contestan con Contestar.
''' </summary>
Module Programa
    Public Principal As Form1
    ''' <summary>
    ''' Lo que dejo el primer arranque: la etiqueta Esta y los seis datos del medico.
    ''' </summary>
    Public Inicial As String()
    Private Listo As New AutoResetEvent(False)
    Private Respuestas As New Queue(Of DialogResult)
    Private Hilo As Thread
    Private WithEvents Reloj As System.Windows.Forms.Timer

    Function Ruta(ByVal Relativa As String) As String
        Return Application.StartupPath & "/" & Relativa
    End Function

    Sub UI(ByVal Pasos As Action)
        SyncLock Listo
            If Inicial Is Nothing Then
                Directory.CreateDirectory(Ruta("Sistema"))
                Directory.CreateDirectory(Ruta("Pacientes"))
                File.WriteAllLines(Ruta("Sistema/usuario.dat"), {"Dra. Prueba", "1234", "Calle Mayor 1", "Consulta Centro", "956000000", "Medicina general"})
                For Each Fichero In {"Ana Ruiz.dat", "Ana Ruiz.not", "Luis Gil.dat"}
                    File.WriteAllText(Ruta("Pacientes/" & Fichero), "")
                Next
            End If
            If Principal Is Nothing OrElse Principal.IsDisposed Then
                If Hilo Is Nothing Then AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf Terminar
                Hilo = New Thread(AddressOf Bucle)
                Hilo.IsBackground = True
                Hilo.SetApartmentState(ApartmentState.STA)
                Hilo.Start()
                Listo.WaitOne()
            End If
        End SyncLock
        Principal.Invoke(Pasos)
    End Sub

    Private Sub Bucle()
        Reloj = New System.Windows.Forms.Timer With {.Interval = 100, .Enabled = Respuestas.Count > 0}
        Dim Nueva As Form1 = Global.Pritavio.My.MyProject.Forms.Form1
        AddHandler Nueva.Shown, Sub()
                                    If Inicial Is Nothing Then Inicial = {Nueva.Esta.Text, Medico, Colegiado, Direccion, Consulta, Telefono, Especialidad}
                                    Principal = Nueva
                                    Listo.Set()
                                End Sub
        Application.Run(Nueva)
    End Sub

    ''' <summary>
    ''' Cierra el programa al acabar las pruebas: si Mono tiene que abortar su hilo durante un
    ''' dibujo, la salida se queda colgada.
    ''' </summary>
    Private Sub Terminar(ByVal sender As Object, ByVal e As EventArgs)
        If Principal.IsDisposed Then Return
        Principal.BeginInvoke(Sub()
                                  complementos.Guardamos = "no guardar"
                                  Application.Exit()
                              End Sub)
        Hilo.Join(10000)
    End Sub

    ''' <summary>
    ''' Las siguientes ventanas modales se cierran, en orden, con estos resultados.
    ''' </summary>
    Sub Contestar(ByVal ParamArray Resultados() As DialogResult)
        For Each Resultado In Resultados
            Respuestas.Enqueue(Resultado)
        Next
        Reloj.Start()
    End Sub

    ''' <summary>
    ''' Cierra el programa sin guardar y lo vuelve a arrancar; las preguntas del arranque se
    ''' contestan con estos resultados, y una pregunta de mas se cancela y falla la prueba.
    ''' </summary>
    Sub Reiniciar(ByVal ParamArray Resultados() As DialogResult)
        UI(Sub()
               complementos.Guardamos = "no guardar"
               Principal.Close()
               Array.ForEach(Resultados.Concat({DialogResult.Cancel}).ToArray(), AddressOf Respuestas.Enqueue)
           End Sub)
        UI(Sub()
               Dim Quedan As Integer = Pendientes()
               Respuestas.Clear()
               Assert.Equal(1, Quedan)
           End Sub)
    End Sub

    Function Pendientes() As Integer
        Return Respuestas.Count
    End Function

    Private Sub Reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Reloj.Tick
        If Respuestas.Count = 0 Then
            Reloj.Stop()
            Return
        End If
        For Each Modal As Form In Application.OpenForms
            If Modal.Modal AndAlso Not TypeOf Modal Is SplashScreen1 Then
                Modal.DialogResult = Respuestas.Dequeue()
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' La ultima ventana hija abierta de ese tipo.
    ''' </summary>
    Function Ventana(Of T As Form)() As T
        Return Principal.MdiChildren.OfType(Of T)().Last()
    End Function

    ''' <summary>
    ''' Cierra sin guardar las ventanas hijas que dejo la prueba anterior.
    ''' </summary>
    Sub Limpiar()
        Respuestas.Clear()
        complementos.Guardamos = "no guardar"
        Principal.CerrarTodosToolStripMenuItem.PerformClick()
        complementos.Guardamos = "preguntar"
    End Sub

    ''' <summary>
    ''' Deja en Pacientes solo estos pacientes: nombre, historia y las demas lineas del .txt.
    ''' </summary>
    Sub Pacientes(ByVal ParamArray Fichas()() As String)
        For Each Fichero In Directory.GetFiles(Ruta("Pacientes"))
            File.Delete(Fichero)
        Next
        For Each Ficha In Fichas
            File.WriteAllText(Ruta("Pacientes/" & Ficha(0) & ".dat"), Ficha(1))
            File.WriteAllLines(Ruta("Pacientes/" & Ficha(0) & ".txt"), {Ficha(0)}.Concat(Ficha.Skip(2)))
        Next
    End Sub

    ''' <summary>
    ''' Lanza un evento del control como lo haria el usuario, por ejemplo "OnKeyPress".
    ''' </summary>
    Sub Lanzar(ByVal Control As Control, ByVal Metodo As String, ByVal Argumentos As EventArgs)
        Control.GetType().GetMethod(Metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Control, {Argumentos})
    End Sub

    ''' <summary>
    ''' Abre un paciente desde el listado, como el boton Abrir.
    ''' </summary>
    Function AbrirPaciente(ByVal Nombre As String) As frmPaciente
        Principal.ToolStripButton3.PerformClick()
        Dim Listado = Ventana(Of frmAbrir)()
        Listado.Lista.SelectedItem = Nombre
        Listado.Button1.PerformClick()
        Return Ventana(Of frmPaciente)()
    End Function

    ''' <summary>
    ''' Pulsa Ctrl mas una letra en la ventana, que llega como el caracter de control.
    ''' </summary>
    Sub Control(ByVal Ventana As Form, ByVal Letra As Char)
        Lanzar(Ventana, "OnKeyPress", New KeyPressEventArgs(ChrW(AscW(Letra) - 64)))
    End Sub

    Sub Esperar(ByVal Milisegundos As Integer)
        Dim Fin As Date = Now.AddMilliseconds(Milisegundos)
        While Now < Fin
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub
End Module
