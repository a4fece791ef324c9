''' <summary>
''' Runs the program's real startup and, from a timer tick once the message loop runs, clicks
''' through the welcome window, records what is shown and closes the design window to end the
''' program.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsTheDesignWindowAndClosingItEndsTheProgram()
        UI.Run(
            Sub()
                Dim shown As Boolean
                Dim timer As New Timer With {.Interval = 200}
                AddHandler timer.Tick,
                    Sub()
                        timer.Dispose()
                        Welcome.Button1.PerformClick()
                        shown = Design.Visible AndAlso Not Welcome.Visible AndAlso Welcome.RichTextBox1.Text.Contains("Condiciones de uso")
                        Design.Close()
                    End Sub
                timer.Start()
                ' Application.Run blocks until the last window closes, so the asserts below run
                ' only after the tick has closed Design.
                LorvaNor.My.MyProject.Application.Run(New String() {})
                Assert.True(shown)
                Assert.Empty(Application.OpenForms)
            End Sub)
    End Sub

End Class
