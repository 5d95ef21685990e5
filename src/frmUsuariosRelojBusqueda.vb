' Shows the time-clock users from vUsuariosRelojes in a grid so the caller can pick one by
' double-clicking a row, then closes with DialogResult.OK and exposes the choice through
' ClaveReloj. The caller should set IdEmpleado before showing the form, because the double-click
' handler compares it with the employee the picked clock user already belongs to and asks for
' confirmation before taking it from someone else. Escape in the form, the grid or the search box
' closes it with Cancel.
Imports System.IO.Directory
Imports System.Security
Imports System.Security.Permissions
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraEditors
Public Class frmUsuariosRelojBusqueda

    ''' <summary>
    ''' Reset to 0 on load and set only by a double-click, so a cancelled dialog normally reports 0.
    ''' </summary>
    Private iClaveReloj As Integer
    ''' <summary>
    ''' Written only by the caller; it is the employee who will receive the picked clock user.
    ''' </summary>
    Private iIdEmpleado As Integer

    Public ReadOnly Property ClaveReloj() As Integer
        Get
            Return Me.iClaveReloj
        End Get
    End Property
    Public WriteOnly Property IdEmpleado() As Integer
        Set(ByVal value As Integer)
            Me.iIdEmpleado = value
        End Set
    End Property

    Private Sub frmUsuariosRelojBusqueda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VUsuariosRelojesTableAdapter.Fill(Me.AdminNETDataSet.vUsuariosRelojes)
        iClaveReloj = 0
        Me.SearchControl1.Focus()
    End Sub

    Private Sub GridControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.DoubleClick
        iClaveReloj = Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "ClaveReloj")
        ' The prompt below appears only when the clock user is linked to a different, positive
        ' employee id. For example, with IdEmpleado 5, a linked idempleado of 8 asks first, while
        ' 5 or 0 goes straight to OK.
        Dim r As DataRow = Globales.AdminNET.Get_Data("select idempleado,nombrelargo from empleados where sUserId=" & iClaveReloj)
        ' LLamar formulario para dar de alta una incidencia
        If CInt(r("idempleado")) <> iIdEmpleado And ((CInt(r("idempleado"))) > 0) Then
            Dim fa As DialogResult = XtraMessageBox.Show("El usuario " & iClaveReloj & " sera desasignado a " & r("nombrelargo").ToString() & System.Environment.NewLine & "¿Deseas continuar?", "Confirmación", MessageBoxButtons.YesNo)
            If fa = DialogResult.No Then
                ' Answering No leaves the form open, though iClaveReloj still holds the picked
                ' key.
                Exit Sub
            End If
        End If
        ' Setting DialogResult before Close is what lets the caller see OK and read ClaveReloj.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub frmUsuariosRelojBusqueda_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub GridControl1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GridControl1.KeyPress
        ' KeyPress gives a character, so Keys.Escape (27) is converted to a Char to match it.
        If e.KeyChar = Convert.ToChar(Keys.Escape) Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The form, the grid and the search box each handle Escape, so it cancels whichever has focus.
    ''' </summary>
    Private Sub frmUsuariosRelojBusqueda_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If

    End Sub

    Private Sub GridControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridControl1.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If

    End Sub

    Private Sub SearchControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchControl1.SelectedIndexChanged

    End Sub

    Private Sub SearchControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SearchControl1.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If
    End Sub
End Class
