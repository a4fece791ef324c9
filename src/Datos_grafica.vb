' Builds the load–deformation curve of one brace in Lista_riostras and draws it in Form3's chart.
' Cargar_datos first calls Calculo_Beta, which picks or linearly interpolates two log-fitted
' factors from the brace's Def_unit and Gamma_p, and it stores their ratio in the brace's Beta. It
' then generates 61 points in three branches (compression, elastic, tension) and passes them to
' Crear_Grafica. Crear_Grafica plots the loads in thousands, styles the axes and labels three
' stiffnesses at fixed point indices, so it depends on the point count that Cargar_datos produces.
Option Explicit On

Imports System.Windows.Forms.DataVisualization.Charting

Module Datos_grafica

    Public Sub Cargar_datos(ByVal Riostra_ID As String)

        Dim Limit_compresion, Limit_traccion, muestras, Ppre, Pk, Beta As Double

        Dim Riostra_index, cant_datos, i As Integer                                                                ' Definimos los indices que vamos a utilizar 
        Dim Datos As New List(Of Double)
        Dim X_points As New List(Of Double)

        ' Riostra_ID must match an Id in Lista_riostras; FindIndex returns -1 otherwise, and
        ' indexing with it below throws.
        Riostra_index = Lista_riostras.FindIndex(Function(m) m.Id = Riostra_ID)
        ' Load step for the elastic branch: 20 steps of Py/10 carry the load from -Py to +Py.
        Limit_traccion = Lista_riostras(Riostra_index).Py / 10
        cant_datos = 20

        With Lista_riostras(Riostra_index)
            ' Index 0 is beta divided by beta_omega. Only the local copy is raised to 1 below; the
            ' value stored on the brace keeps the raw ratio.
            .Beta = Calculo_Beta(.Def_unit, .Gamma_p)(0)                                        ' Calculo Beta. El valor Beta esta dividido entre Beta_omega
            Beta = .Beta
            If Beta < 1 Then Beta = 1
            ' Ppre is the deformation at which the elastic line reaches Py, and both outer
            ' branches start from it (-Ppre and +Ppre).
            Ppre = .Py / .Kwbp
            Limit_compresion = (2 * .Py * .LB / (.E * .Area_nucleo_Z3) * _
                (.Gamma1 / .alpha_1 + (1 - 2 * .Gamma1 - .Gamma_p) / (2 * .alpha_2)) + .Def_unit * .Lp)
            Limit_compresion += 2 * .Py * .LB * .gamma_c / (.E * .Area_nucleo_Z3 * .alpha_c)
            Pk = .Py + Beta * 0.03 * .Kwbp * (Limit_compresion - Ppre)
            ' Dividing the span by 20 makes the compression loop end exactly at X = -Ppre.
            muestras = (Limit_compresion - Ppre) / cant_datos

        End With

        ' 21 points: X runs from -Limit_compresion to -Ppre. At i = 20 the term (-X - Ppre) is
        ' zero, so the load is exactly -Py, which is where the elastic branch starts.
        For i = 0 To cant_datos Step 1                                                              'En este ciclo vamos a calcular la deformacion de la zona no instruida
            If i = 0 Then                                                                           '   para cada carga que se da en la zona instruida.
                X_points.Add(-(Limit_compresion))
                Datos.Add(-(Pk))
            Else
                With Lista_riostras(Riostra_index)
                    X_points.Add(X_points(i - 1) + muestras)                                        'Se crea la Grafica hacia la zona negativa
                    Dim Ptn As Double = .Py + Beta * 0.03 * .Kwbp * (-X_points(i) - Ppre)           'Se calcula la carga necesaria para la deformacion
                    Datos.Add(-(Ptn))                                                               '   especificada
                End With
            End If
        Next

        ' Elastic branch, 20 points at indices 21 to 40: loads of -0.9Py, -0.8Py ... Py with X =
        ' load / Kwbp. It passes through (0, 0) at index 30 and ends at (Ppre, Py).
        For i = 0 To cant_datos - 1                                                                 'Aca se dibuja el chart hacia la zona traccion
            Datos.Add(Datos(Datos.Count - 1) + Limit_traccion)
            X_points.Add(Datos(Datos.Count - 1) / Lista_riostras(Riostra_index).Kwbp)
        Next
        ' Tension branch, indices 41 to 60, runs outward from Ppre with slope 0.02 Kwbp and no
        ' Beta factor, unlike the Beta * 0.03 used for compression.
        For i = 0 To cant_datos - 1
            X_points.Add(X_points(X_points.Count - 1) + muestras)                                   'Se crea la Grafica hacia la zona positiva
            With Lista_riostras(Riostra_index)
                Dim Ptn As Double = .Py + 0.02 * .Kwbp * (X_points(X_points.Count - 1) - Ppre)      'Se adicona el nuevo punto al chart
                Datos.Add(Ptn)
            End With
        Next

        Crear_Grafica(X_points, Datos)

    End Sub

    Public Function Calculo_Beta(ByVal def_unit As Double, ByVal Landa_P As Double) As List(Of Double)
        Dim beta, beta_omega As Double

        Dim Landa_Lim2_1, Landa_Lim2_0 As Double
        Dim Landa_Lim1_1, Landa_Lim1_0 As Double
        Dim Beta_Lim1, Beta_Lim2 As Double
        Dim Data As New List(Of Double)

        ' Each limit is a log fit in def_unit, so def_unit must be positive; otherwise Math.Log
        ' gives NaN or -Infinity.
        Landa_Lim2_1 = 0.3216 * Math.Log(def_unit) + 2.9279
        Landa_Lim2_0 = 0.2598 * Math.Log(def_unit) + 2.4146
        Beta_Lim2 = Interpolacion_Lineal(Landa_Lim2_0, Landa_Lim2_1, 0.3, 0.64, Landa_P)
        Landa_Lim1_1 = 0.2263 * Math.Log(def_unit) + 2.3201
        Landa_Lim1_0 = 0.2116 * Math.Log(def_unit) + 2.1108
        Beta_Lim1 = Interpolacion_Lineal(Landa_Lim1_0, Landa_Lim1_1, 0.3, 0.64, Landa_P)

        ' At or below 0.3 and at or above 0.64 the end curves are used unchanged; in between,
        ' interpolation joins them continuously. Example with def_unit = 1 and Landa_P = 0.47:
        ' beta = 2.4146 + (0.5133 / 0.34) × 0.17 ≈ 2.671.
        If Landa_P <= 0.3 Then
            beta = Landa_Lim2_0
            beta_omega = Landa_Lim1_0
        ElseIf Landa_P >= 0.64 Then
            beta = Landa_Lim2_1
            beta_omega = Landa_Lim1_1
        Else
            beta = Beta_Lim2
            beta_omega = Beta_Lim1
        End If

        Data.AddRange({beta / beta_omega, beta_omega})                          'Return data as beta and beta_omega

        Return Data

    End Function

    ''' <summary>
    ''' Straight line through (X0, Y0) and (X1, Y1). X0 equal to X1 divides by zero, and an X
    ''' outside the range extrapolates.
    ''' </summary>
    Private Function Interpolacion_Lineal(ByVal Y0 As Double, ByVal Y1 As Double, _
                            ByVal X0 As Double, ByVal X1 As Double, ByVal X As Double) As Double
        Dim Y As Double
        Dim m1, m2 As Double

        m1 = Y1 - Y0
        m2 = X1 - X0
        Y = Y0 + (m1 / m2) * (X - X0)

        Return Y

    End Function

    Private Sub Crear_Grafica(ByVal Datos_X As List(Of Double), ByVal Datos_Y As List(Of Double))
        Dim Label_Tension As New Label                                                  'Label que muestra la carga positiva de la riostra
        Dim Label_Compresion As New Label                                               'Label que muestra la carga negitiva de la riostra

        ' The labels use the brace selected in Form3.CB_Riostras_ID, not the Id passed to
        ' Cargar_datos.
        Dim i As Integer = Lista_riostras.FindIndex(Function(x) x.Id = Form3.CB_Riostras_ID.Text)
        With Label_Tension
            .Text = "Ten. (+)"
            .BackColor = Color.Transparent
            .ForeColor = Color.Red
            ' Positions follow the chart's current size: the tension label sits near the top right
            ' and the compression label near the bottom left.
            .Location = New Point(Form3.RCB_Chart.Width - 120, 20)
            .Font = New Font("Calibri", 12, FontStyle.Bold)
        End With

        With Label_Compresion
            .Text = "Comp. (-)"
            .BackColor = Color.Transparent
            .ForeColor = Color.Red
            .Location = New Point(115, Form3.RCB_Chart.Height - 150)
            .Font = New Font("Calibri", 12, FontStyle.Bold)
        End With

        With Form3.RCB_Chart
            .Controls.Add(Label_Tension)
            .Controls.Add(Label_Compresion)
            .AntiAliasing = AntiAliasingStyles.All
        End With

        For j As Integer = 0 To Datos_X.Count - 1
            ' Loads are divided by 1000 to match the kN axis title; deformations are plotted
            ' unchanged.
            Form3.RCB_Chart.Series(0).Points.AddXY(Datos_X(j), Datos_Y(j) / 1000)
        Next
        With Form3.RCB_Chart.Series(0)
            .Color = Color.Blue                                                         'Color del chart
            .BorderWidth = 2
            .IsVisibleInLegend = False                                                  '''''Leyenda
            .MarkerStyle = DataVisualization.Charting.MarkerStyle.Cross                 '''''Marcadores
            .MarkerSize = 10
            .MarkerStep = 5
            .MarkerColor = Color.Red
            .Font = New Font("Calibri", 12, FontStyle.Bold)                             'Fuente de marcadores
            .LabelBackColor = Color.Transparent                                         'Color de marcadores
            ' These fixed indices follow the 61-point layout from Cargar_datos. Index 10 lies mid
            ' compression branch, (61 - 1) / 2 = 30 is the origin on the elastic line, and 50 lies
            ' mid tension branch. A series with fewer points throws here.
            .Points(10).Label = "KBp-C =" & vbCrLf & _
                FormatNumber(Lista_riostras(i).Kp_c / 1000, 2) & " kN/mm"
            .Points((.Points.Count - 1) / 2).Label = "KBwp =" & vbCrLf & _
                FormatNumber(Lista_riostras(i).Kwbp / 1000, 2) & " kN/mm"
            .Points(50).Label = "KBp-T =" & vbCrLf & _
                FormatNumber(Lista_riostras(i).Kp_T / 1000, 2) & " kN/mm"
        End With

        With Form3.RCB_Chart.ChartAreas("ChartArea1")
            .AxisX.Title = "Brace Deformation δBwp (mm)"                                'Titulo del eje X
            .AxisY.Title = "Brace Load P (kN)"                                          'Titulo del eje Y
            .AxisX.RoundAxisValues()                                                    'Redondear numeros en el eje X
            .AxisY.RoundAxisValues()                                                    'Redondear numeros en el eje Y
            .AxisX.TitleFont = New Font("Calibri", 15, FontStyle.Bold)                  'Fuente del Eje X
            .AxisY.TitleFont = New Font("Calibri", 15, FontStyle.Bold)                  'Fuente del Eje y
            .AxisX.MajorGrid.LineColor = Color.LightGray                                'Grid del Eje X
            .AxisY.MajorGrid.LineColor = Color.LightGray                                'Grid del Eje Y
            .AxisX.ArrowStyle = DataVisualization.Charting.AxisArrowStyle.Triangle
            .AxisY.ArrowStyle = DataVisualization.Charting.AxisArrowStyle.Triangle
            ' FixedCount keeps the number of axis intervals constant whatever the data range.
            .AxisX.IntervalAutoMode = DataVisualization.Charting.IntervalAutoMode.FixedCount
            .AxisY.IntervalAutoMode = DataVisualization.Charting.IntervalAutoMode.FixedCount

            .BackColor = Color.WhiteSmoke
        End With

    End Sub

End Module
