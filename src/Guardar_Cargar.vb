Imports System.IO
Imports System.Collections

Module Guardar_Cargar

    ''' <summary>
    ''' Holds the path last picked in either dialog; it is set before the file is actually written
    ''' or read.
    ''' </summary>
    Public Ruta_archivo As String
    Public Project_name As String
    Public Responsable As String

    ''' <summary>
    ''' Shared with the forms; its order matches the item order of both CB_Riostras_ID combo boxes,
    ''' so a combo index selects the same brace here.
    ''' </summary>
    Public Lista_riostras As New List(Of Riostra_BRB)

    Sub Guardar_Riostras()
        Dim Guardar As New SaveFileDialog

        With Guardar
            .Title = "Guardar archivo brb"
            .Filter = "Guardar Archivo |*.brb"
            ' Cancelling leaves the path and the file untouched.
            If .ShowDialog() <> DialogResult.OK Then Exit Sub
        End With

        Ruta_archivo = Guardar.FileName

        Try
            ' Creates the file or overwrites an existing one.
            Dim fichero As New StreamWriter(Guardar.FileName)
            ' Numbers in the rows below are turned into text with the current culture's format,
            ' and CDbl reads them back with that same culture.
            fichero.WriteLine("Datos Riostra BRB" & vbTab & Project_name & vbTab & Responsable)
            fichero.WriteLine("")

            ' An empty list still produces a valid file with only the header and the blank line.
            If Lista_riostras.Count <> 0 Then
                For i As Integer = 0 To Lista_riostras.Count - 1
                    With Lista_riostras(i)
                        ' Fields 0 to 43, in the exact order that cargar_Riostras reads them.
                        ' Kp_c, Kp_T, Beta, Beta_omega and def_fluencia are not stored because
                        ' Calculos rebuilds them.
                        fichero.WriteLine(.Id & vbTab & .H & vbTab & .L & vbTab & .E & vbTab & .LB & vbTab & .Def_unit & vbTab & .Gamma1 & vbTab & .Gamma2 & vbTab & .Area_Z1 &
                            vbTab & .Area_Z2 & vbTab & .Area_nucleo_Z3 & vbTab & .Area_conexion_riostra & vbTab & .Fysc & vbTab & .alpha_c & vbTab & .Le_1 & vbTab & .Le_2 &
                            vbTab & .Lp & vbTab & .Gamma_p & vbTab & .alpha_1 & vbTab & .alpha_2 & vbTab & .Py & vbTab & .Theta & vbTab & .Db_ep & vbTab & .Deltab_ep &
                            vbTab & .Lwp & vbTab & .Lc & vbTab & .gamma_c & vbTab & .Sum_Gamma & vbTab & .L_Total & vbTab & .alpha_c_min & vbTab & .Ac_min & vbTab & .Ac &
                            vbTab & .Def_axial_nodo & vbTab & .Delta_portico & vbTab & .Relacion & vbTab & .Relacion2 & vbTab & .Kc & vbTab & .Kb & vbTab & .Kwbp & vbTab & .Kf &
                            vbTab & .T_Kf_max & vbTab & .Kwbp_max & vbTab & .T_Kf_min & vbTab & .Kwbp_min)
                    End With
                Next
            End If

            fichero.Close()
        Catch ex As Exception
            MsgBox("No se pudo guardar el archivo: " & ex.Message, MsgBoxStyle.Critical, "Efe prima ce")
        End Try

    End Sub
    Sub cargar_Riostras()
        Dim abrir As New OpenFileDialog
        Dim texto As String
        Dim datos As New ArrayList
        Dim valor As String()
        With abrir
            .Filter = "Cargar proyecto |*.brb"
            .Title = "Abrir Archivo"
            If .ShowDialog() <> DialogResult.OK Then Exit Sub
        End With
        ' Cleared only once a file is chosen, so a cancelled dialog keeps the open project.
        Lista_riostras.Clear()
        ' The combo boxes are emptied together with the list so that their indexes stay aligned.
        Form1.CB_Riostras_ID.Items.Clear()
        Form3.CB_Riostras_ID.Items.Clear()

        Try
            Ruta_archivo = abrir.FileName
            Dim fichero As New StreamReader(abrir.FileName)

            ' ReadLine returns Nothing at end of file, which ends the loop; empty lines are kept
            ' as entries, so the blank second line still takes index 1.
            Do
                texto = fichero.ReadLine
                If Not texto Is Nothing Then datos.Add(texto)
            Loop Until texto Is Nothing
            fichero.Close()

            'Cargar Datos generales:
            valor = Split(datos(0), vbTab)
            ' The header must have at least three tab-separated fields, or indexing fails and the
            ' catch below reports it.
            Project_name = valor(1)
            Responsable = valor(2)

            Form1.TB_Project_name.Text = Project_name
            Form1.TB_Responsable.Text = Responsable

            ' Starts at 2 to skip the header and the blank line; a file with only those two lines
            ' loads no braces.
            For i As Integer = 2 To datos.Count - 1
                valor = Split(datos(i), vbTab)
                Dim B_riostra As New Riostra_BRB

                With B_riostra
                    ' Id is kept as text; every other field goes through CDbl.
                    .Id = valor(0)
                    .H = CDbl(valor(1))
                    .L = CDbl(valor(2))
                    .E = CDbl(valor(3))
                    .LB = CDbl(valor(4))
                    .Def_unit = CDbl(valor(5))
                    .Gamma1 = CDbl(valor(6))
                    .Gamma2 = CDbl(valor(7))
                    .Area_Z1 = CDbl(valor(8))
                    .Area_Z2 = CDbl(valor(9))
                    .Area_nucleo_Z3 = CDbl(valor(10))
                    .Area_conexion_riostra = CDbl(valor(11))
                    .Fysc = CDbl(valor(12))
                    .alpha_c = CDbl(valor(13))
                    .Le_1 = CDbl(valor(14))

                    .Le_2 = CDbl(valor(15))
                    .Lp = CDbl(valor(16))
                    .Gamma_p = CDbl(valor(17))
                    .alpha_1 = CDbl(valor(18))
                    .alpha_2 = CDbl(valor(19))
                    .Py = CDbl(valor(20))
                    .Theta = CDbl(valor(21))
                    .Db_ep = CDbl(valor(22))
                    .Deltab_ep = CDbl(valor(23))

                    .Lwp = CDbl(valor(24))
                    .Lc = CDbl(valor(25))
                    .gamma_c = CDbl(valor(26))
                    .Sum_Gamma = CDbl(valor(27))
                    .L_Total = CDbl(valor(28))
                    .alpha_c_min = CDbl(valor(29))
                    .Ac_min = CDbl(valor(30))
                    .Ac = CDbl(valor(31))
                    .Def_axial_nodo = CDbl(valor(32))
                    .Delta_portico = CDbl(valor(33))

                    .Relacion = CDbl(valor(34))
                    .Relacion2 = CDbl(valor(35))
                    .Kc = CDbl(valor(36))
                    .Kb = CDbl(valor(37))
                    .Kwbp = CDbl(valor(38))
                    .Kf = CDbl(valor(39))
                    .T_Kf_max = CDbl(valor(40))
                    .Kwbp_max = CDbl(valor(41))
                    .T_Kf_min = CDbl(valor(42))
                    .Kwbp_min = CDbl(valor(43))

                    ' Recomputes every derived field from the inputs, so the derived values just
                    ' read from the file are replaced. Only H, L, E, LB, Def_unit, Gamma1, Gamma2,
                    ' the zone areas, Fysc, alpha_c and the two T_Kf factors affect the result.
                    .Calculos()
                End With

                ' Rows added before a failing row stay in the list and the combos.
                Lista_riostras.Add(B_riostra)
                Form1.CB_Riostras_ID.Items.Add(B_riostra.Id)
                Form3.CB_Riostras_ID.Items.Add(B_riostra.Id)
                ' Reset on every row, so the first brace is selected once at least one row has
                ' loaded.
                Form1.CB_Riostras_ID.SelectedIndex = 0
                Form3.CB_Riostras_ID.SelectedIndex = 0

            Next

        Catch ex As Exception
            ' A row with too few fields or a number that does not parse stops the load there.
            MsgBox("No se pudo abrir el archivo: " & ex.Message, MsgBoxStyle.Critical, "Efe prima ce")
        End Try

    End Sub

End Module
