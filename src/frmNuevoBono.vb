Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

''' <summary>
''' Alta o cambio de un bono del catalogo (BonosCatalogo). IdBono 0 da de alta un bono nuevo; al
''' guardar la forma regresa OK para que quien la abrio recargue el catalogo.
''' </summary>
Public Class frmNuevoBono

    ''' <summary>
    ''' Key of the bono being edited; it must be set before the form loads, since Load reads it, and
    ''' 0 means a new row.
    ''' </summary>
    Public Property IdBono As Integer

    Private Sub frmNuevoBono_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If IdBono = 0 Then
            Me.Text = "Nuevo bono"
            ' The key box shows the placeholder Nuevo until the insert; this form never reads
            ' txtClave back, so the text is never saved.
            txtClave.Text = "Nuevo"
            txtMonto.Text = "0.00"
            Exit Sub
        End If

        Me.Text = "Bono " & IdBono
        Dim Bono As New DataTable("Bono")
        Using Conexion As New SqlConnection(AdminNET.Conexion)
            Dim Adaptador As New SqlDataAdapter("select IdBono,Descripcion,Monto,EsFijo from BonosCatalogo where IdBono=@IdBono", Conexion)
            Adaptador.SelectCommand.Parameters.AddWithValue("@IdBono", IdBono)
            Adaptador.Fill(Bono)
        End Using
        ' If no row has this IdBono the fields keep their designer values, and a later save runs
        ' an update that matches no row.
        If Bono.Rows.Count > 0 Then
            Dim dr As DataRow = Bono.Rows(0)
            txtClave.Text = dr("IdBono").ToString
            txtDescripcion.Text = dr("Descripcion").ToString
            ' A null Monto shows as 0.00; otherwise the stored amount is shown with two decimals,
            ' e.g. 150.5 becomes 150.50.
            txtMonto.Text = If(IsDBNull(dr("Monto")), 0D, CDec(dr("Monto"))).ToString("0.00")
            ' Only a stored 1 checks the box; null or any other number leaves it clear, which
            ' matches the 1 or 0 written on save.
            chEsFijo.Checked = Not IsDBNull(dr("EsFijo")) AndAlso CInt(dr("EsFijo")) = 1
        End If
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim Descripcion As String = Trim(txtDescripcion.Text)
        If Descripcion.Length = 0 Then
            XtraMessageBox.Show("Debes indicar la descripción del bono", "Alto", MessageBoxButtons.OK)
            txtDescripcion.Focus()
            Exit Sub
        End If
        Dim Monto As Decimal
        ' TryParse uses the current culture; zero passes, while text such as -5 or abc stops the
        ' save before any connection opens.
        If Not Decimal.TryParse(Trim(txtMonto.Text), Monto) OrElse Monto < 0 Then
            XtraMessageBox.Show("Debes indicar un monto válido", "Alto", MessageBoxButtons.OK)
            txtMonto.Focus()
            Exit Sub
        End If

        Using Conexion As New SqlConnection(AdminNET.Conexion)
            Conexion.Open()
            ' Los bonos se buscan por su descripcion, por eso no puede repetirse.
            Dim Existe As New SqlCommand("select count(*) from BonosCatalogo where Descripcion=@Descripcion and IdBono<>@IdBono", Conexion)
            Existe.Parameters.AddWithValue("@Descripcion", Descripcion)
            ' Excluding the bono's own key lets an edited bono keep its description; with IdBono 0
            ' the check covers every row whose key is not 0.
            Existe.Parameters.AddWithValue("@IdBono", IdBono)
            If CInt(Existe.ExecuteScalar()) > 0 Then
                XtraMessageBox.Show("Ya existe un bono con la descripción indicada", "Alto", MessageBoxButtons.OK)
                txtDescripcion.Focus()
                Exit Sub
            End If

            Dim Comando As SqlCommand
            If IdBono = 0 Then
                Comando = New SqlCommand("insert into BonosCatalogo (Descripcion,Monto,EsFijo) values (@Descripcion,@Monto,@EsFijo)", Conexion)
            Else
                Comando = New SqlCommand("update BonosCatalogo set Descripcion=@Descripcion,Monto=@Monto,EsFijo=@EsFijo where IdBono=@IdBono", Conexion)
                Comando.Parameters.AddWithValue("@IdBono", IdBono)
            End If
            Comando.Parameters.AddWithValue("@Descripcion", Descripcion)
            Comando.Parameters.AddWithValue("@Monto", Monto)
            Comando.Parameters.AddWithValue("@EsFijo", If(chEsFijo.Checked, 1, 0))
            Comando.ExecuteNonQuery()
        End Using

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel tells the caller nothing was saved, so it has no reason to reload the catalog.
    ''' </summary>
    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
