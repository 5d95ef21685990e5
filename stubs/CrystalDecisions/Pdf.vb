' Part of the Crystal Reports stand-in: a minimal PDF writer (Helvetica text and lines) for the exported reports.
Imports System.Globalization
Imports System.IO
Imports System.Text

Namespace CrystalDecisions.CrystalReports.Engine
    Friend Class DocumentoPdf
        ''' <summary>
        ''' Text is limited to Windows-1252, with any other character written as "?", and only the
        ''' standard Helvetica fonts are used, whereas Crystal Reports' PDF export keeps the
        ''' report's own fonts and Unicode text.
        ''' </summary>
        Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252, New EncoderReplacementFallback("?"), DecoderFallback.ReplacementFallback)
        Private ReadOnly ancho, alto As Double
        Private ReadOnly paginas As New List(Of StringBuilder)

        Friend Sub New(anchoPagina As Double, altoPagina As Double)
            ancho = anchoPagina : alto = altoPagina
        End Sub

        Friend Sub NuevaPagina()
            paginas.Add(New StringBuilder())
        End Sub

        Friend Sub Texto(x As Double, y As Double, tam As Double, negrita As Boolean, texto As String)
            Escribe(paginas.Last(), x, y, tam, negrita, texto)
        End Sub

        Friend Sub Linea(x1 As Double, y1 As Double, x2 As Double, y2 As Double)
            paginas.Last().AppendFormat(CultureInfo.InvariantCulture, "0.5 w {0:0.##} {1:0.##} m {2:0.##} {3:0.##} l S" & vbLf, x1, y1, x2, y2)
        End Sub

        Private Shared Sub Escribe(pagina As StringBuilder, x As Double, y As Double, tam As Double, negrita As Boolean, texto As String)
            Dim s As New StringBuilder()
            For Each b In Ansi.GetBytes(texto)
                If b = 40 OrElse b = 41 OrElse b = 92 Then
                    s.Append("\"c).Append(ChrW(b))
                ElseIf b < 32 Then
                    s.Append(" "c)
                ElseIf b < 127 Then
                    s.Append(ChrW(b))
                Else
                    s.Append("\"c).Append(Convert.ToString(b, 8).PadLeft(3, "0"c))
                End If
            Next
            pagina.AppendFormat(CultureInfo.InvariantCulture, "BT /{0} {1:0.##} Tf {2:0.##} {3:0.##} Td ({4}) Tj ET" & vbLf, If(negrita, "F2", "F1"), tam, x, y, s)
        End Sub

        ''' <summary>Writes the document with "Página n de m" at the foot of each page.</summary>
        Friend Sub Guardar(ruta As String)
            Dim objetos As New List(Of String) From {
                "<< /Type /Catalog /Pages 2 0 R >>", "",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>",
                "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica-Bold /Encoding /WinAnsiEncoding >>"}
            Dim hijos As New List(Of String)
            For i = 0 To paginas.Count - 1
                Escribe(paginas(i), ancho / 2 - 30, 20, 7, False, "Página " & (i + 1) & " de " & paginas.Count)
                Dim contenido = paginas(i).ToString()
                objetos.Add(String.Format(CultureInfo.InvariantCulture, "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0} {1}] /Resources << /Font << /F1 3 0 R /F2 4 0 R >> >> /Contents {2} 0 R >>", ancho, alto, objetos.Count + 2))
                hijos.Add(objetos.Count & " 0 R")
                objetos.Add("<< /Length " & contenido.Length & " >>" & vbLf & "stream" & vbLf & contenido & "endstream")
            Next
            objetos(1) = "<< /Type /Pages /Kids [" & String.Join(" ", hijos) & "] /Count " & hijos.Count & " >>"
            Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
            Dim posiciones As New List(Of Integer)
            For i = 0 To objetos.Count - 1
                posiciones.Add(pdf.Length)
                pdf.Append(i + 1).Append(" 0 obj" & vbLf).Append(objetos(i)).Append(vbLf & "endobj" & vbLf)
            Next
            Dim xref = pdf.Length
            pdf.Append("xref" & vbLf & "0 " & (objetos.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            posiciones.ForEach(Sub(p) pdf.Append(p.ToString("D10")).Append(" 00000 n " & vbLf))
            pdf.Append("trailer" & vbLf & "<< /Size " & (objetos.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            File.WriteAllBytes(ruta, Encoding.ASCII.GetBytes(pdf.ToString()))
        End Sub
    End Class
End Namespace
