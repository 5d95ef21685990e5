' Part of the stand-in for DevExpress XtraGrid: view options, appearances and the grid view's event arguments.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AutoExpandAllGroups As Boolean
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowViewCaption As Boolean
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowFooter As Boolean
        Public Property ShowIndicator As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowBands As Boolean = True
        Public Property ShowChildrenInGroupPanel As Boolean
        Public Property ShowHorizontalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowVerticalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowFilterPanelMode As Base.ShowFilterPanelMode = Base.ShowFilterPanelMode.Default
        Public Property ColumnAutoWidth As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property MultiSelect As Boolean
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowMergedGrouping As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsDetail
        Public Property AllowExpandEmptyDetails As Boolean
    End Class

    Public Class GridOptionsHint
        Public Property ShowBandHeaderHints As Boolean = True
    End Class

    Public Class GridOptionsEditForm
        Public Property EditFormColumnCount As Integer = 3
    End Class

    ''' <summary>
    ''' The DevExpress grid view offers many more appearance objects than the six kept in this stub.
    ''' </summary>
    Public Class GridViewAppearances
        Public ReadOnly Property FocusedRow As New AppearanceObject()
        Public ReadOnly Property HeaderPanel As New AppearanceObject()
        Public ReadOnly Property ViewCaption As New AppearanceObject()
        Public ReadOnly Property BandPanel As New AppearanceObject()
        Public ReadOnly Property Row As New AppearanceObject()
        Public ReadOnly Property Empty As New AppearanceObject()
    End Class

    ''' <summary>
    ''' Unlike the DevExpress RowClickEventArgs, which also carries hit information for the click,
    ''' this stub keeps only the copied mouse data, the row handle and the Handled flag.
    ''' </summary>
    Public Class RowClickEventArgs
        Inherits MouseEventArgs
        Public Sub New(e As MouseEventArgs, rowHandle As Integer)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public Property Handled As Boolean
    End Class

    Public Class RowCellClickEventArgs
        Inherits MouseEventArgs
        Public Sub New(e As MouseEventArgs, rowHandle As Integer, column As GridColumn, cellValue As Object)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property Handled As Boolean
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object, appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.Appearance = appearance
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As AppearanceObject
    End Class

    Public Class RowHeightEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, rowHeight As Integer)
            Me.RowHandle = rowHandle
            Me.RowHeight = rowHeight
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public Property RowHeight As Integer
    End Class

    Public Class CellMergeEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle1 As Integer, rowHandle2 As Integer, column As GridColumn, cellValue1 As Object, cellValue2 As Object)
            Me.RowHandle1 = rowHandle1
            Me.RowHandle2 = rowHandle2
            Me.Column = column
            Me.CellValue1 = cellValue1
            Me.CellValue2 = cellValue2
        End Sub
        Public ReadOnly Property RowHandle1 As Integer
        Public ReadOnly Property RowHandle2 As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue1 As Object
        Public ReadOnly Property CellValue2 As Object
        Public Property Merge As Boolean
        Public Property Handled As Boolean
    End Class

    Public Class CustomMasterRowEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, relationIndex As Integer)
            Me.RowHandle = rowHandle
            Me.RelationIndex = relationIndex
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property RelationIndex As Integer
    End Class

    Public Class InitNewRowEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
        Public ReadOnly Property RowHandle As Integer
    End Class

End Namespace
