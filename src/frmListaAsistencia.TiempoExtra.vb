' Extends frmListaAsistencia: a ribbon button writes the current period and date range into
' ReporteSeleccion and then opens frmReporteHE modally, closing the form disposes ListaAsistencia,
' and EstaAbierto looks for this form among the open forms by name.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting

Partial Public Class frmListaAsistencia
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub btnTExtra_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTExtra.ItemClick

        ' Clearing the table first leaves only the row inserted next, holding mIdPeriodo and its
        ' start and end dates, before frmReporteHE opens.
        AdminNET.Execute_SQL("delete from ReporteSeleccion")
        AdminNET.Execute_SQL("insert into ReporteSeleccion (IdPeriodo,FechaInicial,FechaFinal) values (" & CStr(mIdPeriodo) & ",'" & mdatFechaInicial.ToString("yyyy-dd-MM HH:mm:ss") & "','" & mdatFechaFinal.ToString("yyyy-dd-MM HH:mm:ss") & "')")

        Dim objFrmReporteHE As New frmReporteHE
        objFrmReporteHE.ShowDialog()

    End Sub

    Private Sub frmListaAsistencia_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Setting the reference to Nothing after disposing lets this check skip it on a later
        ' close.
        If ListaAsistencia IsNot Nothing Then
            ListaAsistencia.Dispose()
            ListaAsistencia = Nothing
        End If


    End Sub
    Public Function EstaAbierto()
        ' Reset on every call so the result reflects only forms open now; the loop doesn't stop at
        ' the first match.
        blnAbierto = False
        For Each objForm In Windows.Forms.Application.OpenForms

            If Trim(objForm.Name) = Trim("frmListaAsistencia") Then
                blnAbierto = True
            End If

        Next
        EstaAbierto = blnAbierto

    End Function
    Private Sub GridControl1_Click(sender As Object, e As System.EventArgs) Handles GridControl1.Click

    End Sub
End Class
