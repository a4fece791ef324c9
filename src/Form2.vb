' On load, assembles a fixed rich-text document piece by piece in a StringBuilder and shows it in
' a read-only RichTextBox. The two buttons either switch to Form1 while keeping this form alive
' but hidden, or close it. The link label opens a web page in Chrome.
Imports System.Text

Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim rtfString As StringBuilder = New StringBuilder()

        With rtfString
            ' The font table defines f0, f1 and f2; the later \f0 and \f1 switches select entries
            ' from this table by index.
            .Append("{\rtf1\ansi\ansicpg1252\deff0\nouicompat\deflang9226{\fonttbl{\f0\fswiss\fprq2\fcharset0 Verdana;}{\f1\froman\fprq2\fcharset2 Symbol;}{\f2\fnil\fcharset0 Calibri;}}")
            ' The color table's first entry is empty (the default color), so \cf1 in the
            ' paragraphs refers to the single explicit entry.
            .Append("{\colortbl ;\red0\green0\blue0;}")
            .Append("{\*\generator Riched20 10.0.17134}\viewkind4\uc1 ")
            ' \pard resets paragraph formatting, and \qj justifies the text; \fs counts
            ' half-points, so \fs22 gives 11 pt text.
            .Append("\pard\hyphpar0\widctlpar\sl240\slmult1\qj\cf1\expndtw-3\b\f0\fs22\lang3082 Condiciones de uso\par")
            .Append("\pard\hyphpar0\widctlpar\li705\sl240\slmult1\qj\par")
            ' \f1 switches briefly to the Symbol font for single symbol characters and \f0
            ' switches back; \sub is cancelled by \nosupersub.
            .Append("\pard\hyphpar0\widctlpar\sl240\slmult1\qj\tx994\b0 El usuario debe verificar la validez de los resultados y coordinar con \b Vigarda Ingenier\'eda\b0  las propiedades finales de dise\'f1o y sus tolerancias.  Par\'e1metros estructurales de dise\'f1o como KF, \f1 b\f0 , \f1 w\f0 , \f1 e\f0 , F\sub ysc\nosupersub  y desplazamiento m\'e1ximo deben ser coordinados para asegurar que las riostras puedan atender adecuadamente la filosof\'eda de dise\'f1o de la edificaci\'f3n.\par")
            .Append("\par")
            .Append("\b0 Este \b0 software de c\'e1lculo tiene la intenci\'f3n de brindar una herramienta r\'e1pida y f\'e1cil de dise\'f1o para proyectos de edificaciones que utilicen las \b Riostras BRB\b0 , de tal forma que el ingeniero responsable del dise\'f1o de la edificaci\'f3n agilice su proceso de an\'e1lisis y dise\'f1o. \par")
            .Append("\par")
            .Append("\b Vigarda Ingenier\'eda\b0  agradece el uso de nuestra ayuda de dise\'f1o, y quedamos atentos a brindar el soporte t\'e9cnico necesario para su proyecto en particular.\par")
            .Append("\par")
            .Append("\pard\hyphpar0\widctlpar\sl240\slmult1\qj\b Equipo t\'e9cnico\par")
            .Append("\par")
            .Append("\b0 Esta ayuda ha sido desarrollada por el siguiente equipo de trabajo al interior de \b Vigarda Ingenier\'eda\b0 .\par")
            .Append("\par")
            ' Each name line starts with \b0 so it is not bold after the bold heading, and ends
            ' with \par so each name sits on its own line.
            .Append("\b0 Ing \. Carlos Ruiz P., PhD\par")
            .Append("\b0 Ing \. Pedro Alvarado R.\par")
            .Append("\b0 Ing \. Tomas Herrera L.\par")
            .Append("\b0 Ing \. Diego Salcedo N.\par")
            .Append("\b0 Ing \. Laura Montes D., PhD\par")
        End With

        ' Assigning Rtf parses the assembled string, so the appended pieces together must form
        ' markup the control accepts.
        RichTextBox1.Rtf = rtfString.ToString
        ' Read-only is set after filling, so the program can load the text while the user cannot
        ' edit it.
        RichTextBox1.ReadOnly = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hiding rather than closing keeps this instance and its loaded text available while Form1
        ' is shown.
        Form1.Show()
        Me.Visible = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Chrome is started by executable name with the address as its argument, so this depends
        ' on the system being able to resolve that name.
        Process.Start("Chrome", "https://www.vigarda.example/")
    End Sub
End Class
