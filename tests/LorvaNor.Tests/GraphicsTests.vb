''' <summary>
''' Checks that the graphics window, opened from the design window, lists every calculated brace and
''' plots the chosen one as 61 points with the three stiffness labels, and that it replots in the
''' same point collection when another brace is chosen.
''' </summary>
Public Class GraphicsTests

    <Fact>
    Public Sub GraphicsShowsTheBackboneCurveOfTheChosenBrace()
        UI.Run(
            Sub()
                Calculate("BRB-1")
                Calculate("BRB-2", fysc:="400")
                Design.CB_Graphics.PerformClick()
                Assert.True(Graph.Visible)
                Assert.Equal({"BRB-1", "BRB-2"}, Graph.CB_Riostras_ID.Items.Cast(Of String))
                Dim points = Graph.RCB_Chart.Series(0).Points
                Assert.Equal(61, points.Count)
                Assert.StartsWith("KBp-C =", points(10).Label)
                Assert.StartsWith("KBwp =", points(30).Label)
                Assert.StartsWith("KBp-T =", points(50).Label)
                ' The elastic line passes through the origin and reaches Py (kN) at point 40.
                Assert.Equal(0.0, points(30).XValue, 9)
                Assert.Equal(700.0, points(40).YValues(0), 6)

                ' Choosing BRB-2 refills the same Points collection, and Fysc 400 raises the yield
                ' point to 800 kN.
                Graph.CB_Riostras_ID.SelectedIndex = 1
                Assert.Equal(61, points.Count)
                Assert.Equal(800.0, points(40).YValues(0), 6)
            End Sub)
    End Sub

End Class
