' Part of the stand-in for DevExpress WinForms: DevExpress.XtraBars.ToastNotifications (toasts shown as small windows at the screen's corner).
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Xml
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.ToastNotifications

    Public Enum ToastNotificationTemplate
        Text01
        Text02
        Text03
        Text04
        ImageAndText01
        ImageAndText02
        ImageAndText03
        ImageAndText04
        Generic
    End Enum

    Public Interface IToastNotificationProperties
        Property ID As Object
        Property Header As String
        Property Body As String
        Property Body2 As String
        Property Template As ToastNotificationTemplate
    End Interface

    Public Class ToastNotification
        Implements IToastNotificationProperties
        Public Sub New()
        End Sub
        Public Sub New(id As Object, image As Image, header As String, body As String, body2 As String, template As ToastNotificationTemplate)
            Me.ID = id
            Me.Image = image
            Me.Header = header
            Me.Body = body
            Me.Body2 = body2
            Me.Template = template
        End Sub
        Public Property ID As Object Implements IToastNotificationProperties.ID
        Public Property Header As String = "" Implements IToastNotificationProperties.Header
        Public Property Body As String = "" Implements IToastNotificationProperties.Body
        Public Property Body2 As String = "" Implements IToastNotificationProperties.Body2
        Public Property Template As ToastNotificationTemplate Implements IToastNotificationProperties.Template
        Public Property AttributionText As String = ""
        Public Property Image As Image
    End Class

    Public Class ToastNotificationEventArgs
        Inherits EventArgs
        Public Sub New(notificationID As Object)
            Me.NotificationID = notificationID
        End Sub
        Public ReadOnly Property NotificationID As Object
    End Class

    Public Delegate Sub ToastNotificationEventHandler(sender As Object, e As ToastNotificationEventArgs)

    ''' <summary>Raised when the user clicks the toast or one of its action buttons (Arguments = the action's arguments).</summary>
    Public Class ToastNotificationActivatedEventArgs
        Inherits ToastNotificationEventArgs
        Public Sub New(notificationID As Object, arguments As String)
            MyBase.New(notificationID)
            Me.Arguments = arguments
        End Sub
        Public ReadOnly Property Arguments As String
    End Class

    Public Class UpdateToastContentEventArgs
        Inherits EventArgs
        Public Sub New(notificationID As Object, toastContent As XmlDocument)
            Me.NotificationID = notificationID
            Me.ToastContent = toastContent
        End Sub
        Public ReadOnly Property NotificationID As Object
        Public ReadOnly Property ToastContent As XmlDocument
    End Class

    Public Delegate Sub UpdateToastContentEventHandler(sender As Object, e As UpdateToastContentEventArgs)

    Public Class ToastNotificationCollection
        Inherits Collection(Of IToastNotificationProperties)
        Public Sub AddRange(notificaciones As IToastNotificationProperties())
            For Each n In notificaciones
                Add(n)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' Shows notifications: builds the toast XML, lets UpdateToastContent change it, then shows a
    ''' small window with the texts and one button per action; clicks raise Activated.
    ''' </summary>
    Public Class ToastNotificationsManager
        Inherits Component
        Implements ISupportInitialize

        Public Event Activated As ToastNotificationEventHandler
        Public Event UpdateToastContent As UpdateToastContentEventHandler

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Property ApplicationId As String = ""
        Public Property ApplicationName As String = ""
        Public Property CreateApplicationShortcut As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property Notifications As New ToastNotificationCollection()

        ''' <summary>No shortcut is needed for these windows; reports success.</summary>
        Public Function TryCreateApplicationShortcut() As Boolean
            ' Always true in this stub, which creates nothing. In DevExpress this call tries to
            ' create the Start menu shortcut that system toasts need, and returns whether it
            ' succeeded.
            Return True
        End Function

        ''' <summary>Shows the registered notification with this ID.</summary>
        Public Sub ShowNotification(id As Object)
            Dim n = TryCast(id, IToastNotificationProperties)
            If n Is Nothing Then n = Notifications.FirstOrDefault(Function(x) Object.Equals(x.ID, id))
            If n IsNot Nothing Then Mostrar(n)
        End Sub

        Public Sub ShowNotification(notification As IToastNotificationProperties)
            Mostrar(notification)
        End Sub

        Private Sub Mostrar(n As IToastNotificationProperties)
            Dim doc = Contenido(n)
            RaiseEvent UpdateToastContent(Me, New UpdateToastContentEventArgs(n.ID, doc))
            ' A plain WinForms window stands in for the Windows toast that DevExpress shows
            ' through the system. So the notification never reaches the Windows notification
            ' center, and it closes when the window closes.
            Dim ventana As New VentanaAviso(doc)
            AddHandler ventana.Activado, Sub(s, argumentos) RaiseEvent Activated(Me, New ToastNotificationActivatedEventArgs(n.ID, argumentos))
            ventana.Show()
        End Sub

        ''' <summary>The toast XML: texts in a binding, as the template lays them out.</summary>
        Private Shared Function Contenido(n As IToastNotificationProperties) As XmlDocument
            Dim doc As New XmlDocument()
            Dim toast = doc.CreateElement("toast")
            doc.AppendChild(toast)
            Dim visual = doc.CreateElement("visual")
            toast.AppendChild(visual)
            Dim binding = doc.CreateElement("binding")
            binding.SetAttribute("template", If(n.Template = ToastNotificationTemplate.Generic, "ToastGeneric", "Toast" & n.Template.ToString()))
            visual.AppendChild(binding)
            Dim textos As New List(Of String)
            If n.Template <> ToastNotificationTemplate.Text01 AndAlso n.Template <> ToastNotificationTemplate.ImageAndText01 Then textos.Add(n.Header)
            textos.Add(n.Body)
            If n.Template = ToastNotificationTemplate.Generic OrElse n.Template = ToastNotificationTemplate.Text04 OrElse n.Template = ToastNotificationTemplate.ImageAndText04 Then textos.Add(n.Body2)
            If n.Template = ToastNotificationTemplate.Text01 AndAlso Not String.IsNullOrEmpty(n.Header) Then textos.Insert(0, n.Header)
            For Each t In textos
                If String.IsNullOrEmpty(t) Then Continue For
                Dim e = doc.CreateElement("text")
                e.InnerText = t
                binding.AppendChild(e)
            Next
            Dim tn = TryCast(n, ToastNotification)
            If tn IsNot Nothing AndAlso Not String.IsNullOrEmpty(tn.AttributionText) Then
                Dim e = doc.CreateElement("text")
                e.SetAttribute("placement", "attribution")
                e.InnerText = tn.AttributionText
                binding.AppendChild(e)
            End If
            Return doc
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The window of one toast, at the bottom right of the screen, for the default duration.</summary>
    Friend Class VentanaAviso
        Inherits Form

        Public Event Activado(sender As Object, argumentos As String)

        Public Sub New(doc As XmlDocument)
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ShowInTaskbar = False
            TopMost = True
            StartPosition = FormStartPosition.Manual
            Width = 360
            Text = ""
            Dim lanzar = If(doc.DocumentElement?.GetAttribute("launch"), "")
            Dim panel As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .Padding = New Padding(8)}
            Dim primero = True
            For Each t As XmlElement In doc.GetElementsByTagName("text")
                Dim l As New Label() With {.Text = t.InnerText, .AutoSize = True, .MaximumSize = New Size(330, 0)}
                If primero Then l.Font = New Font(l.Font, FontStyle.Bold)
                If t.GetAttribute("placement") = "attribution" Then l.ForeColor = SystemColors.GrayText
                AddHandler l.Click, Sub() Responder(lanzar)
                panel.Controls.Add(l)
                primero = False
            Next
            Dim botones As New FlowLayoutPanel() With {.AutoSize = True, .WrapContents = False}
            For Each a As XmlElement In doc.GetElementsByTagName("action")
                Dim argumentos = a.GetAttribute("arguments")
                ' Its buttons act on a click only: none is a tab stop, so none has the keys.
                Dim b As New Button() With {.Text = a.GetAttribute("content"), .AutoSize = True, .Name = argumentos, .TabStop = False}
                AddHandler b.Click, Sub() Responder(argumentos)
                botones.Controls.Add(b)
            Next
            If botones.Controls.Count > 0 Then panel.Controls.Add(botones)
            Controls.Add(panel)
            AddHandler panel.Click, Sub() Responder(lanzar)
            Height = Math.Min(400, panel.PreferredSize.Height + 40)
            Dim area = Screen.PrimaryScreen.WorkingArea
            Location = New Point(area.Right - Width - 8, area.Bottom - Height - 8)
            ' As the system's toasts, it hides itself after the default duration (seven seconds) unless clicked first.
            Dim reloj As New Timer With {.Interval = 7000}
            AddHandler reloj.Tick, Sub() Close()
            AddHandler FormClosed, Sub() reloj.Dispose()
            reloj.Start()
        End Sub

        ''' <summary>A toast leaves the keyboard to the window the user works in: when Mono gives it the focus, it goes straight back to the control that had it.</summary>
        Protected Overrides Sub WndProc(ByRef m As Message)
            Const WM_SETFOCUS As Integer = 7
            MyBase.WndProc(m)
            If m.Msg = WM_SETFOCUS AndAlso m.WParam <> IntPtr.Zero Then Control.FromHandle(m.WParam)?.Focus()
        End Sub

        Private Sub Responder(argumentos As String)
            Close()
            RaiseEvent Activado(Me, argumentos)
        End Sub
    End Class

End Namespace
