' Part of the stand-in for DevExpress WinForms: DevExpress.XtraEditors forms, message box and file/folder dialogs.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Enum FormBorderEffect
        [Default]
        None
        Shadow
        Glow
    End Enum

    ''' <summary>A plain Windows form.</summary>
    Public Class XtraForm
        Inherits Form
        Public Property FormBorderEffect As FormBorderEffect
    End Class

    ''' <summary>Shows a message box and returns the user's answer.</summary>
    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub
        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function
        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String) As DialogResult
            Return MessageBox.Show(owner, text)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String) As DialogResult
            Return MessageBox.Show(owner, text, caption)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
    End Class

    ''' <summary>A file-open dialog.</summary>
    Public Class XtraOpenFileDialog
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Property FileName As String = ""
        Public Property Filter As String = ""
        Public Property Title As String = ""
        Public Property InitialDirectory As String = ""
        Public Property Multiselect As Boolean
        Public Property AddExtension As Boolean = True
        Public Property AllowDragDrop As Boolean

        Public Function ShowDialog() As DialogResult
            Return ShowDialog(Nothing)
        End Function

        Public Function ShowDialog(owner As IWin32Window) As DialogResult
            Using d As New OpenFileDialog()
                d.FileName = FileName
                d.Filter = Filter
                d.Title = Title
                d.InitialDirectory = InitialDirectory
                d.Multiselect = Multiselect
                d.AddExtension = AddExtension
                Dim r = If(owner Is Nothing, d.ShowDialog(), d.ShowDialog(owner))
                If r = DialogResult.OK Then FileName = d.FileName
                Return r
            End Using
        End Function
    End Class

    ''' <summary>A folder-choice dialog.</summary>
    Public Class XtraFolderBrowserDialog
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Property SelectedPath As String = ""
        Public Property Description As String = ""

        Public Function ShowDialog() As DialogResult
            Return ShowDialog(Nothing)
        End Function

        Public Function ShowDialog(owner As IWin32Window) As DialogResult
            Using d As New FolderBrowserDialog()
                d.SelectedPath = SelectedPath
                d.Description = Description
                Dim r = If(owner Is Nothing, d.ShowDialog(), d.ShowDialog(owner))
                If r = DialogResult.OK Then SelectedPath = d.SelectedPath
                Return r
            End Using
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.ColorWheel

    ''' <summary>A colour picker window (the system colour dialog).</summary>
    Public Class ColorWheelForm
        Inherits Component
        Public Property SelectedColor As Color = Color.Empty
        Public Function ShowDialog() As DialogResult
            Return ShowDialog(Nothing)
        End Function
        Public Function ShowDialog(owner As IWin32Window) As DialogResult
            Using d As New ColorDialog() With {.Color = SelectedColor, .FullOpen = True}
                Dim r = If(owner Is Nothing, d.ShowDialog(), d.ShowDialog(owner))
                If r = DialogResult.OK Then SelectedColor = d.Color
                Return r
            End Using
        End Function
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    ''' <summary>The chosen skin (name and palette) of the application or a control; a new skin of the application repaints its open forms.</summary>
    Public Class UserLookAndFeel
        Private Shared ReadOnly _default As New UserLookAndFeel()
        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return _default
            End Get
        End Property
        Public Event StyleChanged As EventHandler
        Public Property SkinName As String = ""
        Public Property ActiveSvgPaletteName As String = ""
        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
            RaiseEvent StyleChanged(Me, EventArgs.Empty)
            If Me Is _default Then
                For Each f As Form In Application.OpenForms
                    f.Invalidate(True)
                Next
            End If
        End Sub
        Public Sub SetSkinStyle(skinName As String, paletteName As String)
            Me.ActiveSvgPaletteName = paletteName
            SetSkinStyle(skinName)
        End Sub
    End Class

End Namespace
