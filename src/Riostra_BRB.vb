''' <summary>
''' Holds the inputs and the derived results for a single brace, all as public fields. Calculos must
''' run after the inputs are set; it turns geometry, material and zone-area inputs into lengths,
''' deformations and stiffnesses, and writes them back into the fields. Double division does not
''' throw, so a zero in Area_nucleo_Z3, E, LB, Lc, Gamma1 or Db_ep gives Infinity or NaN.
''' </summary>
Public Class Riostra_BRB

    Public Id As String
    Public H, L, E, LB, Def_unit As Double
    Public Gamma1, Gamma2 As Double
    Public Area_Z1, Area_Z2, Area_nucleo_Z3, Area_conexion_riostra As Double
    Public Fysc As Double
    Public alpha_c As Double
    Public Le_1, Le_2, Lp, Gamma_p As Double
    Public alpha_1, alpha_2 As Double

    Public Py As Double
    Public Theta As Double
    Public Db_ep, Deltab_ep As Double
    Public Lwp As Double
    Public Lc As Double
    Public gamma_c As Double
    Public Sum_Gamma As Double
    Public L_Total As Double
    Public alpha_c_min As Double
    Public Ac_min As Double
    Public Ac As Double
    Public Def_axial_nodo As Double
    Public Delta_portico As Double
    Public Relacion As Double
    Public Relacion2 As Double
    Public Kc As Double
    Public Kb As Double
    Public Kwbp As Double
    Public Kf As Double
    Public Kp_c As Double
    Public Kp_T As Double
    Public T_Kf_max As Double
    Public Kwbp_max As Double
    Public T_Kf_min As Double
    Public Kwbp_min As Double
    Public Beta As Double
    Public Beta_omega As Double
    Public def_fluencia As Double

    Sub Calculos()
        Le_1 = Gamma1 * LB
        Le_2 = Gamma2 * LB
        ' For example, Gamma1 = 0.1 and Gamma2 = 0.15 give 1 - 0.5 = 0.5.
        Gamma_p = 1 - (2 * (Gamma1 + Gamma2))
        Lp = Gamma_p * LB
        alpha_1 = Area_Z1 / Area_nucleo_Z3
        alpha_2 = Area_Z2 / Area_nucleo_Z3

        Py = Area_nucleo_Z3 * Fysc
        ' This is the angle from the horizontal, so Cos(Theta) equals L / Lwp.
        Theta = Math.Atan2(H, L)

        Db_ep = (((2 * Py * LB) / (E * Area_nucleo_Z3)) * (Gamma1 / alpha_1 + (1 - (2 * Gamma1) - Gamma_p) / (2 * alpha_2))) + (Def_unit * Lp)
        Deltab_ep = Db_ep / Math.Cos(Theta)

        Lwp = Math.Sqrt((H) ^ 2 + (L) ^ 2)
        ' Half of the work-point length left over beyond LB; for H = 3, L = 4 and LB = 3, Lwp = 5
        ' and Lc = 1.
        Lc = (Lwp - LB) / 2
        gamma_c = Lc / LB
        Sum_Gamma = 2 * (gamma_c + Gamma1 + Gamma2) + Gamma_p
        L_Total = Sum_Gamma * LB

        alpha_c_min = alpha_1 * gamma_c / Gamma1
        Ac_min = alpha_c_min * Area_nucleo_Z3
        Ac = alpha_c * Area_nucleo_Z3
        Def_axial_nodo = Db_ep + ((2 * Py * LB * gamma_c) / (E * Area_nucleo_Z3 * alpha_c))
        Delta_portico = Def_axial_nodo / Math.Cos(Theta)
        Relacion = Def_axial_nodo / Db_ep

        Dim k1 As Double
        Dim k2 As Double

        k1 = E * Area_nucleo_Z3 / LB
        k2 = (alpha_1 * alpha_2) / ((2 * Gamma1 * alpha_2) + (2 * Gamma2 * alpha_1) + (Gamma_p * alpha_1 * alpha_2))

        Kb = k1 * k2
        Kc = E * Ac / Lc
        ' Equals 1 / (1/Kb + 2/Kc), so Kb acts in series with two Kc springs.
        Kwbp = Kc * Kb / (Kc + (2 * Kb))
        Relacion2 = Kwbp / Kb
        Kf = Kwbp * Lwp / (Area_nucleo_Z3 * E)
        Kwbp_max = T_Kf_max * Kwbp
        Kwbp_min = T_Kf_min * Kwbp

        ' Called twice with the same arguments, taking element 0 and then element 1 of the result.
        Beta = Datos_grafica.Calculo_Beta(Def_unit, Gamma_p)(0)
        Beta_omega = Datos_grafica.Calculo_Beta(Def_unit, Gamma_p)(1)
        Kp_T = 0.02 * Kwbp

        ' Below 1, Beta is ignored; from 1 upward it scales the 3% factor.
        If Beta < 1 Then
            Kp_c = 0.03 * Kwbp
        Else
            Kp_c = Beta * 0.03 * Kwbp
        End If

        ' Rounded to five decimals.
        def_fluencia = Math.Round(Fysc / E, 5)
    End Sub

End Class
