' Part of the stand-in for DevExpress WinForms: DevExpress.XtraTab (tab control and pages).
Imports System.ComponentModel

Namespace DevExpress.XtraTab

    Public Class TabPageChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Delegate Sub TabPageChangingEventHandler(sender As Object, e As TabPageChangingEventArgs)

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class XtraTabPage
        Inherits TabPage
    End Class

    ''' <summary>A tab control; SelectedTabPage changes raise SelectedPageChanging (cancellable) and SelectedPageChanged.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private _anterior As XtraTabPage

        Public Event SelectedPageChanging As TabPageChangingEventHandler
        Public Event SelectedPageChanged As TabPageChangedEventHandler

        ''' <summary>
        ''' SelectedTabPage wraps the SelectedTab this stub inherits from the WinForms TabControl.
        ''' DevExpress's own XtraTabControl does not derive from TabControl, so inherited members
        ''' such as SelectedTab and Selecting exist only in this stub.
        ''' </summary>
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            MyBase.OnSelecting(e)
            If e.Cancel Then Return
            Dim c As New TabPageChangingEventArgs(_anterior, TryCast(e.TabPage, XtraTabPage))
            RaiseEvent SelectedPageChanging(Me, c)
            e.Cancel = c.Cancel
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim anterior = _anterior
            _anterior = SelectedTabPage
            If anterior IsNot _anterior Then RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(anterior, _anterior))
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If _anterior Is Nothing Then _anterior = SelectedTabPage
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
