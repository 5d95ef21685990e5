Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraReports.UI
Imports DX_AdminRelojes.Entidades
Imports System.Data.Common
Imports System.Data.SqlClient
Imports Interop.zkemkeeper
Imports System.Net.Mail
Imports System.Net
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Security.Cryptography
Imports System.Text
Imports System.Runtime.InteropServices

Partial Public Class frmAdministracionVacaciones
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when Send completes; any exception, including a bad address or a missing
    ''' attachment, is caught and yields False without a message.
    ''' </summary>
    Private Function EnviarReporte(htmli) As Boolean
        EnviarReporte = False
        Dim wuser As String = Main.wuser


        Try
            Dim mail = New MailMessage()
            Dim smtp = New SmtpClient()
            mail.From = New MailAddress("avisos@correo.example", "AdminNET - Movimientos", System.Text.Encoding.UTF8)

            Dim dt_users = Globales.AdminNET.Get_Data("select Correo from Usuarios where Usuario = '" & Replace(wuser, "'", "''") & "'", "Mail")

            For Each r As DataRow In dt_users.Rows
                Dim mail1 = r.Item("Correo").ToString
                Dim index As Integer = InStr(mail1, "@")
                ' InStr is 1-based and returns 0 when "@" is absent; an empty address compares
                ' equal to Nothing and gets the missing-address warning.
                If mail1 <> Nothing And index > 0 Then
                    ' A value containing "@" can still be rejected by To.Add, which aborts the
                    ' whole send.
                    mail.To.Add(r.Item("Correo").ToString)
                Else
                    If mail1 = Nothing Then
                        MessageBox.Show("El usuario " & wuser & " no tiene correo electronico por tal motivo no le llegara a su bandeja. Favor de registrar su correo en AdminNet")
                    Else
                        MessageBox.Show("El usuario " & wuser & " no tiene un correo valido. Favor de corregirlo en AdminNet")
                    End If
                End If
            Next

            Dim dt = Globales.AdminNET.Get_Data("select Correo from CorreosDCH where activo = 1", "Mail")
            For Each r As DataRow In dt.Rows
                Dim mail1 = r.Item("Correo").ToString
                Dim index As Integer = InStr(mail1, "@")
                ' HR addresses without "@" are skipped silently, unlike the user's own address.
                If mail1 <> Nothing And index > 0 Then
                    mail.To.Add(r.Item("Correo").ToString)
                Else

                End If
            Next


            mail.SubjectEncoding = System.Text.Encoding.UTF8
            mail.Subject = "Solicitud de Vacaciones"
            mail.Body = "Se envia solicitud de vacaciones para el empleado: " & NombreLargo
            mail.BodyEncoding = System.Text.Encoding.UTF8
            mail.IsBodyHtml = False
            mail.Priority = MailPriority.High

            Dim adjunto = New Mail.Attachment(htmli)
            mail.Attachments.Add(adjunto)

            smtp.Host = "smtp.gmail.com" ' Servidor smtp.
            smtp.Credentials = New NetworkCredential("avisos@correo.example", "YOUR_SMTP_PASSWORD") ' Correo electrónico y contraseña
            smtp.Port = 587
            smtp.EnableSsl = True

            smtp.Send(mail)
            EnviarReporte = True

            ' Disposing the attachment releases its open handle on the request file.
            adjunto.Dispose()
            mail.Attachments.Clear()
        Catch ex As Exception

        End Try
    End Function

End Class
