' Part of the stand-in for DevExpress XtraGrid: footer and group summary items, computed over the view's rows.
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid

    Public Class GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object
        ''' <summary>Value of the last calculation over the view's data rows.</summary>
        Public Property SummaryValue As Object

        Public ReadOnly Property SummaryText As String
            Get
                Return Formatear(SummaryValue)
            End Get
        End Property

        Friend Function Formatear(valor As Object) As String
            If SummaryType = SummaryItemType.None Then Return ""
            Dim formato As String = If(String.IsNullOrEmpty(DisplayFormat), "{0}", DisplayFormat)
            If Not formato.Contains("{") Then formato = "{0:" & formato & "}"
            Try
                Return String.Format(formato, valor)
            Catch ex As FormatException
                Return Convert.ToString(valor)
            End Try
        End Function

        ''' <summary>Computes the summary over the given values (DB nulls and Nothing are left out, as in the grid).</summary>
        Friend Function Calcular(valores As IEnumerable(Of Object)) As Object
            Dim lista As New List(Of Object)
            For Each v In valores
                If v IsNot Nothing AndAlso Not TypeOf v Is DBNull Then lista.Add(v)
            Next
            Select Case SummaryType
                Case SummaryItemType.Count
                    SummaryValue = lista.Count
                Case SummaryItemType.Sum, SummaryItemType.Average
                    Dim total As Decimal = 0
                    Dim n As Integer = 0
                    For Each v In lista
                        Dim d As Decimal
                        If TypeOf v Is TimeSpan Then
                            d = CDec(DirectCast(v, TimeSpan).TotalHours)
                        ElseIf Not Decimal.TryParse(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d) Then
                            Continue For
                        End If
                        total += d
                        n += 1
                    Next
                    If SummaryType = SummaryItemType.Sum Then
                        SummaryValue = total
                    Else
                        SummaryValue = If(n = 0, CObj(0D), CObj(total / n))
                    End If
                Case SummaryItemType.Min, SummaryItemType.Max
                    Dim mejor As Object = Nothing
                    For Each v In lista
                        If mejor Is Nothing Then
                            mejor = v
                        Else
                            Dim c As Integer = Views.Base.ColumnView.CompararValores(v, mejor)
                            If (SummaryType = SummaryItemType.Min AndAlso c < 0) OrElse (SummaryType = SummaryItemType.Max AndAlso c > 0) Then mejor = v
                        End If
                    Next
                    SummaryValue = mejor
                Case Else
                    SummaryValue = Nothing
            End Select
            Return SummaryValue
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType)
            Me.SummaryType = summaryType
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, showInGroupColumnFooter As GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
        End Sub
        Public Property ShowInGroupColumnFooter As GridColumn
    End Class

    Public Class GridSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)
        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        ''' <summary>
        ''' A GridColumnSummaryItem is created even when this Add is called on a view's
        ''' GroupSummary, so ShowInGroupColumnFooter cannot be set on items added this way;
        ''' DevExpress's group summary collection creates GridGroupSummaryItem objects through its
        ''' Add overloads.
        ''' </summary>
        Public Overloads Function Add(summaryType As SummaryItemType, fieldName As String, displayFormat As String) As GridSummaryItem
            Dim i As New GridColumnSummaryItem(summaryType, fieldName, displayFormat)
            Add(i)
            Return i
        End Function
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits GridSummaryItemCollection
    End Class

End Namespace
