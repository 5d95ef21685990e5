' Part of the stand-in for DevExpress WinForms: DevExpress.XtraEditors forms, message box and file/folder dialogs.
Imports System.ComponentModel
Imports System.Reflection
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Enum FormBorderEffect
        [Default]
        None
        Shadow
        Glow
    End Enum

    ''' <summary>A plain Windows form, painted with the application's skin once one is chosen; closing it validates as .NET does.</summary>
    Public Class XtraForm
        Inherits Form
        Public Property FormBorderEffect As FormBorderEffect
        Private _cerrando As Boolean

        Protected Overrides Sub OnLoad(e As EventArgs)
            LookAndFeel.UserLookAndFeel.Default.PintarNueva(Me)
            MyBase.OnLoad(e)
        End Sub

        Protected Overrides Sub WndProc(ByRef m As Message)
            Const WM_CLOSE As Integer = &H10
            If m.Msg <> WM_CLOSE Then
                MyBase.WndProc(m)
                Return
            End If
            _cerrando = True
            Try
                MyBase.WndProc(m)
            Finally
                _cerrando = False
            End Try
        End Sub

        ''' <summary>
        ''' Mono validates every child of a closing form; .NET validates only the focused control and
        ''' its containers, which the focus leaves, and nothing when a modal form closes.
        ''' </summary>
        Public Overrides Function ValidateChildren() As Boolean
            If Not _cerrando Then Return MyBase.ValidateChildren()
            _cerrando = False
            If Modal Then Return True
            Dim c As Control = ActiveControl
            While TypeOf c Is ContainerControl AndAlso DirectCast(c, ContainerControl).ActiveControl IsNot Nothing
                c = DirectCast(c, ContainerControl).ActiveControl
            End While
            Dim todos = BindingFlags.Instance Or BindingFlags.NonPublic
            While c IsNot Nothing AndAlso c IsNot Me
                If c.CausesValidation Then
                    Dim e As New CancelEventArgs()
                    GetType(Control).GetMethod("OnValidating", todos).Invoke(c, {e})
                    If e.Cancel Then Return False
                    GetType(Control).GetMethod("OnValidated", todos).Invoke(c, {EventArgs.Empty})
                End If
                c = c.Parent
            End While
            Return True
        End Function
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

    ''' <summary>A colour picker window (the system colour dialog); the colour chosen becomes the application skin's accent.</summary>
    Public Class ColorWheelForm
        Inherits Component
        Public Property SelectedColor As Color = Color.Empty
        Public Function ShowDialog() As DialogResult
            Return ShowDialog(Nothing)
        End Function
        Public Function ShowDialog(owner As IWin32Window) As DialogResult
            Using d As New ColorDialog() With {.Color = SelectedColor, .FullOpen = True}
                Dim r = If(owner Is Nothing, d.ShowDialog(), d.ShowDialog(owner))
                If r = DialogResult.OK Then
                    SelectedColor = d.Color
                    LookAndFeel.UserLookAndFeel.Default.PonerEnfasis(d.Color)
                End If
                Return r
            End Using
        End Function
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    ''' <summary>A control with parts painted in the skin's accent colour.</summary>
    Friend Interface IConEnfasis
        Sub PintarEnfasis(enfasis As Color, texto As Color)
    End Interface

    ''' <summary>
    ''' The chosen skin (name and palette) of the application or a control. The application's skin,
    ''' palette and accent colour repaint its open forms and those that open later, with one colour
    ''' set per name.
    ''' </summary>
    Public Class UserLookAndFeel
        Private Shared ReadOnly _default As New UserLookAndFeel()
        ' Background, text and accent colours of each skin; a palette other than "Default" puts its own over the skin's.
        Friend Shared ReadOnly Skins As New Dictionary(Of String, Color()) From {
            {"Office 2019 Colorful", {Color.FromArgb(243, 243, 243), Color.Black, Color.FromArgb(43, 87, 154)}},
            {"Office 2019 White", {Color.White, Color.FromArgb(38, 38, 38), Color.FromArgb(110, 110, 110)}},
            {"Office 2019 Black", {Color.FromArgb(38, 38, 38), Color.White, Color.FromArgb(10, 10, 10)}},
            {"Office 2019 Dark Gray", {Color.FromArgb(102, 102, 102), Color.White, Color.FromArgb(68, 68, 68)}},
            {"The Bezier", {Color.FromArgb(236, 240, 245), Color.FromArgb(30, 30, 30), Color.FromArgb(0, 114, 198)}},
            {"Basic", {Color.FromArgb(250, 250, 250), Color.Black, Color.FromArgb(0, 120, 215)}}}
        Friend Shared ReadOnly Paletas As New Dictionary(Of String, Color()) From {
            {"Default", Nothing},
            {"Darkness", {Color.FromArgb(45, 45, 48), Color.Gainsboro, Color.FromArgb(104, 33, 122)}},
            {"Fire", {Color.FromArgb(255, 235, 205), Color.FromArgb(60, 20, 0), Color.FromArgb(200, 60, 20)}},
            {"Ice", {Color.FromArgb(230, 244, 250), Color.FromArgb(10, 40, 70), Color.FromArgb(70, 150, 200)}},
            {"Sky", {Color.FromArgb(214, 232, 250), Color.FromArgb(20, 40, 80), Color.FromArgb(30, 110, 210)}}}
        Private _enfasis As Color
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
            If Me Is _default Then PintarFormas()
        End Sub
        Public Sub SetSkinStyle(skinName As String, paletteName As String)
            Me.ActiveSvgPaletteName = paletteName
            SetSkinStyle(skinName)
        End Sub

        Friend Sub PonerEnfasis(enfasis As Color)
            _enfasis = enfasis
            PintarFormas()
        End Sub

        Private Sub PintarFormas()
            For Each f As Form In Application.OpenForms
                Pintar(f, Colores())
            Next
        End Sub

        ''' <summary>A form that opens takes the chosen colours (none before a choice).</summary>
        Friend Sub PintarNueva(f As Form)
            If SkinName <> "" OrElse ActiveSvgPaletteName <> "" OrElse Not _enfasis.IsEmpty Then Pintar(f, Colores())
        End Sub

        ''' <summary>Background, text and accent of the chosen skin and palette (the system's when none), the chosen accent over them.</summary>
        Private Function Colores() As Color()
            Dim c As Color() = Nothing
            If Not Paletas.TryGetValue(ActiveSvgPaletteName, c) OrElse c Is Nothing Then
                If Not Skins.TryGetValue(SkinName, c) Then c = {SystemColors.Control, SystemColors.ControlText, SystemColors.Highlight}
            End If
            Return {c(0), c(1), If(_enfasis.IsEmpty, c(2), _enfasis)}
        End Function

        ''' <summary>
        ''' Forms, MDI areas, tab pages and tool strips take the background and text colours (the controls in
        ''' them take these unless they have their own); ribbons and backstage views paint their accent.
        ''' </summary>
        Private Shared Sub Pintar(c As Control, colores As Color())
            Dim tira = TryCast(c, ToolStrip)
            If tira IsNot Nothing Then
                ' The system renderer paints a tool strip with the strip's own BackColor (Control's is hidden).
                tira.RenderMode = ToolStripRenderMode.System
                tira.BackColor = colores(0)
                tira.ForeColor = colores(1)
            ElseIf TypeOf c Is Form OrElse TypeOf c Is MdiClient OrElse TypeOf c Is TabPage Then
                c.BackColor = colores(0)
                c.ForeColor = colores(1)
            End If
            For Each hijo As Control In c.Controls
                Pintar(hijo, colores)
            Next
            TryCast(c, IConEnfasis)?.PintarEnfasis(colores(2), If(colores(2).GetBrightness() > 0.6, Color.Black, Color.White))
        End Sub
    End Class

End Namespace
