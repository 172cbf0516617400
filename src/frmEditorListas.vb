Imports System.IO
Public Class frmEditorListas

    ''' <summary>
    ''' Must be set before the form loads; Load reads this file and Button3 overwrites it.
    ''' </summary>
    Public Ruta As String

    Private Sub frmEditorListas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim entrada As StreamReader
        Dim línea As String
        Dim cont As Integer

        ' If there is no file, the list starts empty.
        If Not (File.Exists(Ruta)) Then Exit Sub
        entrada = New StreamReader(Ruta)
        ' Reading stops at the line "fin", the end marker that Button3 writes after the items, or at
        ' the end of a file that lacks it.
        Do While cont = False
            línea = entrada.ReadLine()
            If Not (línea = "fin" Or línea Is Nothing) Then            'esta linea puede parecer un poco confusa pero está perfectamente colocada, así que si se hace jugar a los parentesis ibera ibera, se verá que está totalmente ubicada
                Lista.Items.Add(línea)
            Else
                entrada.Close()
                entrada.Dispose()
                Exit Sub
            End If
        Loop

    End Sub

    Private Sub Añadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Añadir.Click
        Dim cont As Integer

        ' "fin" is the end marker of the file, so it cannot be an item.
        If (Nuevo.Text = "" Or Nuevo.Text = "fin") Then Exit Sub
        For cont = 0 To Lista.Items.Count - 1
            ' A duplicate is not added; the text is selected again so it can be edited.
            If (Lista.Items(cont) = Nuevo.Text) Then
                Mensaje.Text = "Ya existe este elemento"
                Form1.Pausa(2)
                Mensaje.Text = ""
                Nuevo.SelectAll()
                Nuevo.Focus()
                Exit Sub
            End If
        Next

        Lista.Items.Add(Nuevo.Text)
        Nuevo.Text = ""
        Nuevo.Focus()
        Mensaje.Text = "Añadido nuevo elemento"
        Form1.Pausa(2)
        Mensaje.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Does nothing when no item is selected.
        If (Lista.SelectedItem = "") Then Exit Sub
        Lista.Items.Remove(Lista.SelectedItem)
        Mensaje.Text = "Elemento borrado"
        Form1.Pausa(2)
        Mensaje.Text = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim texto As String
        ' Creates the file or replaces its contents.
        Dim salida As New StreamWriter(Ruta)
        Dim elemento As Object
        ' Items are written in list order, which is sorted because Lista.Sorted is True.
        For Each elemento In Me.Lista.Items          ' Tarda un poco pero funciona, disculpe pero la he puesto para que ejecute a cada elemento de la lista lo que ponga entre el for-each y el next<entre el for-no un punto y coma

            texto = elemento
            salida.WriteLine(texto)
        Next
        ' Load stops reading here, so this marker must come after every item.
        salida.WriteLine("fin")
        salida.Close()
        salida.Dispose()
        Me.Close()
    End Sub


End Class
