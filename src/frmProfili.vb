Public Class frmProfili
    Private Sub frmProfili_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Language()

        Me.BackColor = NgjyraSfondit

        txtEmer.Text = emer
        txtMbiemer.Text = mbiemer
        dtpRegjistruar.Value = dtp
        dtpPaguar.Value = paguar
        PictureBox1.ImageLocation = foto

    End Sub

    Private Sub Language()

        If Threading.Thread.CurrentThread.CurrentUICulture.Name <> "sq-AL" Then
            Me.Text = "Profile"
            lblEmer.Text = "Name"
            lblMbiemer.Text = "Surname"
            lblRegjistruar.Text = "Registered"
            lblPaguar.Text = "Paid until"
        End If

    End Sub

End Class
