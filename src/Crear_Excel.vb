Imports Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices
Imports System.IO

''' <summary>
''' Fills the "page 1" sheet of the template with one brace's results, saves the workbook and
''' exports that sheet to PDF.
''' </summary>
Module Crear_Excel
    ' Creamos las variables globales xlapp, xlworkbook y xlworksheet
    Public xlapp As Microsoft.Office.Interop.Excel.Application                    ' Creamos un objeto para controlar la propia aplicacion de excel
    Public xlworkbook As Microsoft.Office.Interop.Excel.Workbook                 ' Creamos un objeto que nos permita controlar el libro trabajo
    Dim xlworksheet As Microsoft.Office.Interop.Excel.Worksheet

    Public Sub Recurso_Excel(ByVal Indice As Integer)

        Dim Ruta_principal As String = Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath)
        Dim Ruta(), Ruta_in() As String
        Ruta = Directory.GetDirectories(Ruta_principal)
        Dim Ruta_Excel As String = Ruta_principal
        Dim Ruta_SaveFile As String

        ' Only the first subdirectory whose name contains "resources" is searched; the loop exits
        ' after it whether or not the template was found there.
        For Each subdirectorios As String In Ruta
            If InStr(LCase(subdirectorios), LCase("Resources")) <> 0 Then
                Ruta_in = Directory.GetFiles(subdirectorios)
                For Each files As String In Ruta_in
                    If InStr(LCase(files), LCase("1-Diseno FC-BRB .xlsx")) <> 0 Then
                        Ruta_Excel = files
                        Exit For
                    End If
                Next
                Exit For
            End If
        Next

        xlapp = New Microsoft.Office.Interop.Excel.Application                              'Definimos nuestro objeto para controlar la propia aplicacion de excel
        ' Suppresses Excel prompts during save and close, so automation does not stall waiting for
        ' input.
        xlapp.DisplayAlerts = False                                                          'Desactivamos las alertas en excel
        Try
            xlworkbook = xlapp.Workbooks.Open(Ruta_Excel)                                         'Abrimos el archivo de excel 
            xlworksheet = xlworkbook.Worksheets("page 1")                                       '''''''Hoja de Excel

            With xlworksheet
                .Cells(3, 7).value = Date.Today
                .Cells(4, 6).value = "Prepared by:" & Form1.TB_Responsable.Text
                .Cells(5, 7).value = Project_name
                .Cells(9, 7).value = Lista_riostras(Indice).Id
                .Cells(10, 7).value = Format(Lista_riostras(Indice).LB, "##,0")
                .Cells(11, 7).value = Format(Lista_riostras(Indice).Lp, "##,0")
                .Cells(12, 7).value = Format(Lista_riostras(Indice).Fysc, "##,0")
                ' Dividing by 1000 gives the kN and kN/mm units the chart also uses, e.g. Py =
                ' 1,250,000 is written as "1,250".
                .Cells(13, 7).value = Format(Lista_riostras(Indice).Py / 1000, "##,0")
                ' Calculo_Beta stores Beta divided by Beta_omega, so multiplying back writes the full
                ' beta.
                .Cells(14, 7).value = Format(Lista_riostras(Indice).Beta * Lista_riostras(Indice).Beta_omega, "##,0.000")
                .Cells(15, 7).value = Format(Lista_riostras(Indice).Beta_omega, "##,0.000")
                .Cells(16, 7).value = Format(Lista_riostras(Indice).Lc, "##,0")
                .Cells(17, 7).value = Format(Lista_riostras(Indice).Lwp, "##,0")
                .Cells(18, 7).value = FormatPercent(Lista_riostras(Indice).Def_unit, 2)
                .Cells(19, 7).value = Format(Lista_riostras(Indice).Db_ep, "##,0.00")
                .Cells(20, 7).value = Format(Lista_riostras(Indice).Def_axial_nodo, "##,0.00")
                .Cells(21, 7).value = Format(Lista_riostras(Indice).Kb / 1000, "##,0.00")
                .Cells(22, 7).value = Format(Lista_riostras(Indice).Kwbp / 1000, "##,0.00")
                .Cells(23, 7).value = Format(Lista_riostras(Indice).Kf, "##,0.00")
                .Cells(24, 7).value = Format(Lista_riostras(Indice).Area_nucleo_Z3, "##,0")
                .Cells(25, 7).value = Format(Lista_riostras(Indice).Delta_portico, "##,0.0")
                ' Drift ratio as a percentage, e.g. 25 / 3500 is written as 0.71%.
                .Cells(26, 7).value = FormatPercent(Lista_riostras(Indice).Delta_portico / Lista_riostras(Indice).H, 2)
                .Cells(27, 7).value = Format(Lista_riostras(Indice).L, "##,0.00")
                .Cells(28, 7).value = Format(Lista_riostras(Indice).H, "##,0.00")
                ' Theta is in radians; 0.7854 is written as 45.00.
                .Cells(29, 7).value = Format(Lista_riostras(Indice).Theta * 180 / Math.PI, "##,0.00")
                .Cells(30, 7).value = Format(Lista_riostras(Indice).Kp_T / 1000, "##,0.00")
                .Cells(31, 7).value = Format(Lista_riostras(Indice).Kp_c / 1000, "##,0.00")
            End With

            ' The export below passes IgnorePrintAreas = False, so only this range reaches the PDF.
            xlworksheet.PageSetup.PrintArea = "$A$1:$G$33"
            ' Saving writes this brace's values back into the template file itself.
            xlworkbook.Save()

            Dim objSFD As New SaveFileDialog
            With objSFD
                .Title = "Generar anexo"
                .Filter = "Guardar PDF|*.PDF"
            End With
            ' A cancelled dialog exports nothing.
            If objSFD.ShowDialog() = DialogResult.OK Then
                Ruta_SaveFile = objSFD.FileName


                ' After the quality come: include document properties, honour the print area, and open the
                ' PDF once it is published.
                xlworksheet.ExportAsFixedFormat(XlFixedFormatType.xlTypePDF, Ruta_SaveFile, _
                XlFixedFormatQuality.xlQualityStandard, _
                True, False, , , True)
            End If


            xlworkbook.Close()                                                                  'Cerramos el libro
        Finally
            ' Excel is closed before its references are released, sheet first and application last, so
            ' no COM reference keeps the Excel process alive. Closing all workbooks also closes one that
            ' was opened before a failure.
            xlapp.Workbooks.Close()
            xlapp.Quit()                                                                        'Cerramos excel   

            ReleaseObject(xlworksheet)
            ReleaseObject(xlworkbook)                                                           'Liberamos el proceso del libro
            ReleaseObject(xlapp)                                                                'Liberamos el proceso de excel
        End Try

    End Sub

    ''' <summary>
    ''' Opens the user manual, Resources\User_Manual.pdf beside the executable, in the browser.
    ''' </summary>
    Public Sub Open_PDF()
        Process.Start("Chrome", """" & Path.Combine(Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath), "Resources", "User_Manual.pdf") & """")
    End Sub

    Private Sub ReleaseObject(ByVal obj As Object)
        Try
            Marshal.ReleaseComObject(obj)                                                    'Liberamos el proceso que le pasemos en obj
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            ' Forcing a collection finalizes any remaining runtime callable wrappers so the Excel
            ' process can exit.
            GC.Collect()
            GC.WaitForPendingFinalizers()                                                    'Forzar la eliminacion del proceso
        End Try
    End Sub

End Module
