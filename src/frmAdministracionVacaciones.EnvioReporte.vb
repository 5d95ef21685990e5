Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraReports.UI
Imports DX_AdminRelojes.Entidades
Imports System.Data.Common
Imports System.Data.SqlClient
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
            Using mail As New MailMessage(), smtp As New SmtpClient()
                mail.From = New MailAddress(My.Settings.SMTPUsuario, "AdminNET - Movimientos", System.Text.Encoding.UTF8)

                ' Single quotes in the user name are doubled so the name stays inside the SQL
                ' literal. For example, a'b becomes a''b.
                Dim dt_users = Globales.AdminNET.Get_Data("select Correo from Usuarios where Usuario = '" & Replace(wuser, "'", "''") & "'", "Mail")

                ' Each returned row adds one recipient. If the user has no row, nothing is added
                ' and no warning is shown.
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
                        ' The warnings only inform the user. The loop and the send continue, so
                        ' the message can still reach the addresses from CorreosDCH.
                        If mail1 = Nothing Then
                            MessageBox.Show("El usuario " & wuser & " no tiene correo electronico por tal motivo no le llegara a su bandeja. Favor de registrar su correo en AdminNet")
                        Else
                            MessageBox.Show("El usuario " & wuser & " no tiene un correo valido. Favor de corregirlo en AdminNet")
                        End If
                    End If
                Next

                ' Active CorreosDCH addresses go into the same To list as the user's address. If
                ' neither query adds a recipient, SmtpClient.Send throws, and the function returns
                ' False.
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
                ' If NombreLargo is Nothing, the concatenation treats it as an empty string, so
                ' the body is just the fixed sentence.
                mail.Body = "Se envia solicitud de vacaciones para el empleado: " & NombreLargo
                mail.BodyEncoding = System.Text.Encoding.UTF8
                mail.IsBodyHtml = False
                mail.Priority = MailPriority.High

                ' The Attachment constructor opens the file at htmli. If the path does not exist,
                ' it throws here, and the catch turns that into False.
                Dim adjunto = New Mail.Attachment(htmli)
                mail.Attachments.Add(adjunto)

                ' The SMTP host, credentials, port and SSL flag are read from settings on every
                ' call. Changed settings apply to the next send.
                smtp.Host = My.Settings.SMTPServidor ' Servidor smtp.
                smtp.Credentials = New NetworkCredential(My.Settings.SMTPUsuario, My.Settings.SMTPClave) ' Correo electrónico y contraseña
                smtp.Port = My.Settings.SMTPPuerto
                smtp.EnableSsl = My.Settings.SMTPSSL

                smtp.Send(mail)
                EnviarReporte = True

                ' Disposing the attachment releases its open handle on the request file.
                adjunto.Dispose()
                mail.Attachments.Clear()
            End Using
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Arma la solicitud de vacaciones del empleado con el rango y los dias que se acaban de
    ''' registrar, la guarda como HTML en Descargas y la envia por correo con EnviarReporte.
    ''' </summary>
    Private Sub GeneraHtml()
        ' CDate throws on an empty or unparsable date box. GeneraHtml has no handler, so the
        ' exception reaches its caller, and no file is written and no mail is sent.
        Dim FechaInicial As Date = CDate(datInicial.Text)
        Dim FechaFinal As Date = CDate(datFinal.Text)
        Dim DiasSolicitados As Integer = CInt(txtTotalRequerido.Text)

        Dim Html As New StringBuilder()
        Html.AppendLine("<!DOCTYPE html>")
        Html.AppendLine("<html><head><meta charset=""utf-8""><title>Solicitud de Vacaciones</title></head>")
        Html.AppendLine("<body style=""font-family:Arial, sans-serif; font-size:13px"">")
        Html.AppendLine("<h2>Solicitud de Vacaciones</h2>")
        Html.AppendLine("<p>Fecha de solicitud: " & Now.ToString("dd/MM/yyyy HH:mm") & "</p>")
        Html.AppendLine("<table border=""1"" cellpadding=""4"" cellspacing=""0"">")
        Html.AppendLine(FilaHtml("Empleado", NombreLargo))
        Html.AppendLine(FilaHtml("No. de nómina", Nomina.ToString()))
        Html.AppendLine(FilaHtml("Puesto", Puestoe))
        Html.AppendLine(FilaHtml("Fecha de ingreso", Fingreso))
        Html.AppendLine(FilaHtml("Antigüedad", Antiguedad))
        Html.AppendLine(FilaHtml("Periodo vacacional", txtFIPeriodo.Text & " al " & txtFTPeriodo.Text))
        Html.AppendLine(FilaHtml("Vencimiento del periodo", txtFPVence.Text))
        Html.AppendLine(FilaHtml("Fecha de inicio", FechaInicial.ToString("dd/MM/yyyy")))
        Html.AppendLine(FilaHtml("Fecha de término", FechaFinal.ToString("dd/MM/yyyy")))
        Html.AppendLine(FilaHtml("Domingos", txtDomingos.Text))
        ' The Saturday count appears only when CheckButton1 is checked. Otherwise the report shows
        ' 0 whatever TextSabDesc holds.
        Html.AppendLine(FilaHtml("Sábados de descanso", If(CheckButton1.Checked, TextSabDesc.Text, "0")))
        Html.AppendLine(FilaHtml("Días festivos", txtDiasFestivos.Text))
        Html.AppendLine(FilaHtml("Días solicitados", DiasSolicitados.ToString()))
        Html.AppendLine(FilaHtml("Saldo antes de la solicitud", daysRest.ToString()))
        Html.AppendLine(FilaHtml("Saldo restante", (daysRest - DiasSolicitados).ToString()))
        Html.AppendLine(FilaHtml("Solicitado por", Main.wuser))
        Html.AppendLine("</table>")
        Html.AppendLine("<br><br><p>______________________________<br>Firma del empleado</p>")
        Html.AppendLine("<p>______________________________<br>Autoriza</p>")
        Html.AppendLine("</body></html>")

        ' The folder sits under the application's startup path and is created on first use.
        Dim Carpeta As String = System.IO.Path.Combine(Application.StartupPath, "Descargas")
        If Not System.IO.Directory.Exists(Carpeta) Then System.IO.Directory.CreateDirectory(Carpeta)
        ' The name combines Nomina with a timestamp to the second. WriteAllText replaces any
        ' existing file with the same name.
        Dim Ruta As String = System.IO.Path.Combine(Carpeta, "SolicitudVacaciones_" & Nomina & "_" & Now.ToString("yyyyMMddHHmmss") & ".html")
        ' The file is written before the send, so it remains on disk when the send fails, and the
        ' warning can point to it.
        System.IO.File.WriteAllText(Ruta, Html.ToString(), Encoding.UTF8)

        ' A False result only shows a notice. The database insert made by the caller has already
        ' happened and is kept.
        If Not EnviarReporte(Ruta) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("No se pudo enviar por correo la solicitud de vacaciones. Quedó guardada en " & Ruta, "Aviso", MessageBoxButtons.OK)
        End If
    End Sub

    Private Shared Function FilaHtml(ByVal Concepto As String, ByVal Valor As String) As String
        ' Both cells are HTML-encoded, so text such as <b> appears literally as &lt;b&gt;.
        ' If(Valor, "") turns Nothing into an empty cell.
        Return "<tr><td><b>" & WebUtility.HtmlEncode(Concepto) & "</b></td><td>" & WebUtility.HtmlEncode(If(Valor, "")) & "</td></tr>"
    End Function

End Class
