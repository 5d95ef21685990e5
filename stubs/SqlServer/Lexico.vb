' SQL Server stand-in: tokenizer of T-SQL text (identifiers, [quoted] and "quoted" names,
' 'strings' and N'strings', numbers, @variables, operators, comments).
Imports System.Text

Public Enum TipoToken
    Espacio
    Identificador
    Citado
    Cadena
    Numero
    Variable
    Simbolo
End Enum

Public Class Token
    Public Tipo As TipoToken
    ''' <summary>Texto tal como vino (para espacios, números y símbolos).</summary>
    Public Texto As String
    ''' <summary>Nombre sin corchetes/comillas, contenido de la cadena sin comillas.</summary>
    Public Valor As String
    ''' <summary>Texto ya convertido para PostgreSQL, cuando una regla lo cambió.</summary>
    Public Salida As String

    Public Sub New(tipo As TipoToken, texto As String, Optional valor As String = Nothing)
        Me.Tipo = tipo
        Me.Texto = texto
        Me.Valor = If(valor, texto)
    End Sub

    ''' <summary>¿Es la palabra clave o identificador sin comillas dado (sin distinguir mayúsculas)?</summary>
    Public Function Es(palabra As String) As Boolean
        Return Tipo = TipoToken.Identificador AndAlso String.Equals(Valor, palabra, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function EsSimbolo(s As String) As Boolean
        Return Tipo = TipoToken.Simbolo AndAlso Texto = s
    End Function

    ''' <summary>Identificador, citado o no.</summary>
    Public ReadOnly Property EsNombre As Boolean
        Get
            Return Tipo = TipoToken.Identificador OrElse Tipo = TipoToken.Citado
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return Texto
    End Function
End Class

Public Module Lexico
    ''' <summary>Parte el texto en tokens; los comentarios quedan como espacio.</summary>
    Public Function Tokens(texto As String) As List(Of Token)
        Dim lista As New List(Of Token)
        Dim i = 0
        Dim n = texto.Length
        While i < n
            Dim c = texto(i)
            If Char.IsWhiteSpace(c) Then
                Dim j = i
                While j < n AndAlso Char.IsWhiteSpace(texto(j))
                    j += 1
                End While
                lista.Add(New Token(TipoToken.Espacio, texto.Substring(i, j - i)))
                i = j
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso texto(i + 1) = "-"c Then
                Dim j = texto.IndexOf(vbLf, i)
                If j < 0 Then j = n
                lista.Add(New Token(TipoToken.Espacio, " "))
                i = j
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso texto(i + 1) = "*"c Then
                ' Los comentarios de T-SQL se anidan.
                Dim nivel = 0
                Dim j = i
                While j < n
                    If j + 1 < n AndAlso texto(j) = "/"c AndAlso texto(j + 1) = "*"c Then
                        nivel += 1 : j += 2
                    ElseIf j + 1 < n AndAlso texto(j) = "*"c AndAlso texto(j + 1) = "/"c Then
                        nivel -= 1 : j += 2
                        If nivel = 0 Then Exit While
                    Else
                        j += 1
                    End If
                End While
                lista.Add(New Token(TipoToken.Espacio, " "))
                i = j
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso texto(i + 1) = "'"c) Then
                Dim inicio = i
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder()
                Dim j = i + 1
                ' If there is no closing quote, the string runs to the end of the text and still
                ' yields a token, where SQL Server reports an unclosed quotation mark.
                While j < n
                    If texto(j) = "'"c Then
                        If j + 1 < n AndAlso texto(j + 1) = "'"c Then
                            sb.Append("'"c) : j += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(texto(j))
                    j += 1
                End While
                lista.Add(New Token(TipoToken.Cadena, texto.Substring(inicio, Math.Min(j + 1, n) - inicio), sb.ToString()))
                i = j + 1
            ElseIf c = "["c Then
                Dim sb As New StringBuilder()
                Dim j = i + 1
                While j < n
                    If texto(j) = "]"c Then
                        If j + 1 < n AndAlso texto(j + 1) = "]"c Then
                            sb.Append("]"c) : j += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(texto(j))
                    j += 1
                End While
                lista.Add(New Token(TipoToken.Citado, texto.Substring(i, Math.Min(j + 1, n) - i), sb.ToString()))
                i = j + 1
            ElseIf c = """"c Then
                ' Double-quoted text always becomes a quoted name here, whereas SQL Server reads
                ' it as a string literal when QUOTED_IDENTIFIER is OFF.
                Dim sb As New StringBuilder()
                Dim j = i + 1
                While j < n
                    If texto(j) = """"c Then
                        If j + 1 < n AndAlso texto(j + 1) = """"c Then
                            sb.Append(""""c) : j += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(texto(j))
                    j += 1
                End While
                lista.Add(New Token(TipoToken.Citado, texto.Substring(i, Math.Min(j + 1, n) - i), sb.ToString()))
                i = j + 1
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(texto(i + 1))) Then
                Dim j = i
                If c = "0"c AndAlso i + 1 < n AndAlso (texto(i + 1) = "x"c OrElse texto(i + 1) = "X"c) Then
                    j = i + 2
                    While j < n AndAlso Uri.IsHexDigit(texto(j))
                        j += 1
                    End While
                Else
                    While j < n AndAlso (Char.IsDigit(texto(j)) OrElse texto(j) = "."c)
                        j += 1
                    End While
                    If j < n AndAlso (texto(j) = "e"c OrElse texto(j) = "E"c) AndAlso j + 1 < n AndAlso
                       (Char.IsDigit(texto(j + 1)) OrElse ((texto(j + 1) = "-"c OrElse texto(j + 1) = "+"c) AndAlso j + 2 < n AndAlso Char.IsDigit(texto(j + 2)))) Then
                        j += 2
                        While j < n AndAlso Char.IsDigit(texto(j))
                            j += 1
                        End While
                    End If
                End If
                lista.Add(New Token(TipoToken.Numero, texto.Substring(i, j - i)))
                i = j
            ElseIf c = "@"c Then
                Dim j = i + 1
                While j < n AndAlso (texto(j) = "@"c)
                    j += 1
                End While
                While j < n AndAlso EsLetraNombre(texto(j))
                    j += 1
                End While
                lista.Add(New Token(TipoToken.Variable, texto.Substring(i, j - i)))
                i = j
            ElseIf EsLetraNombre(c) AndAlso Not Char.IsDigit(c) Then
                Dim j = i
                While j < n AndAlso EsLetraNombre(texto(j))
                    j += 1
                End While
                lista.Add(New Token(TipoToken.Identificador, texto.Substring(i, j - i)))
                i = j
            Else
                ' Operadores de dos caracteres.
                Dim dos = If(i + 1 < n, texto.Substring(i, 2), "")
                If dos = "<>" OrElse dos = "<=" OrElse dos = ">=" OrElse dos = "!=" OrElse dos = "!<" OrElse dos = "!>" OrElse
                   dos = "+=" OrElse dos = "-=" OrElse dos = "::" OrElse dos = "||" Then
                    lista.Add(New Token(TipoToken.Simbolo, dos))
                    i += 2
                Else
                    lista.Add(New Token(TipoToken.Simbolo, c.ToString()))
                    i += 1
                End If
            End If
        End While
        Return lista
    End Function

    Private Function EsLetraNombre(c As Char) As Boolean
        ' Here @ is not a name character, so a@b splits into a name and a variable, while SQL
        ' Server accepts @ inside a regular identifier after its first character.
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c
    End Function
End Module
