''' <summary>
''' The brace's rules, worked by hand.
''' </summary>
Public Class RulesTests

    <Fact>
    Public Sub CalculosGivesTheGeometryStiffnessAndYieldOfABrace()
        Dim brace As New Riostra_BRB With {.H = 3000, .L = 4000, .E = 200000, .LB = 4000, .Def_unit = 0.02, .Gamma1 = 0.1, .Gamma2 = 0.05,
                                           .Area_Z1 = 12000, .Area_Z2 = 4000, .Area_nucleo_Z3 = 2000, .Fysc = 350, .alpha_c = 3}
        brace.Calculos()
        With brace
            Assert.Equal(0.7, .Gamma_p, 9)
            Assert.Equal(2800, .Lp, 6)
            Assert.Equal(5000, .Lwp, 6)
            Assert.Equal(500, .Lc, 6)
            Assert.Equal(700000, .Py, 6)
            ' Kb = E·Ap/LB · α1α2 / (2λ1α2 + 2λ2α1 + λpα1α2) = 100000 · 12 / 9.4
            Assert.Equal(127659.574468, .Kb, 5)
            ' Kc = E·Ac/Lc = 2400000, and 1/Kwbp = 2/Kc + 1/Kb
            Assert.Equal(115384.615385, .Kwbp, 5)
            Assert.Equal(1.442308, .Kf, 5)
            Assert.Equal(15000, .Ac_min, 6)
            Assert.Equal(0.00175, .def_fluencia, 9)
            ' At λp = 0.7 ≥ 0.64, β/βω = 1.16377 ≥ 1, so KBp-C = 1.16377 · 3% of Kwbp.
            Assert.Equal(4028.4479, .Kp_c, 3)
            Assert.Equal(2307.6923, .Kp_T, 3)
        End With
    End Sub

    ''' <summary>
    ''' At strain 0.02 the end curves give β/βω 1.08982 and βω 1.28302 at λp ≤ 0.3, and 1.16377
    ''' and 1.43481 at λp ≥ 0.64; halfway between, β and βω are the averages.
    ''' </summary>
    <Fact>
    Public Sub CalculoBetaTakesTheEndCurvesOutsideLambdaP03To064AndInterpolatesBetween()
        Dim cases = {({0.2, 1.08982, 1.28302}), ({0.64, 1.16377, 1.43481}), ({0.47, 1.12886, 1.35891})}
        For Each c In cases
            Dim result = Datos_grafica.Calculo_Beta(0.02, c(0))
            Assert.Equal(c(1), result(0), 5)
            Assert.Equal(c(2), result(1), 5)
        Next
    End Sub

End Class
