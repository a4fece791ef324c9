' Fills a combo box with the Id of each brace in Lista_riostras and, whenever the selection
' changes, clears series 0 of the chart and reloads it through Cargar_datos. As the mouse moves
' over a data point, the brace whose Id matches the combo text is looked up again. Its properties
' turn the point into a tooltip showing displacement, force, force ratio and a derived plastic
' strain.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class Form3

    ''' <summary>
    ''' A single ToolTip is reused so that each mouse move replaces the previous text rather than
    ''' creating new tips.
    ''' </summary>
    Private ToolTipProvider As New ToolTip

    Private Sub RCB_Chart_MouseMove(sender As Object, e As MouseEventArgs) Handles RCB_Chart.MouseMove

        Dim objHitTestResult As HitTestResult

        objHitTestResult = RCB_Chart.HitTest(e.X, e.Y)


        ' FindIndex returns -1 when no Id matches the combo text, for example when the text is
        ' empty; the handler then exits.
        Dim ind_temp = Lista_riostras.FindIndex(Function(x) x.Id = CB_Riostras_ID.Text)

        If ind_temp < 0 Then Exit Sub

        Dim riostra_temp As Riostra_BRB = Lista_riostras(ind_temp)

        Dim ct1, ct2 As Double

        Select Case objHitTestResult.ChartElementType

            Case ChartElementType.DataPoint
                ' Example: a point at 500 with Py = 1,000,000 gives 500 / (1,000,000/1000) = 0.5.
                ct1 = (objHitTestResult.Series.Points(objHitTestResult.PointIndex).YValues(0)) / (Lista_riostras(ind_temp).Py / 1000)
                ' The absolute value makes tension and compression points of equal displacement
                ' give the same strain. The subtracted term depends only on the brace's
                ' properties, not on the point.
                ct2 = (Math.Abs(objHitTestResult.Series.Points(objHitTestResult.PointIndex).XValue) - 2 * riostra_temp.Py * riostra_temp.LB /
                                                      (riostra_temp.E * riostra_temp.Area_nucleo_Z3) *
                                                      (riostra_temp.Gamma1 / riostra_temp.alpha_1 +
                                                      (1 - 2 * riostra_temp.Gamma1 - riostra_temp.Gamma_p) /
                                                      (2 * riostra_temp.alpha_2))) / riostra_temp.Lp

                ' The "##,0.00" format adds group separators and two decimals, so 1234.5 shows as
                ' 1,234.50 (the separators follow the current culture); ct2 is shown as a percent.
                ToolTipProvider.SetToolTip(RCB_Chart, "db:" & Format(objHitTestResult.Series.Points(objHitTestResult.PointIndex).XValue, "##,0.00") & " mm ; " & "P:" & Format(objHitTestResult.Series.Points(objHitTestResult.PointIndex).YValues(0), "##,0.00") & " kN" & vbCrLf & "P/Py:" & Format(ct1, "##,0.00") & " ; " & "ɛp:" & Format(ct2 * 100, "##,0.00") & "%")
                ToolTipProvider.UseFading = True
                ToolTipProvider.UseAnimation = True

        End Select

        riostra_temp = Nothing

    End Sub

    Private Sub CB_Riostras_ID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Riostras_ID.SelectedIndexChanged

        RCB_Chart.Series(0).Points.Clear()

        Cargar_datos(CB_Riostras_ID.Text)
        RCB_Chart.Invalidate()

    End Sub


    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CB_Riostras_ID.Items.Clear()

        For i = 0 To Lista_riostras.Count - 1
            CB_Riostras_ID.Items.Add(Lista_riostras(i).Id)
        Next

        ' At least one brace is needed here. Setting Text selects the matching item, which fires
        ' SelectedIndexChanged and loads the first brace's chart.
        CB_Riostras_ID.Text = CB_Riostras_ID.Items(0)

    End Sub
End Class
