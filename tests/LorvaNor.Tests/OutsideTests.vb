Imports System.IO

''' <summary>
''' The jobs that hand something to a program outside: the report to Excel, the manual and the web
''' site to the browser.
''' </summary>
Public Class OutsideTests

    <Fact>
    Public Sub PrintReportWritesThePdfOfTheChosenBrace()
        ' A GUID-named temp file keeps runs apart; it is deleted only when the asserts before it
        ' pass.
        Dim pdf = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".pdf")
        ' Py and KBwp are copied from the form on the UI thread, so the asserts after UI.Run
        ' compare the report with what the form showed rather than with fixed numbers.
        Dim shownPy = "", shownKBwp = ""
        UI.Run(
            Sub()
                Calculate("BRB-1")
                Calculate("BRB-7", fysc:="400")
                Design.CB_Riostras_ID.SelectedIndex = 1
                shownPy = Design.T_Py.Text
                shownKBwp = Design.T_KBwp.Text
                ' Print Report's save dialog is modal, so the answer is armed before the click;
                ' ChooseFile types the temp path and accepts it.
                OnDialog(Sub(dialog) ChooseFile(dialog, pdf))
                Design.CB_PDF.PerformClick()
            End Sub)
        ' The PDF's text lines are its strings, with their parentheses escaped.
        Dim report = System.Text.Encoding.GetEncoding(1252).GetString(File.ReadAllBytes(pdf))
        Assert.StartsWith("%PDF", report)
        ' Each report line is a label and its value three spaces apart, as the Excel stub joins a
        ' row's shown cells.
        Assert.Contains("(Brace ID   BRB-7)", report)
        Assert.Contains("(Py \(kN\)   " & shownPy & ")", report)
        Assert.Contains("(KBwp \(kN/mm\)   " & shownKBwp & ")", report)
        File.Delete(pdf)
    End Sub

    ''' <summary>
    ''' With no brace chosen Print Report asks for one, and a cancelled save exports nothing.
    ''' </summary>
    <Fact>
    Public Sub PrintReportAsksForABraceAndMayBeCancelled()
        Dim message As String = Nothing
        UI.Run(
            Sub()
                Calculate("BRB-1")
                ' No brace is selected yet, so this click only raises the message; the next click,
                ' after BRB-1 is chosen, reaches the save dialog, which Cancel closes.
                OnDialog(Sub(box) message = Dismiss(box))
                Design.CB_PDF.PerformClick()
                Design.CB_Riostras_ID.SelectedIndex = 0
                OnDialog(AddressOf Cancel)
                Design.CB_PDF.PerformClick()
            End Sub)
        Assert.Equal("Por favor seleccione una riostra en Brace ID", message)
    End Sub

    ''' <summary>
    ''' Puts a recorder named Chrome first on PATH, runs opening, and returns what Chrome was asked to
    ''' open.
    ''' </summary>
    Private Shared Function AskedOfChrome(opening As Action) As String
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        Dim asked = Path.Combine(folder, "asked")
        ' The script writes its arguments to a .part file and then renames it, so the poll below
        ' sees the file only once it is complete.
        File.WriteAllText(Path.Combine(folder, "Chrome"), "#!/bin/sh" & vbLf & "echo ""$@"" > """ & asked & ".part"" && mv """ & asked & ".part"" """ & asked & """" & vbLf)
        ' The script must be executable for the program's start of Chrome to run it.
        Process.Start("chmod", "+x """ & Path.Combine(folder, "Chrome") & """").WaitForExit()
        Dim oldPath = Environment.GetEnvironmentVariable("PATH")
        ' With the folder first, Chrome resolves to this script; Finally restores PATH and removes
        ' the folder even when the opening or the wait fails.
        Environment.SetEnvironmentVariable("PATH", folder & Path.PathSeparator & oldPath)
        Try
            UI.Run(opening)
            Dim waited = Stopwatch.StartNew()
            ' The browser runs as a separate process, so its file is polled for up to 20 seconds;
            ' if it never appears, ReadAllText throws and the test fails.
            While Not File.Exists(asked) AndAlso waited.Elapsed.TotalSeconds < 20
                Threading.Thread.Sleep(50)
            End While
            Return File.ReadAllText(asked).Trim()
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
            Directory.Delete(folder, True)
        End Try
    End Function

    <Fact>
    Public Sub UserManualOpensTheManualPdfInChrome()
        Dim manual = AskedOfChrome(Sub()
                                       Design.Show()
                                       Design.Button4.PerformClick()
                                   End Sub)
        Assert.EndsWith("User_Manual.pdf", manual)
        ' The path handed to Chrome must name a PDF that exists on disk.
        Assert.StartsWith("%PDF", File.ReadAllText(manual))
    End Sub

    <Fact>
    Public Sub TheWelcomeWindowsLinkOpensTheWebSiteInChrome()
        Dim site = AskedOfChrome(Sub()
                                     Welcome.Show()
                                     Dim link = Welcome.LinkLabel1
                                     ' OnLinkClicked is protected, so reflection calls it to raise
                                     ' LinkClicked as a real click on the first link would.
                                     GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                         Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
                                 End Sub)
        Assert.Equal("https://www.vigarda.example/", site)
    End Sub

End Class
