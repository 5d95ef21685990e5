' Part of the stand-in for DevExpress XtraGrid: conditional format rules and the small criteria language they use.
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraEditors

    Public Enum FormatCondition
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

    Public MustInherit Class FormatConditionRuleBase
        Public Property Appearance As New DevExpress.Utils.AppearanceObject()
        ''' <summary>True when the rule holds for the cell value, the row's fields read through campo.</summary>
        Friend MustOverride Function Cumple(valor As Object, campo As Func(Of String, Object)) As Boolean
    End Class

    Public Class FormatConditionRuleValue
        Inherits FormatConditionRuleBase
        Public Property Condition As FormatCondition = FormatCondition.None
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property Expression As String = ""

        Friend Overrides Function Cumple(valor As Object, campo As Func(Of String, Object)) As Boolean
            Dim v As Object = valor
            If TypeOf v Is DBNull Then v = Nothing
            Select Case Condition
                Case FormatCondition.Expression
                    Return DevExpress.XtraGrid.Criterio.Evaluar(Expression, campo)
                Case FormatCondition.Equal
                    Return Igual(v, Value1)
                Case FormatCondition.NotEqual
                    Return Not Igual(v, Value1)
                Case FormatCondition.Greater
                    Return v IsNot Nothing AndAlso DevExpress.XtraGrid.Criterio.Comparar(v, Value1) > 0
                Case FormatCondition.GreaterOrEqual
                    Return v IsNot Nothing AndAlso DevExpress.XtraGrid.Criterio.Comparar(v, Value1) >= 0
                Case FormatCondition.Less
                    Return v IsNot Nothing AndAlso DevExpress.XtraGrid.Criterio.Comparar(v, Value1) < 0
                Case FormatCondition.LessOrEqual
                    Return v IsNot Nothing AndAlso DevExpress.XtraGrid.Criterio.Comparar(v, Value1) <= 0
                Case FormatCondition.Between, FormatCondition.NotBetween
                    Dim dentro As Boolean = v IsNot Nothing AndAlso DevExpress.XtraGrid.Criterio.Comparar(v, Value1) >= 0 AndAlso DevExpress.XtraGrid.Criterio.Comparar(v, Value2) <= 0
                    Return If(Condition = FormatCondition.Between, dentro, Not dentro)
            End Select
            Return False
        End Function

        Private Shared Function Igual(v As Object, referencia As Object) As Boolean
            If v Is Nothing Then Return referencia Is Nothing OrElse TypeOf referencia Is DBNull
            If referencia Is Nothing Then Return False
            Return DevExpress.XtraGrid.Criterio.Comparar(v, referencia) = 0
        End Function
    End Class

    Public Class FormatConditionRuleExpression
        Inherits FormatConditionRuleBase
        Public Property Expression As String = ""

        Friend Overrides Function Cumple(valor As Object, campo As Func(Of String, Object)) As Boolean
            Return DevExpress.XtraGrid.Criterio.Evaluar(Expression, campo)
        End Function
    End Class

    Public Class FormatConditionRuleContains
        Inherits FormatConditionRuleBase
        Public Property Values As IList

        Friend Overrides Function Cumple(valor As Object, campo As Func(Of String, Object)) As Boolean
            If Values Is Nothing OrElse valor Is Nothing OrElse TypeOf valor Is DBNull Then Return False
            For Each v In Values
                If v IsNot Nothing AndAlso DevExpress.XtraGrid.Criterio.Comparar(valor, v) = 0 Then Return True
            Next
            Return False
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid

    Public Class GridFormatRule
        Public Property Name As String = ""
        Public Property Column As GridColumn
        Public Property ColumnApplyTo As GridColumn
        Public Property ApplyToRow As Boolean
        Public Property Enabled As Boolean = True
        Public Property Rule As DevExpress.XtraEditors.FormatConditionRuleBase
        Public Property Tag As Object
    End Class

    Public Class GridFormatRuleCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridFormatRule)
        Public Sub AddRange(reglas As GridFormatRule())
            For Each r In reglas
                Add(r)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Evaluates the criteria strings found in the forms' rules: [Field] compared with literals through
    ''' = &lt;&gt; != &gt; &lt; &gt;= &lt;=, joined by And/Or, Not, parentheses, and the functions
    ''' Contains, StartsWith, EndsWith, IsNull, IsNullOrEmpty, Len, Trim, Upper, Lower.
    ''' </summary>
    Friend NotInheritable Class Criterio
        Private ReadOnly _tokens As New List(Of String)
        Private _pos As Integer
        Private ReadOnly _campo As Func(Of String, Object)

        Private Sub New(texto As String, campo As Func(Of String, Object))
            _campo = campo
            Dim i As Integer = 0
            While i < texto.Length
                Dim c As Char = texto(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "["c Then
                    Dim f As Integer = texto.IndexOf("]"c, i)
                    If f < 0 Then f = texto.Length - 1
                    _tokens.Add(texto.Substring(i, f - i + 1))
                    i = f + 1
                ElseIf c = "'"c Then
                    Dim sb As New Text.StringBuilder("'")
                    i += 1
                    While i < texto.Length
                        If texto(i) = "'"c Then
                            If i + 1 < texto.Length AndAlso texto(i + 1) = "'"c Then
                                sb.Append("'"c)
                                i += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(texto(i))
                        i += 1
                    End While
                    _tokens.Add(sb.ToString())
                    i += 1
                ElseIf "<>!=".IndexOf(c) >= 0 Then
                    Dim op As String = c
                    If i + 1 < texto.Length AndAlso "<>=".IndexOf(texto(i + 1)) >= 0 Then op &= texto(i + 1)
                    _tokens.Add(op)
                    i += op.Length
                ElseIf "(),".IndexOf(c) >= 0 Then
                    _tokens.Add(c)
                    i += 1
                Else
                    Dim ini As Integer = i
                    While i < texto.Length AndAlso (Char.IsLetterOrDigit(texto(i)) OrElse texto(i) = "."c OrElse texto(i) = "_"c OrElse texto(i) = "-"c AndAlso i = ini)
                        i += 1
                    End While
                    If i = ini Then i += 1
                    _tokens.Add(texto.Substring(ini, i - ini))
                End If
            End While
        End Sub

        Public Shared Function Evaluar(expresion As String, campo As Func(Of String, Object)) As Boolean
            If String.IsNullOrWhiteSpace(expresion) Then Return False
            Try
                Dim p As New Criterio(expresion, campo)
                Return EsVerdadero(p.LeerO())
            Catch ex As Exception
                Return False
            End Try
        End Function

        Private Shared Function EsVerdadero(v As Object) As Boolean
            If TypeOf v Is Boolean Then Return DirectCast(v, Boolean)
            Return False
        End Function

        Private Function Siguiente() As String
            Return If(_pos < _tokens.Count, _tokens(_pos), Nothing)
        End Function

        Private Function Es(palabra As String) As Boolean
            Dim t = Siguiente()
            Return t IsNot Nothing AndAlso String.Equals(t, palabra, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Function LeerO() As Object
            Dim v As Object = LeerY()
            While Es("or") OrElse Es("||")
                _pos += 1
                Dim d As Object = LeerY()
                v = EsVerdadero(v) OrElse EsVerdadero(d)
            End While
            Return v
        End Function

        Private Function LeerY() As Object
            Dim v As Object = LeerNo()
            While Es("and") OrElse Es("&&")
                _pos += 1
                Dim d As Object = LeerNo()
                v = EsVerdadero(v) AndAlso EsVerdadero(d)
            End While
            Return v
        End Function

        Private Function LeerNo() As Object
            If Es("not") OrElse Es("!") Then
                _pos += 1
                Return Not EsVerdadero(LeerNo())
            End If
            Return LeerComparacion()
        End Function

        Private Function LeerComparacion() As Object
            Dim izq As Object = LeerOperando()
            Dim op = Siguiente()
            If op Is Nothing Then Return izq
            Select Case op.ToLowerInvariant()
                Case "=", "==", "<>", "!=", ">", "<", ">=", "<="
                    _pos += 1
                    Dim der As Object = LeerOperando()
                    Dim nulo As Boolean = izq Is Nothing OrElse der Is Nothing
                    If nulo Then
                        If op = "=" OrElse op = "==" Then Return izq Is Nothing AndAlso der Is Nothing
                        If op = "<>" OrElse op = "!=" Then Return Not (izq Is Nothing AndAlso der Is Nothing)
                        Return False
                    End If
                    Dim c As Integer = Comparar(izq, der)
                    Select Case op
                        Case "=", "==" : Return c = 0
                        Case "<>", "!=" : Return c <> 0
                        Case ">" : Return c > 0
                        Case "<" : Return c < 0
                        Case ">=" : Return c >= 0
                        Case Else : Return c <= 0
                    End Select
                Case "is"
                    _pos += 1
                    Dim negado As Boolean = Es("not")
                    If negado Then _pos += 1
                    _pos += 1 ' null
                    Return If(negado, izq IsNot Nothing, izq Is Nothing)
            End Select
            Return izq
        End Function

        Private Function LeerOperando() As Object
            Dim t = Siguiente()
            If t Is Nothing Then Return Nothing
            _pos += 1
            If t = "(" Then
                Dim v = LeerO()
                If Siguiente() = ")" Then _pos += 1
                Return v
            End If
            If t.StartsWith("[") Then
                Dim v = _campo(t.Trim("["c, "]"c))
                Return If(TypeOf v Is DBNull, Nothing, v)
            End If
            If t.StartsWith("'") Then Return t.Substring(1)
            If String.Equals(t, "true", StringComparison.OrdinalIgnoreCase) Then Return True
            If String.Equals(t, "false", StringComparison.OrdinalIgnoreCase) Then Return False
            If String.Equals(t, "null", StringComparison.OrdinalIgnoreCase) Then Return Nothing
            Dim d As Decimal
            If Decimal.TryParse(t, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, d) Then Return d
            If Siguiente() = "(" Then
                _pos += 1
                Dim args As New List(Of Object)
                While Siguiente() IsNot Nothing AndAlso Siguiente() <> ")"
                    args.Add(LeerO())
                    If Siguiente() = "," Then _pos += 1
                End While
                _pos += 1
                Return Funcion(t.ToLowerInvariant(), args)
            End If
            ' A bare word that is neither a literal, a number nor a function call comes back as
            ' its own text, so Price > 5 compares the word Price with 5, whereas the DevExpress
            ' criteria parser reads an unbracketed name as a field reference.
            Return t
        End Function

        Private Shared Function Funcion(nombre As String, args As List(Of Object)) As Object
            Dim a0 As String = If(args.Count > 0, Convert.ToString(args(0)), "")
            Dim a1 As String = If(args.Count > 1, Convert.ToString(args(1)), "")
            ' Function names other than the nine below give Nothing here, so any comparison with
            ' their result is False, whereas the DevExpress criteria language also defines
            ' functions such as Iif, Substring and GetYear.
            Select Case nombre
                Case "contains" : Return a0.Contains(a1)
                Case "startswith" : Return a0.StartsWith(a1)
                Case "endswith" : Return a0.EndsWith(a1)
                Case "isnull" : Return args.Count = 0 OrElse args(0) Is Nothing
                Case "isnullorempty" : Return args.Count = 0 OrElse args(0) Is Nothing OrElse a0.Length = 0
                Case "len" : Return CDec(a0.Length)
                Case "trim" : Return a0.Trim()
                Case "upper" : Return a0.ToUpperInvariant()
                Case "lower" : Return a0.ToLowerInvariant()
            End Select
            Return Nothing
        End Function

        ''' <summary>Compares a cell value with a literal, numerically or as dates when both read so, else as text.</summary>
        Public Shared Function Comparar(a As Object, b As Object) As Integer
            If TypeOf a Is DBNull Then a = Nothing
            If TypeOf b Is DBNull Then b = Nothing
            If a Is Nothing OrElse b Is Nothing Then Return If(a Is Nothing, If(b Is Nothing, 0, -1), 1)
            Dim da, db As Decimal
            If EsNumero(a, da) AndAlso EsNumero(b, db) Then Return da.CompareTo(db)
            If TypeOf a Is Date OrElse TypeOf b Is Date Then
                Dim fa, fb As Date
                If Date.TryParse(Convert.ToString(a), fa) AndAlso Date.TryParse(Convert.ToString(b), fb) Then Return fa.CompareTo(fb)
            End If
            If TypeOf a Is Boolean OrElse TypeOf b Is Boolean Then
                Dim ba, bb As Boolean
                If Boolean.TryParse(Convert.ToString(a), ba) AndAlso Boolean.TryParse(Convert.ToString(b), bb) Then Return ba.CompareTo(bb)
            End If
            Return String.CompareOrdinal(Convert.ToString(a), Convert.ToString(b))
        End Function

        Private Shared Function EsNumero(v As Object, ByRef d As Decimal) As Boolean
            Select Case Type.GetTypeCode(v.GetType())
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Decimal, TypeCode.Double, TypeCode.Single
                    Try
                        d = Convert.ToDecimal(v)
                        Return True
                    Catch ex As OverflowException
                        Return False
                    End Try
                Case TypeCode.String
                    Return Decimal.TryParse(DirectCast(v, String), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, d)
            End Select
            Return False
        End Function
    End Class

End Namespace
