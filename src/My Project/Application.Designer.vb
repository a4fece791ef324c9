Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The welcome window is the main form: the program ends when it closes.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.LorvaNor.Form2
        End Sub

    End Class

End Namespace
