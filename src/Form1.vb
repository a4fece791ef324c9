''' <summary>
''' Collects the inputs for one brace, validates them, loads them into a Riostra_BRB, runs its
''' Calculos and shows the results with unit scaling. It then marks six design limits with icons and
''' tooltips through Chequeo_BRB. Each calculated brace is kept in the shared Lista_riostras, keyed
''' by Id, with its Id listed in CB_Riostras_ID. Choosing an Id there writes the stored values back
''' into the boxes without recalculating. Form1_Load must fill the strain combo first, because item
''' 0 of that combo is later replaced by each brace's yield strain. Project_name, Responsable,
''' Lista_riostras, Form2 and Form3 are shared with code outside the class.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The checks' tooltips, one for the form, so a failure's text goes when the check passes.
    ''' </summary>
    Private aviso As New ToolTip()

    ''' <summary>
    ''' Runs the whole cycle for a valid input: validate, fill a new Riostra_BRB, call Calculos,
    ''' show the results, check the limits and store the brace. The stored brace is what the
    ''' selection, graphics and report handlers later read.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Form3 closes before validation, so it closes even when the input is then rejected.
        Form3.Close()
        ' The ID must be typed and every other input must be a number; αc may be left blank because
        ' it falls back to 0 below.
        If T_ID.Text = "" Or Not IsNumeric(T_Altura.Text) Or Not IsNumeric(T_Longitud.Text) Or Not IsNumeric(T_Elasticidad.Text) Or
            Not IsNumeric(T_Lb.Text) Or Not IsNumeric(Cb_Def_unit.Text) Or Not IsNumeric(T_Delta_1.Text) Or Not IsNumeric(T_Delta_2.Text) Or
            Not IsNumeric(T_Ae_1.Text) Or Not IsNumeric(T_Ae_2.Text) Or Not IsNumeric(T_Aep.Text) Or Not IsNumeric(T_Fysc.Text) Or
            (T_alpha_c.Text <> "" And Not IsNumeric(T_alpha_c.Text)) Then
            ' On rejection nothing else changes: the shown results, the check icons and
            ' Lista_riostras all keep their previous state.
            MsgBox("Por favor digite los datos correctamente", MsgBoxStyle.Information, "Efe prima ce")
        Else
            ' A new object is made on every click, so a brace already in the list is replaced as a
            ' whole rather than edited in place.
            Dim RieB As New Riostra_BRB
            ' This holds the list index of the brace with the same Id, or -1 when no Id matches.
            Dim found_riostra As Integer


            ' Project_name and Responsable are set on every Calculate, before the brace is computed.
            Project_name = TB_Project_name.Text
            Responsable = TB_Responsable.Text
            With RieB
                .Id = T_ID.Text
                ' The text is assigned to the properties by implicit conversion, which the
                ' IsNumeric checks above permit; decimal separators are read by the current
                ' culture.
                .H = T_Altura.Text
                .L = T_Longitud.Text
                .E = T_Elasticidad.Text
                .LB = T_Lb.Text
                ' The strain comes from the combo's text, so it can be a listed item or a value
                ' typed in.
                .Def_unit = Cb_Def_unit.Text
                .Gamma1 = T_Delta_1.Text
                .Gamma2 = T_Delta_2.Text
                .Area_Z1 = T_Ae_1.Text
                .Area_Z2 = T_Ae_2.Text
                .Area_nucleo_Z3 = T_Aep.Text
                .Fysc = T_Fysc.Text


                If T_alpha_c.Text = "" Then
                    .alpha_c = 0.0
                Else
                    .alpha_c = T_alpha_c.Text
                End If
                ' T_KBp_T is disabled and shows the computed Kp_T/1000 below, so its text is read
                ' as T_Kf_max only while the box takes input.
                If T_KBp_T.Text = "" Or Not T_KBp_T.Enabled Then
                    .T_Kf_max = 0.0
                Else
                    .T_Kf_max = T_KBp_T.Text
                End If


                ' Calculos must run before any of the properties below are read, because every
                ' shown result is one of its outputs.
                .Calculos()
                T_Le1.Text = FormatNumber(.Le_1, 0)
                T_Le2.Text = FormatNumber(.Le_2, 0)
                T_Lp.Text = FormatNumber(.Lp, 0)
                T_gamma_P.Text = FormatNumber(.Gamma_p, 2)
                T_alpha_1.Text = FormatNumber(.alpha_1, 2)
                T_alpha_2.Text = FormatNumber(.alpha_2, 2)
                ' Py is shown divided by 1000 with no decimals, so a Py of 1250000 appears as
                ' 1250.
                T_Py.Text = FormatNumber(.Py / 1000, 0)
                ' Theta is converted from radians to degrees and rounded, so 0.6435 becomes 36.87
                ' and shows as 37.
                T_Theta.Text = FormatNumber(.Theta * 180 / Math.PI, 0)
                T_db.Text = FormatNumber(.Db_ep, 2)
                T_Delta_ep.Text = FormatNumber(.Deltab_ep, 2)
                T_Lwp.Text = FormatNumber(.Lwp, 0)
                T_Lc.Text = FormatNumber(.Lc, 0)
                T_gammac.Text = FormatNumber(.gamma_c, 2)
                T_Sum_Gamma.Text = FormatNumber(.Sum_Gamma, 2)
                T_Long_Total.Text = FormatNumber(.L_Total, 0)
                T_alpha_min.Text = FormatNumber(.alpha_c_min, 2)
                T_Ac_min.Text = FormatNumber(.Ac_min, 0)
                T_Ac.Text = FormatNumber(.Ac, 0)
                T_Def_nodo_nodo.Text = FormatNumber(.Def_axial_nodo, 2)
                T_Delta_bwp.Text = FormatNumber(.Delta_portico, 2)
                ' The stiffnesses Kc, Kb, Kwbp and the post-elastic ones are shown divided by
                ' 1000; Kf and the ratios are shown unscaled.
                T_Kc.Text = FormatNumber(.Kc / 1000, 2)
                T_Kb.Text = FormatNumber(.Kb / 1000, 2)
                T_KBwp.Text = FormatNumber(.Kwbp / 1000, 2)
                T_Relacion.Text = FormatNumber(.Relacion, 2)
                T_Relacion_2.Text = FormatNumber(.Relacion2, 2)
                T_Kf.Text = FormatNumber(.Kf, 2)
                T_KBp_C.Text = FormatNumber(.Kwbp_max / 1000, 2)
                ' Writing Kp_T/1000 into T_KBp_T is why the input step above ignores that box's
                ' text while it is disabled.
                T_KBp_T.Text = FormatNumber(.Kp_T / 1000, 2)
                T_KBp_C.Text = FormatNumber(.Kp_c / 1000, 2)
                ' The Beta box shows the product of Beta and Beta_omega, so 1.1 and 1.2 show
                ' 1.320, while Beta_omega alone goes to the next box.
                Beta.Text = FormatNumber(.Beta * .Beta_omega, 3)
                Beta_omega.Text = FormatNumber(.Beta_omega, 3)
                ' Item 0 is the slot that Form1_Load fills with the default yield strain; it now
                ' shows this brace's def_fluencia.
                Cb_Def_unit.Items(0) = .def_fluencia
            End With

            ' The field tooltip holds only the check messages; the passing branches of Chequeo_BRB
            ' only hide, so clearing everything first removes texts from earlier failures.
            aviso.RemoveAll()
            Chequeo_BRB(RieB, aviso)

            If Lista_riostras.Count = 0 Then
                Lista_riostras.Add(RieB)
                CB_Riostras_ID.Items.Add(RieB.Id)
            Else
                ' Braces are matched on Id against T_ID.Text, so recalculating an existing Id
                ' overwrites its entry and the combo never gets a duplicate Id.
                found_riostra = Lista_riostras.FindIndex(Function(x2) (x2.Id = T_ID.Text))
                If found_riostra < 0 Then
                    Lista_riostras.Add(RieB)
                    CB_Riostras_ID.Items.Add(RieB.Id)
                Else
                    ' The Id is already in CB_Riostras_ID, so only the list entry changes.
                    Lista_riostras.Item(found_riostra) = RieB
                End If
            End If
            ' The graphics and report buttons become usable after the first successful
            ' calculation.
            CB_Graphics.Enabled = True
            CB_PDF.Enabled = True


        End If
    End Sub
    ''' <summary>
    ''' Shows a stored brace: its inputs and results are written back as they were saved, without
    ''' calling Calculos, and then the checks run again on that object.
    ''' </summary>
    Private Sub CB_Riostras_ID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Riostras_ID.SelectedIndexChanged
        aviso.RemoveAll()
        If Lista_riostras.Count <> 0 Then
            ' The stored brace is found by the Id text now shown in the combo.
            Dim ind = Lista_riostras.FindIndex(Function(x2) (x2.Id = CB_Riostras_ID.Text))
            With Lista_riostras.Item(ind)
                T_ID.Text = .Id
                ' Inputs written back with 0 decimals are rounded, so an H of 3500.6 shows as
                ' 3501, and a later Calculate would read 3501.
                T_Altura.Text = FormatNumber(.H, 0)
                T_Longitud.Text = FormatNumber(.L, 0)
                T_Elasticidad.Text = FormatNumber(.E, 0)
                T_Lb.Text = FormatNumber(.LB, 0)
                ' Strain is written back with the 5 decimals that the list items carry.
                Cb_Def_unit.Text = FormatNumber(.Def_unit, 5)
                T_Delta_1.Text = FormatNumber(.Gamma1, 2)
                T_Delta_2.Text = FormatNumber(.Gamma2, 2)
                T_Ae_1.Text = FormatNumber(.Area_Z1, 0)
                T_Ae_2.Text = FormatNumber(.Area_Z2, 0)
                T_Aep.Text = FormatNumber(.Area_nucleo_Z3, 0)
                T_Fysc.Text = FormatNumber(.Fysc, 0)
                ' A blank αc was stored as 0, so it comes back as 0.00 and a later Calculate reads
                ' it as 0.
                T_alpha_c.Text = FormatNumber(.alpha_c, 2)
                T_KBp_T.Text = FormatNumber(.T_Kf_max, 2)
                T_Le1.Text = FormatNumber(.Le_1, 0)
                T_Le2.Text = FormatNumber(.Le_2, 0)
                T_Lp.Text = FormatNumber(.Lp, 0)
                T_gamma_P.Text = FormatNumber(.Gamma_p, 2)
                T_alpha_1.Text = FormatNumber(.alpha_1, 2)
                T_alpha_2.Text = FormatNumber(.alpha_2, 2)
                T_Py.Text = FormatNumber(.Py / 1000, 0)
                T_Theta.Text = FormatNumber(.Theta * 180 / Math.PI, 0)
                T_db.Text = FormatNumber(.Db_ep, 2)
                T_Delta_ep.Text = FormatNumber(.Deltab_ep, 2)
                T_Lwp.Text = FormatNumber(.Lwp, 0)
                T_Lc.Text = FormatNumber(.Lc, 0)
                T_gammac.Text = FormatNumber(.gamma_c, 2)
                T_Sum_Gamma.Text = FormatNumber(.Sum_Gamma, 2)
                T_Long_Total.Text = FormatNumber(.L_Total, 0)
                T_alpha_min.Text = FormatNumber(.alpha_c_min, 2)
                T_Ac_min.Text = FormatNumber(.Ac_min, 0)
                T_Ac.Text = FormatNumber(.Ac, 0)
                T_Def_nodo_nodo.Text = FormatNumber(.Def_axial_nodo, 2)
                T_Delta_bwp.Text = FormatNumber(.Delta_portico, 2)
                T_Kc.Text = FormatNumber(.Kc / 1000, 2)
                T_Kb.Text = FormatNumber(.Kb / 1000, 2)
                T_KBwp.Text = FormatNumber(.Kwbp / 1000, 2)
                T_Relacion.Text = FormatNumber(.Relacion, 2)
                T_Relacion_2.Text = FormatNumber(.Relacion2, 2)
                T_Kf.Text = FormatNumber(.Kf, 2)
                T_KBp_C.Text = FormatNumber(.Kp_c / 1000, 2)
                ' This overwrites the T_Kf_max value written above, so the box ends up showing
                ' the computed Kp_T.
                T_KBp_T.Text = FormatNumber(.Kp_T / 1000, 2)
                Beta.Text = FormatNumber(.Beta * .Beta_omega, 3)
                Beta_omega.Text = FormatNumber(.Beta_omega, 3)
                Cb_Def_unit.Items(0) = .def_fluencia
            End With
            ' The checks run on the stored object, so the icons match the results just shown.
            Call Chequeo_BRB(Lista_riostras.Item(ind), aviso)
        End If
    End Sub
    ''' <summary>
    ''' Each limit sets one picture box to a tick or a cross, and on a cross the box gets a tooltip
    ''' with the reason. A limit that fails once and then passes keeps its text only if the caller
    ''' skipped the RemoveAll, so callers clear first.
    ''' </summary>
    Private Sub Chequeo_BRB(ByVal Riostra_i As Riostra_BRB, ByVal aviso As ToolTip)
        With Riostra_i
            'Chequeo de Lb
            If .LB <= .Lwp Then
                PB_Lb.Visible = True
                PB_Lb.Image = My.Resources.marca_de_verificacion
                aviso.Hide(PB_Lb)
            Else
                PB_Lb.Visible = True
                PB_Lb.Image = My.Resources.wrong
                aviso.SetToolTip(PB_Lb, "Lb debe de se menor que Lwp")
            End If
            'Chequeo de λp
            If .Gamma_p <= 0.8 Then
                PB_Gamma_P.Visible = True
                PB_Gamma_P.Image = My.Resources.marca_de_verificacion
                aviso.Hide(PB_Gamma_P)
            Else
                PB_Gamma_P.Visible = True
                PB_Gamma_P.Image = My.Resources.wrong
                aviso.SetToolTip(PB_Gamma_P, "λp debe de ser menor o igual a 0.80")
            End If
            'Chequeo de α1
            If .alpha_1 >= 5.0 Then
                PB_Gamma_1.Visible = True
                PB_Gamma_1.Image = My.Resources.marca_de_verificacion
                aviso.Hide(PB_Gamma_1)
            Else
                PB_Gamma_1.Visible = True
                PB_Gamma_1.Image = My.Resources.wrong
                aviso.SetToolTip(PB_Gamma_1, "α1 debe de ser mayor o igual a 5.0")
            End If
            'Chequeo de α2
            If .alpha_2 >= 1.7 Then
                PB_Gamma_2.Visible = True
                PB_Gamma_2.Image = My.Resources.marca_de_verificacion
                aviso.Hide(PB_Gamma_2)
            Else
                PB_Gamma_2.Visible = True
                PB_Gamma_2.Image = My.Resources.wrong
                aviso.SetToolTip(PB_Gamma_2, "α2 debe de ser mayor o igual a 1.70")
            End If

            'Chequeo de Lc
            If .Lc >= 300.0 Then
                PB_Lc.Visible = True
                PB_Lc.Image = My.Resources.marca_de_verificacion
                aviso.Hide(PB_Lc)
            Else
                PB_Lc.Visible = True
                PB_Lc.Image = My.Resources.wrong
                aviso.SetToolTip(PB_Lc, "Verificar la longitud de la conexión, podria ser muy corta")
            End If
            'Chequeo de Ac
            If .Ac >= .Ac_min Then
                PB_Ac.Visible = True
                PB_Ac.Image = My.Resources.marca_de_verificacion
                aviso.Hide(PB_Ac)
            Else
                PB_Ac.Visible = True
                PB_Ac.Image = My.Resources.wrong
                aviso.SetToolTip(PB_Ac, "Ac debe ser mayor que Ac min")
            End If
        End With
    End Sub
    ''' <summary>
    ''' Fills the strain combo with its fixed values and gives the labels their descriptive
    ''' tooltips.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' This local ToolTip is separate from the field used by the checks, so RemoveAll on the
        ' field leaves these label hints in place.
        Dim aviso As New ToolTip()
        Dim tooltip_el As New List(Of String)
        ' These defaults are used only to compute the first combo item, which a calculation later
        ' replaces.
        Dim Fysc As Double = 240.0
        Dim Est As Double = 204000
        If Cb_Def_unit.Items.Count > 0 Then
            Cb_Def_unit.Items.Clear()
        End If

        Dim DEF_List As New List(Of String)
        ' The first item is 240 / 204000 = 0.0011765, formatted to 5 decimals as "0.00118".
        DEF_List.Add(FormatNumber(Fysc / Est, 5))
        ' The loop adds items in steps of 0.0005 from 0.00300 while the Single counter stays at or
        ' below 0.0075.
        Dim def_conta As Single = 0.003F
        Do
            DEF_List.Add(FormatNumber(def_conta, 5))
            def_conta += 0.0005F
        Loop While def_conta <= 0.0075F
        ' Fixed strings continue the list in 0.0005 steps from 0.00750 up to 0.03000.
        DEF_List.AddRange({"0.00750", "0.00800", "0.00850", "0.00900", "0.00950", "0.01000", "0.01050", "0.01100",
            "0.01150", "0.01200", "0.01250", "0.01300", "0.01350", "0.01400", "0.01450", "0.01500", "0.01550",
            "0.01600", "0.01650", "0.01700", "0.01750", "0.01800", "0.01850", "0.01900", "0.01950", "0.02000",
            "0.02050", "0.02100", "0.02150", "0.02200", "0.02250", "0.02300", "0.02350", "0.02400", "0.02450",
            "0.02500", "0.02550", "0.02600", "0.02650", "0.02700", "0.02750", "0.02800", "0.02850", "0.02900",
            "0.02950", "0.03000"})
        ' The items are strings, which is why Button1_Click reads the strain from the combo's
        ' Text.
        Cb_Def_unit.Items.AddRange(DEF_List.ToArray)
        ' The descriptions are positional; the SetToolTip calls below pick them by index from 0 to
        ' 39, so inserting or reordering entries changes which label gets which text.
        With tooltip_el
            .Add("área media de la sección de la conexión pórtico-riostra")
            .Add("valor mínimo de Ac")
            .Add("área de la sección de riostra en la Zona 1")
            .Add("área media de la sección de riostra en la Zona 2")
            .Add("área de la sección del núcleo de acero de la riostra en la Zona 3")
            .Add("altura nodo a nodo del piso")
            .Add("longitud nodo a nodo del vano del pórtico")
            .Add("módulo de elasticidad del acero de la riostra BRB")
            .Add("esfuerzo de fluencia del núcleo de acero de la riostra BRB")
            .Add("rigidez axial de la zona de conexión pórtico-riostra")
            .Add("rigidez axial total de la riostra BRB")
            .Add("rigidez axial total nodo a nodo de la riostra BRB")
            .Add("factor de ajuste de rigidez")
            .Add("longitud total de la zona 1 (Z1) de la riostra BRB")
            .Add("longitud total de la zona 2 (Z2) de la riostra BRB")
            .Add("longitud total de la riostra BRB")
            .Add("longitud de la conexión pórtico-riostra")
            .Add("longitud total de la zona 3 (Z3) de la riostra BRB")
            .Add("longitud total de trabajo, nodo a nodo, de la riostra BRB")
            .Add("resistencia axial de fluencia del núcleo de acero ")
            .Add("factor adimensional de área,  Ae1/Ap")
            .Add("factor adimensional de área,  Ae2/Ap")
            .Add("factor adimensional de área,  Ac/Ap")
            .Add("valor mínimo de αc")
            .Add("deformación axial total de la riostra")
            .Add("deformación axial total de la riostra a una deformación Ɛp")
            .Add("deformación axial nodo a nodo")
            .Add("deformación axial de la zona de conexión pórtico-riostra")
            .Add("deformación unitaria (plástica) en la longitud Lp")
            .Add("factor adimensional de longitud,L1/LB")
            .Add("factor adimensional de longitud,L2/LB")
            .Add("factor adimensional de longitud,Lc/LB")
            .Add("factor adimensional de longitud,Lp/LB")
            .Add("ángulo de inclinación de instalación de la riostra")
            .Add("deriva de piso alcanzada a una deformación Ɛp sin considerar los elementos de conexión al pórtico")
            .Add("deriva de piso alcanzada a una deformación Ɛp considerando los elementos de conexión al pórtico")
            .Add("Rigidez post-elástica a compresión")
            .Add("Rigidez post-elástica a tracción")
            .Add("Factor de ajuste de resistencia por compresión")
            .Add("Strength Adjustment Factor")
        End With




        ' The labels do not follow the list order, for example Label1 takes entry 5 and Label8
        ' takes entry 2.
        With aviso
            'GroupBox1
            .SetToolTip(Label1, tooltip_el.Item(5))
            .SetToolTip(Label2, tooltip_el.Item(6))
            .SetToolTip(Label3, tooltip_el.Item(7))
            .SetToolTip(Label4, tooltip_el.Item(15))
            .SetToolTip(label5, tooltip_el.Item(28))
            .SetToolTip(Label6, tooltip_el.Item(29))
            .SetToolTip(Label7, tooltip_el.Item(30))
            .SetToolTip(Label8, tooltip_el.Item(2))
            .SetToolTip(Label9, tooltip_el.Item(3))
            .SetToolTip(Label10, tooltip_el.Item(4))
            .SetToolTip(Label11, tooltip_el.Item(8))
            .SetToolTip(Label12, tooltip_el.Item(22))

            .SetToolTip(Label24, tooltip_el.Item(13))
            .SetToolTip(Label23, tooltip_el.Item(14))

            .SetToolTip(Label21, tooltip_el.Item(17))
            .SetToolTip(Label20, tooltip_el.Item(32))
            .SetToolTip(Label19, tooltip_el.Item(20))
            .SetToolTip(Label18, tooltip_el.Item(21))
            .SetToolTip(Label17, tooltip_el.Item(19))
            .SetToolTip(Label16, tooltip_el.Item(33))
            .SetToolTip(Label15, tooltip_el.Item(25))
            .SetToolTip(Label14, tooltip_el.Item(34))
            .SetToolTip(Label13, tooltip_el.Item(18))
            .SetToolTip(Label29, tooltip_el.Item(16))
            .SetToolTip(T_gamma_C, tooltip_el.Item(31))
            .SetToolTip(Label30, tooltip_el.Item(23))
            .SetToolTip(Label31, tooltip_el.Item(1))
            .SetToolTip(Label32, tooltip_el.Item(0))
            .SetToolTip(Label33, tooltip_el.Item(26))
            .SetToolTip(Label34, tooltip_el.Item(35))

            .SetToolTip(Label22, tooltip_el.Item(9))
            .SetToolTip(Label26, tooltip_el.Item(10))
            .SetToolTip(Label27, tooltip_el.Item(11))
            .SetToolTip(Label37, tooltip_el.Item(12))

            .SetToolTip(Label40, tooltip_el.Item(36))
            .SetToolTip(Label41, tooltip_el.Item(37))
            .SetToolTip(Label39, tooltip_el.Item(38))
            .SetToolTip(Label67, tooltip_el.Item(39))
        End With

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Call Guardar_Riostras()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Graphics and report are enabled only while braces are loaded.
        Call cargar_Riostras()
        ' Both buttons follow whether the list holds any brace after loading, so an empty load
        ' disables them.
        CB_Graphics.Enabled = Lista_riostras.Count <> 0
        CB_PDF.Enabled = Lista_riostras.Count <> 0
    End Sub
    Private Sub cb_exit_Click(sender As Object, e As EventArgs)
        Form2.Close()
    End Sub

    Private Sub CB_Graphics_Click(sender As Object, e As EventArgs) Handles CB_Graphics.Click
        ' This opens the shared Form3 instance, which Button1_Click closes on every calculation
        ' attempt.
        Form3.Show()
    End Sub

    Private Sub CB_PDF_Click(sender As Object, e As EventArgs) Handles CB_PDF.Click
        Dim found_list As Integer
        ' The report is of the brace chosen in Brace ID; with none chosen, found_list is -1.
        If Lista_riostras.Count <> 0 Then
            ' The report uses the brace whose Id is shown in CB_Riostras_ID, not the last one
            ' calculated.
            found_list = Lista_riostras.FindIndex(Function(x2) (x2.Id = CB_Riostras_ID.Text))
        End If
        If found_list < 0 Then
            MsgBox("Por favor seleccione una riostra en Brace ID", MsgBoxStyle.Information, "Efe prima ce")
        Else
            ' Recurso_Excel receives the list index of the chosen brace.
            Recurso_Excel(found_list)
        End If


    End Sub
    Private Sub Form1_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        ' Closing this form also closes the shared Form2 instance.
        Form2.Close()
    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Open_PDF()
    End Sub
End Class
