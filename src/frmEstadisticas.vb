' Reads each patient text file in the Pacientes folder under the startup path when the form loads,
' normalizes city and company spellings, turns birth dates into ages, and builds count tables for
' companies, cities and age groups. The city and company tables are then sorted by count, largest
' first, so slots 0 to 7 hold the eight most frequent names. Each button copies one table into the
' shared Titulo, Valores and Valor arrays, sets Dibujar and refreshes Panel1, whose Paint handler
' draws those eight bars. No chart appears until a button has been clicked after Load has filled
' the tables.
Imports System.IO

Public Class frmEstadisticas
    Dim Dibuja As Graphics
    ''' <summary>
    ''' False until a button has filled the chart arrays; Paint draws nothing while it is False.
    ''' </summary>
    Dim Dibujar As Boolean
    ''' <summary>
    ''' Bar heights in pixels for the eight slots, drawn upward from y=350; the percentage charts
    ''' store the percentage times three here.
    ''' </summary>
    Dim Valores(7) As Integer
    ''' <summary>
    ''' Label text printed on each bar, kept apart from Valores because the percentage charts scale
    ''' the heights but print the unscaled percentage.
    ''' </summary>
    Dim Valor(7) As String
    Dim Titulo(7) As String

    ''' <summary>
    ''' Per-file values indexed in the order Load reads the files; Nacimiento holds a birth date
    ''' until CalculaEdad overwrites it with an age or "???".
    ''' </summary>
    Dim Ciudad(complementos.NumeroPacientes + 100) As String
    Dim Nacimiento(complementos.NumeroPacientes + 100) As String
    Dim Compañia(complementos.NumeroPacientes + 100) As String
    ''' <summary>
    ''' Tables of distinct names and their counts. An empty name marks the first free slot, since in
    ''' VB an unset string compares equal to "". The charts read the first eight slots, so there
    ''' are always at least eight.
    ''' </summary>
    Dim ContadorCadenaCompañia(complementos.NumeroPacientes + 7) As String
    Dim ContadorNumeroCompañia(complementos.NumeroPacientes + 7) As Integer
    Dim ContadorCadenaCiudad(complementos.NumeroPacientes + 7) As String
    Dim ContadorNumeroCiudad(complementos.NumeroPacientes + 7) As Integer
    ''' <summary>
    ''' Counts per age band: 0 is under 10, 1 is 10-18, 2 is 19-29, 3 is 30-39, 4 is 40-49, 5 is
    ''' 50-65, 6 is over 65, 7 is no valid date.
    ''' </summary>
    Dim GrupoEdad(7) As Integer
    ''' <summary>
    ''' Bar i is 50 px wide at x = 60 + 60*i with its top at 350 - Valores(i); a value of 40 fills y
    ''' 310 to 350. The value label sits mid-bar at 335 - Valores/2, so y 315 for 40. Even slots
    ''' print their title below the axis at y=355 and odd slots just above their bar, putting
    ''' neighbouring names on different rows.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        If Dibujar = False Then Exit Sub
        Dibuja = e.Graphics
        'los ejes x de Y
        Dibuja.DrawLine(Pens.Black, 50, 0, 50, 351)
        Dibuja.DrawLine(Pens.Black, 50, 351, 550, 351)


        Dibuja.FillRectangle(Brushes.Red, 60, 350 - Valores(0), 50, Valores(0))
        Dibuja.DrawRectangle(Pens.Black, 60, 350 - Valores(0), 50, Valores(0))

        Dibuja.FillRectangle(Brushes.Aquamarine, 120, 350 - Valores(1), 50, Valores(1))
        Dibuja.DrawRectangle(Pens.Black, 120, 350 - Valores(1), 50, Valores(1))

        Dibuja.FillRectangle(Brushes.Yellow, 180, 350 - Valores(2), 50, Valores(2))
        Dibuja.DrawRectangle(Pens.Black, 180, 350 - Valores(2), 50, Valores(2))

        Dibuja.FillRectangle(Brushes.Coral, 240, 350 - Valores(3), 50, Valores(3))
        Dibuja.DrawRectangle(Pens.Black, 240, 350 - Valores(3), 50, Valores(3))

        Dibuja.FillRectangle(Brushes.SpringGreen, 300, 350 - Valores(4), 50, Valores(4))
        Dibuja.DrawRectangle(Pens.Black, 300, 350 - Valores(4), 50, Valores(4))

        Dibuja.FillRectangle(Brushes.Crimson, 360, 350 - Valores(5), 50, Valores(5))
        Dibuja.DrawRectangle(Pens.Black, 360, 350 - Valores(5), 50, Valores(5))

        Dibuja.FillRectangle(Brushes.DarkBlue, 420, 350 - Valores(6), 50, Valores(6))
        Dibuja.DrawRectangle(Pens.Black, 420, 350 - Valores(6), 50, Valores(6))

        Dibuja.FillRectangle(Brushes.BlueViolet, 480, 350 - Valores(7), 50, Valores(7))
        Dibuja.DrawRectangle(Pens.Black, 480, 350 - Valores(7), 50, Valores(7))

        Dibuja.DrawString(Titulo(0), Font, Brushes.Red, 62, 355)
        Dibuja.DrawString(Valor(0), Font, Brushes.Black, 70, 335 - Int(Valores(0) / 2))

        Dibuja.DrawString(Titulo(1), Font, Brushes.Aquamarine, 122, 335 - Valores(1))
        Dibuja.DrawString(Valor(1), Font, Brushes.Black, 130, 335 - Int(Valores(1) / 2))

        Dibuja.DrawString(Titulo(2), Font, Brushes.Yellow, 182, 355)
        Dibuja.DrawString(Valor(2), Font, Brushes.Black, 190, 335 - Int(Valores(2) / 2))

        Dibuja.DrawString(Titulo(3), Font, Brushes.Coral, 242, 335 - Valores(3))
        Dibuja.DrawString(Valor(3), Font, Brushes.Black, 250, 335 - Int(Valores(3) / 2))

        Dibuja.DrawString(Titulo(4), Font, Brushes.SpringGreen, 302, 355)
        Dibuja.DrawString(Valor(4), Font, Brushes.Black, 310, 335 - Int(Valores(4) / 2))

        Dibuja.DrawString(Titulo(5), Font, Brushes.Crimson, 362, 335 - Valores(5))
        Dibuja.DrawString(Valor(5), Font, Brushes.Black, 370, 335 - Int(Valores(5) / 2))

        Dibuja.DrawString(Titulo(6), Font, Brushes.DarkBlue, 422, 355)
        Dibuja.DrawString(Valor(6), Font, Brushes.Black, 430, 335 - Int(Valores(6) / 2))

        Dibuja.DrawString(Titulo(7), Font, Brushes.DarkBlue, 482, 335 - Valores(7))
        Dibuja.DrawString(Valor(7), Font, Brushes.Black, 490, 335 - Int(Valores(7) / 2))

    End Sub

   ''' <summary>
   ''' Company chart in raw counts, one pixel of height per patient, from the eight top slots of the
   ''' sorted table; unused slots show a blank title and 0.
   ''' </summary>
   Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'para dibujar
       For c = 0 To 7
           Titulo(c) = ContadorCadenaCompañia(c)
           Valores(c) = ContadorNumeroCompañia(c)
       Next
       For c = 0 To 7
           Valor(c) = Valores(c).ToString
       Next

       Dibujar = True
       Panel1.Refresh()
   End Sub

    ''' <summary>
    ''' Fills every table the buttons read: per-file values, tallies, age bands and the sorted city
    ''' and company tables.
    ''' </summary>
    Private Sub frmEstadisticas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim v As String
        Dim nombre As String
        Dim c As Integer = 0
        'leo los datos de cada fichero de pactiente 
        '********************* leo brutalmente todos los datos del paciente 
        For Each nombre In Directory.GetFiles(Application.StartupPath & "\Pacientes")


            ' Only .txt files are read, and c advances only for them, so each array index matches
            ' read order.
            If nombre.EndsWith(".txt") = True Then
                Dim strm As New System.IO.StreamReader(nombre)

                'cargo los datos de mi TXT
                v = strm.ReadLine
                v = strm.ReadLine

                Ciudad(c) = strm.ReadLine
                ' Spelling variants of a city are folded into one name so the tally counts them
                ' together; any other text is kept exactly, so differences in case or spacing
                ' still form separate entries.
                If Ciudad(c) = "Puerto de Santa Maria" Then
                    Ciudad(c) = "El Puerto de Santa María"
                ElseIf Ciudad(c) = "Puerto de SantaMaria" Then
                    Ciudad(c) = "El Puerto de Santa María"
                ElseIf Ciudad(c) = "Puerto de Santa María" Then
                    Ciudad(c) = "El Puerto de Santa María"
                ElseIf Ciudad(c) = "Puerto Santamaria" Then
                    Ciudad(c) = "El Puerto de Santa María"
                ElseIf Ciudad(c) = "Puerto Santa Maria" Then
                    Ciudad(c) = "El Puerto de Santa María"
                ElseIf Ciudad(c) = "Puerto de Santamaria" Then
                    Ciudad(c) = "El Puerto de Santa María"
                ElseIf Ciudad(c) = "Puerto de Sta Maria" Then
                    Ciudad(c) = "El Puerto de Santa María"
                ElseIf Ciudad(c) = "El Puerto de Santa Maria" Then
                    Ciudad(c) = "El Puerto de Santa María"
                ElseIf Ciudad(c) = "Puerto Sta Maria" Then
                    Ciudad(c) = "El Puerto de Santa María"
                ElseIf Ciudad(c) = "Puerto Sta" Then
                    Ciudad(c) = "El Puerto de Santa María"
                ElseIf Ciudad(c) = "Jerez" Then
                    Ciudad(c) = "Jerez de la Frontera"
                End If


                v = strm.ReadLine
                Compañia(c) = strm.ReadLine
                ' Two misspelled company names are replaced by their usual spelling before
                ' tallying.
                If Compañia(c) = "Adelas" Then
                    Compañia(c) = "Adeslas"

                ElseIf Compañia(c) = "Maphre" Then
                    Compañia(c) = "Mapfre"

                End If
                Nacimiento(c) = strm.ReadLine
                ' Nacimiento(c) is passed ByRef and comes back as an age in years or "???", which
                ' the age banding below reads.
                CalculaEdad(Nacimiento(c))

                'END DEL FICHERO
                strm.Close()
                strm.Dispose()
                c = c + 1
            End If
        Next
        Dim a, b As Integer
        Dim x As String

        '*********************** comparamos los datos que ya tenemos vcargados
        For a = 0 To NumeroPacientes - 1
            For b = 0 To NumeroPacientes
                If ContadorCadenaCompañia(b) = Compañia(a) Then
                    ContadorNumeroCompañia(b) += 1
                    Exit For
                ElseIf ContadorCadenaCompañia(b) = "" Then
                    ContadorCadenaCompañia(b) = Compañia(a)
                    ContadorNumeroCompañia(b) += 1
                    Exit For
                End If
            Next
        Next
        ' Same first-match or first-free-slot tally as the company loop, applied to cities.
        For a = 0 To NumeroPacientes - 1
            For b = 0 To NumeroPacientes
                If ContadorCadenaCiudad(b) = Ciudad(a) Then
                    ContadorNumeroCiudad(b) += 1
                    Exit For
                ElseIf ContadorCadenaCiudad(b) = "" Then
                    ContadorCadenaCiudad(b) = Ciudad(a)
                    ContadorNumeroCiudad(b) += 1
                    Exit For
                End If
            Next
        Next
        For c = 0 To NumeroPacientes - 1
            ' "???" marks a blank, unreadable or future birth date and is counted in the "No
            ' indicada" group.
            If Nacimiento(c) = "???" Then
                GrupoEdad(7) = GrupoEdad(7) + 1
                Continue For
            End If
            ' Ages are whole numbers, so the bands leave no gaps: 18 goes to 10-18 and 19 to
            ' 19-29, and an age of 0 lands in the under-10 band.
            a = Convert.ToInt32(Nacimiento(c))
            If a < 10 Then
                GrupoEdad(0) = GrupoEdad(0) + 1
            ElseIf a >= 10 And a <= 18 Then
                GrupoEdad(1) = GrupoEdad(1) + 1
            ElseIf a >= 19 And a <= 29 Then
                GrupoEdad(2) = GrupoEdad(2) + 1
            ElseIf a >= 30 And a <= 39 Then
                GrupoEdad(3) = GrupoEdad(3) + 1
            ElseIf a >= 40 And a <= 49 Then
                GrupoEdad(4) = GrupoEdad(4) + 1
            ElseIf a >= 50 And a <= 65 Then
                GrupoEdad(5) = GrupoEdad(5) + 1
            ElseIf a > 65 Then
                GrupoEdad(6) = GrupoEdad(6) + 1
            End If

        Next
        ' flujo regular
       
        ' ordeno los array en flujo regular de mayor a men



        For c = 0 To NumeroPacientes - 1
            ' Adjacent-swap sort by count, largest first: after a swap c is set to -1, the Next
            ' makes it 0 and the scan restarts from the top, ending only after a full pass with no
            ' swap. Example: 2,5,3 becomes 5,2,3, then 5,3,2. Equal counts are never swapped, so
            ' ties keep tally order. Reading c+1 up to NumeroPacientes stays inside the table,
            ' which has seven slots beyond that.
            If ContadorNumeroCiudad(c) < ContadorNumeroCiudad(c + 1) Then
                b = ContadorNumeroCiudad(c)
                x = ContadorCadenaCiudad(c)
                ContadorNumeroCiudad(c) = ContadorNumeroCiudad(c + 1)
                ContadorCadenaCiudad(c) = ContadorCadenaCiudad(c + 1)
                ContadorCadenaCiudad(c + 1) = x
                ContadorNumeroCiudad(c + 1) = b
                c = -1
            End If
        Next

        ' Same restarting sort, applied to the company table.
        For c = 0 To NumeroPacientes - 1
            If ContadorNumeroCompañia(c) < ContadorNumeroCompañia(c + 1) Then
                b = ContadorNumeroCompañia(c)
                x = ContadorCadenaCompañia(c)
                ContadorNumeroCompañia(c) = ContadorNumeroCompañia(c + 1)
                ContadorCadenaCompañia(c) = ContadorCadenaCompañia(c + 1)
                ContadorCadenaCompañia(c + 1) = x
                ContadorNumeroCompañia(c + 1) = b
                c = -1
            End If
        Next
    End Sub

    ''' <summary>
    ''' City chart in raw counts, one pixel of height per patient, from the eight largest slots.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'para dibujar
        For c = 0 To 7
            Titulo(c) = ContadorCadenaCiudad(c)
            Valores(c) = ContadorNumeroCiudad(c)
        Next
        For c = 0 To 7
            Valor(c) = Valores(c).ToString
        Next

        Dibujar = True
        Panel1.Refresh()
    End Sub

    ''' <summary>
    ''' City chart as percentages of NumeroPacientes.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'para dibujar
        For c = 0 To 7
            Titulo(c) = ContadorCadenaCiudad(c)
            ' Percentage is truncated: 3 of 12 patients gives Int(25) = 25, and 1 of 3 gives
            ' Int(33.33) = 33.
            Valores(c) = Int(ContadorNumeroCiudad(c) / NumeroPacientes * 100)
        Next
        For c = 0 To 7
            Valor(c) = Valores(c).ToString & " %"
        Next
        For c = 0 To 7
            ' Heights are tripled after the labels are built, so 25 % draws a 75 px bar and 100 %
            ' a 300 px one, while the label still reads the percentage.
            Valores(c) = Valores(c) * 3

        Next

        Dibujar = True
        Panel1.Refresh()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'para dibujar
        For c = 0 To 7
            Titulo(c) = ContadorCadenaCompañia(c)
            ' Same truncated percentage and later tripling as the city percentage chart, applied
            ' to companies.
            Valores(c) = Int(ContadorNumeroCompañia(c) / NumeroPacientes * 100)
        Next
        For c = 0 To 7
            Valor(c) = Valores(c).ToString & " %"
        Next
        For c = 0 To 7
            Valores(c) = Valores(c) * 3

        Next

        Dibujar = True
        Panel1.Refresh()
    End Sub
    ''' <summary>
    ''' Works in place on the caller's variable; On Error Resume Next makes a run-time error skip to
    ''' the next statement instead of stopping Load.
    ''' </summary>
    Private Sub CalculaEdad(ByRef Edad)
        'DESCRIPCION : recibe la fecha de nacimiento del trabajador y la devuelve , ademas , pasada por referencia
        '   su edad
        On Error Resume Next
        'PARAMETROS :
        '   Edad    --> Fecha de nacimoento del Trabajador
        'DEVUELVE :
        '   Edad    --> Edad del Trabajador
        '******************************************************************************************************************
        ' Blank or unreadable dates become "???" before CDate is tried.
        If Edad.Trim = "" Or Not IsDate(Edad) Then
            Edad = "???"
            Exit Sub
        End If

        '=================================================================
        '	         Calculo de la Edad del Trabajador
        '=================================================================
        Dim FechaNacimiento As Date, Fecha_Comparacion As Date, Edad_Aux As Integer

        ' CDate parses with the current culture's date format, so the same file text can give
        ' different dates under different regional settings.
        FechaNacimiento = CDate(Edad)
        Fecha_Comparacion = Date.Now
        ' Whole years, one less until this year's birthday has come: the day before a 40th
        ' birthday gives 39.
        Edad_Aux = Fecha_Comparacion.Year - FechaNacimiento.Year
        If Fecha_Comparacion < FechaNacimiento.AddYears(Edad_Aux) Then Edad_Aux = Edad_Aux - 1

        ' A zero result is stored as 0 rather than "???", so a child under one year is still
        ' banded as under 10.
        If Edad_Aux > 0 Then
            Edad = Edad_Aux.ToString
        ElseIf Edad_Aux = 0 Then
            Edad = 0
        Else
            Edad = "???"
        End If
    End Sub

    ''' <summary>
    ''' Age chart in raw counts with fixed titles matching the GrupoEdad indices; these slots keep
    ''' band order and are not sorted.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'para dibujar
        Titulo(0) = "<10"
        Titulo(1) = "10-18"
        Titulo(2) = "19-29"
        Titulo(3) = "30-39"
        Titulo(4) = "40-49"
        Titulo(5) = "50-65"
        Titulo(6) = ">65"
        Titulo(7 ) = "No indicada"

        For c = 0 To 7
            
            Valores(c) = GrupoEdad(c)
        Next
        For c = 0 To 7
            Valor(c) = Valores(c).ToString
        Next

        Dibujar = True
        Panel1.Refresh()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Titulo(0) = "<10"
        Titulo(1) = "10-18"
        Titulo(2) = "19-29"
        Titulo(3) = "30-39"
        Titulo(4) = "40-49"
        Titulo(5) = "50-65"
        Titulo(6) = ">65"
        Titulo(7) = "No indicada"

        For c = 0 To 7

            ' Same truncated percentage of NumeroPacientes and later tripling as the other
            ' percentage charts, applied to the age bands.
            Valores(c) = Int(GrupoEdad(c) / NumeroPacientes * 100)
        Next
        For c = 0 To 7
            Valor(c) = Valores(c).ToString & " %"
        Next
        For c = 0 To 7
            Valores(c) = Valores(c) * 3

        Next

        Dibujar = True
        Panel1.Refresh()
    End Sub
End Class
