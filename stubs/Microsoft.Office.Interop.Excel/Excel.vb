' Stand-in for Microsoft.Office.Interop.Excel: Excel, a host program, is not here. It holds only the
' members that Crear_Excel calls. ClosedXML reads and writes the workbook, and the PDF export writes a
' plain PDF of the print area.
Imports System.IO
Imports System.Text
Imports ClosedXML.Excel

Public Enum XlFixedFormatType
    xlTypePDF
End Enum

Public Enum XlFixedFormatQuality
    xlQualityStandard
End Enum

Public Class Application
    ''' <summary>
    ''' In this stub DisplayAlerts is only stored and changes nothing, whereas in Excel setting it
    ''' False suppresses prompts and alerts.
    ''' </summary>
    Public Property DisplayAlerts As Boolean = True
    Public ReadOnly Property Workbooks As New Workbooks

    Public Sub Quit()
        ' Quit here only disposes the opened workbooks, whereas Excel's Quit ends the Excel
        ' application.
        Workbooks.Close()
    End Sub
End Class

Public Class Workbooks
    Private ReadOnly opened As New List(Of Workbook)

    Public Function Open(Filename As String) As Workbook
        Dim book As New Workbook(New XLWorkbook(Filename))
        opened.Add(book)
        Return book
    End Function

    Public Sub Close()
        For Each book In opened
            book.Close()
        Next
        opened.Clear()
    End Sub
End Class

Public Class Workbook
    Private ReadOnly book As XLWorkbook

    Friend Sub New(book As XLWorkbook)
        Me.book = book
    End Sub

    Public ReadOnly Property Worksheets(Name As String) As Worksheet
        Get
            ' Only a sheet name is accepted here, whereas Excel's Worksheets also takes a numeric
            ' index.
            Return New Worksheet(book.Worksheet(Name))
        End Get
    End Property

    Public Sub Save()
        book.Save()
    End Sub

    Public Sub Close()
        book.Dispose()
    End Sub
End Class

Public Class Worksheet
    Private ReadOnly sheet As IXLWorksheet

    Friend Sub New(sheet As IXLWorksheet)
        Me.sheet = sheet
        PageSetup = New PageSetup(sheet)
    End Sub

    Public ReadOnly Property PageSetup As PageSetup

    Public ReadOnly Property Cells(RowIndex As Integer, ColumnIndex As Integer) As Range
        Get
            Return New Range(sheet.Cell(RowIndex, ColumnIndex))
        End Get
    End Property

    ''' <summary>
    ''' Writes one line for each row of the print area (of the used range when IgnorePrintAreas is
    ''' True, or no print area is set) that holds something: its cells' shown values in column order.
    ''' </summary>
    Public Sub ExportAsFixedFormat(Type As XlFixedFormatType, Optional Filename As Object = Nothing,
                                   Optional Quality As Object = Nothing, Optional IncludeDocProperties As Object = Nothing,
                                   Optional IgnorePrintAreas As Object = Nothing, Optional From As Object = Nothing,
                                   Optional [To] As Object = Nothing, Optional OpenAfterPublish As Object = Nothing)
        ' Only Filename and IgnorePrintAreas are read here; Excel also honours Type, Quality,
        ' IncludeDocProperties, the From/To page range and OpenAfterPublish, which this stub
        ' ignores.
        Dim area As IXLRange = sheet.RangeUsed()
        If Not CBool(If(IgnorePrintAreas, False)) AndAlso sheet.PageSetup.PrintAreas.Any() Then
            area = sheet.PageSetup.PrintAreas.First()
        End If
        Dim lines As New List(Of String)
        For Each row In area.Rows()
            Dim shown = row.CellsUsed().Select(Function(c) c.GetFormattedString()).Where(Function(s) s <> "")
            If shown.Any() Then lines.Add(String.Join("   ", shown))
        Next
        File.WriteAllBytes(CStr(Filename), PlainPdf(lines))
    End Sub

    ''' <summary>
    ''' A one-page A4 PDF that prints the lines in Helvetica, 10 pt.
    ''' </summary>
    Private Shared Function PlainPdf(lines As List(Of String)) As Byte()
        Dim ansi = Encoding.GetEncoding(1252)
        Dim text As New StringBuilder("BT /F1 10 Tf 14 TL 50 800 Td")
        For Each line In lines
            text.Append(" (" & line.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") '")
        Next
        text.Append(" ET")
        Dim objects = {"<< /Type /Catalog /Pages 2 0 R >>",
                       "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                       "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 4 0 R >> >> /Contents 5 0 R >>",
                       "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>",
                       "<< /Length " & ansi.GetByteCount(text.ToString()) & " >>" & vbLf & "stream" & vbLf & text.ToString() & vbLf & "endstream"}
        Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
        Dim offsets As New List(Of Integer)
        For i = 0 To objects.Length - 1
            offsets.Add(ansi.GetByteCount(pdf.ToString()))
            pdf.Append((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
        Next
        Dim xref = ansi.GetByteCount(pdf.ToString())
        pdf.Append("xref" & vbLf & "0 " & (objects.Length + 1) & vbLf & "0000000000 65535 f " & vbLf)
        For Each offset In offsets
            pdf.Append(offset.ToString("0000000000") & " 00000 n " & vbLf)
        Next
        pdf.Append("trailer" & vbLf & "<< /Size " & (objects.Length + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
        Return ansi.GetBytes(pdf.ToString())
    End Function
End Class

Public Class PageSetup
    Private ReadOnly sheet As IXLWorksheet

    Friend Sub New(sheet As IXLWorksheet)
        Me.sheet = sheet
    End Sub

    Public WriteOnly Property PrintArea As String
        Set(value As String)
            sheet.PageSetup.PrintAreas.Clear()
            sheet.PageSetup.PrintAreas.Add(value.Replace("$", ""))
        End Set
    End Property
End Class

Public Class Range
    Private ReadOnly cell As IXLCell

    Friend Sub New(cell As IXLCell)
        Me.cell = cell
    End Sub

    Public WriteOnly Property Value As Object
        Set(value As Object)
            cell.Value = XLCellValue.FromObject(value)
        End Set
    End Property
End Class
