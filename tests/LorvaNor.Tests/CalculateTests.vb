''' <summary>
''' Calculate, brace selection and the six checks, through the design window's own handlers.
''' </summary>
Public Class CalculateTests

    ''' <summary>
    ''' A check counts as passed when the top-left pixel of its image has more green than red; the
    ''' visibility assert makes a hidden check fail the test instead of reading as failed.
    ''' </summary>
    Private Shared Function Passed(check As PictureBox) As Boolean
        Assert.True(check.Visible)
        Dim color = CType(check.Image, Bitmap).GetPixel(0, 0)
        Return color.G > color.R
    End Function

    <Fact>
    Public Sub EveryInputButTheIDMustBeANumberAndAlphaCMayBeBlank()
        UI.Run(
            Sub()
                TypeBrace("BRB-1")
                ' Each bad value is typed, Calculate is clicked and the message box's text is
                ' captured. OnDialog is armed first because the box is modal and PerformClick
                ' waits for it. The good text is restored afterwards, so each case fails only for
                ' its own value.
                For Each wrong In {(Design.T_Fysc, ""), (Design.T_Fysc, "350 MPa"), (Design.T_alpha_c, "tres")}
                    Dim typed = wrong.Item1.Text
                    wrong.Item1.Text = wrong.Item2
                    Dim message As String = Nothing
                    OnDialog(Sub(box) message = Dismiss(box))
                    Design.Button1.PerformClick()
                    Assert.Equal("Por favor digite los datos correctamente", message)
                    wrong.Item1.Text = typed
                Next
                ' None of the three attempts calculated anything: no Py is shown, no brace is
                ' stored and the graphics button stays disabled.
                Assert.Equal("", Design.T_Py.Text)
                Assert.Empty(Lista_riostras)
                Assert.False(Design.CB_Graphics.Enabled)

                ' A blank αc is accepted and stored as 0.
                Design.T_alpha_c.Text = ""
                Design.Button1.PerformClick()
                Assert.Equal("700", Design.T_Py.Text)
                Assert.Equal(0.0, Lista_riostras(0).alpha_c)
            End Sub)
    End Sub

    <Fact>
    Public Sub CalculateShowsTheResultsAndChecksAndKeepsOneBracePerID()
        UI.Run(
            Sub()
                Calculate("BRB-1")
                With Design
                    ' Results are shown in kN and kN/mm with thousands separators: Py 700 is 350 ×
                    ' 2000 = 700000 N, and Kb 127.66 is 127659.57 N/mm.
                    Assert.Equal("2,800", .T_Lp.Text)
                    Assert.Equal("700", .T_Py.Text)
                    Assert.Equal("5,000", .T_Lwp.Text)
                    Assert.Equal("500", .T_Lc.Text)
                    Assert.Equal("127.66", .T_Kb.Text)
                    Assert.Equal("115.38", .T_KBwp.Text)
                    Assert.Equal("1.44", .T_Kf.Text)
                    Assert.Equal("15,000", .T_Ac_min.Text)
                    Assert.True(Passed(.PB_Lb) AndAlso Passed(.PB_Gamma_P) AndAlso Passed(.PB_Gamma_1) AndAlso Passed(.PB_Gamma_2) AndAlso Passed(.PB_Lc))
                    Assert.False(Passed(.PB_Ac))
                    Assert.True(.CB_Graphics.Enabled AndAlso .CB_PDF.Enabled)
                    Assert.Equal({"BRB-1"}, .CB_Riostras_ID.Items.Cast(Of String))
                End With

                ' Recalculating BRB-1 with Fysc 400 replaces its stored brace in place rather than
                ' adding one, so the list and the combo box keep one entry per ID, in
                ' first-calculated order.
                Calculate("BRB-1", fysc:="400")
                Calculate("BRB-2")
                Assert.Equal({"BRB-1", "BRB-2"}, Design.CB_Riostras_ID.Items.Cast(Of String))
                Assert.Equal({400.0, 350.0}, Lista_riostras.Select(Function(b) b.Fysc))
                ' The KBp-T box shows the last result, which the next Calculate does not take as input.
                Assert.Equal(0.0, Lista_riostras(0).T_Kf_max)
            End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingABraceShowsItsInputsAndResultsAgain()
        UI.Run(
            Sub()
                Calculate("BRB-1", fysc:="400")
                Calculate("BRB-2")
                ' Choosing an entry refills the inputs and results from the stored brace: Py 800
                ' is 400 × 2000 N in kN, and KBwp matches the Fysc 350 brace.
                Design.CB_Riostras_ID.SelectedIndex = 0
                Assert.Equal("BRB-1", Design.T_ID.Text)
                Assert.Equal("400", Design.T_Fysc.Text)
                Assert.Equal("800", Design.T_Py.Text)
                Assert.Equal("115.38", Design.T_KBwp.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Every limit is inclusive: a brace on all six limits passes them all, and one just past each
    ''' fails them all.
    ''' </summary>
    <Fact>
    Public Sub EachCheckPassesOnItsLimitAndFailsJustPastIt()
        UI.Run(
            Sub()
                Design.Show()
                ' These values sit on the limits LB ≤ Lwp, Γp ≤ 0.8, α1 ≥ 5, α2 ≥ 1.7, Lc ≥ 300
                ' and Ac ≥ Ac_min, and pastLimits crosses each of them by a small step.
                Dim onLimits As New Riostra_BRB With {.Id = "on", .LB = 5000, .Lwp = 5000, .Gamma_p = 0.8, .alpha_1 = 5.0,
                                                      .alpha_2 = 1.7, .Lc = 300, .Ac = 15000, .Ac_min = 15000}
                Dim pastLimits As New Riostra_BRB With {.Id = "past", .LB = 5000.1, .Lwp = 5000, .Gamma_p = 0.81, .alpha_1 = 4.99,
                                                        .alpha_2 = 1.69, .Lc = 299.9, .Ac = 14999, .Ac_min = 15000}
                For Each brace In {onLimits, pastLimits}
                    ' Braces go straight into the list and the combo box, bypassing Calculate, so
                    ' the checks judge these exact values rather than recomputed ones.
                    Lista_riostras.Add(brace)
                    Design.CB_Riostras_ID.Items.Add(brace.Id)
                Next
                For Each brace In {onLimits, pastLimits}
                    Design.CB_Riostras_ID.Text = brace.Id
                    Dim checks = {Design.PB_Lb, Design.PB_Gamma_P, Design.PB_Gamma_1, Design.PB_Gamma_2, Design.PB_Lc, Design.PB_Ac}
                    Dim pass = brace Is onLimits
                    Assert.All(checks, Sub(check) Assert.Equal(pass, Passed(check)))
                Next
            End Sub)
    End Sub

End Class
