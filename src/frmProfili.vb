''' <summary>
''' Shows the client that the list form left in Module1's shared fields and writes any edits back to
''' the klient row with the shared id. Load first calls Language, so the captions and the save
''' message are in place, then fills the boxes, date pickers and photo from emer, mbiemer, dtp,
''' paguar and foto. Saving opens the shared connection, runs one positional UPDATE, closes the
''' connection and shows the message.
''' </summary>
Public Class frmProfili
    ''' <summary>
    ''' Albanian by default; Language replaces it with English before any save can show it.
    ''' </summary>
    Private mesazhiRuajtur As String = "Klienti u ruajt!"

    Private Sub frmProfili_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Language()

        Me.BackColor = NgjyraSfondit

        txtEmer.Text = emer
        txtMbiemer.Text = mbiemer
        dtpRegjistruar.Value = dtp
        dtpPaguar.Value = paguar
        PictureBox1.ImageLocation = foto

    End Sub

    Private Sub btnRuaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRuaj.Click

        Dim cmd As OleDbCommand

        con.Open()
        ' The values are bound by position, in the order of the ?s.
        cmd = New OleDbCommand("UPDATE klient SET Emer=?, Mbiemer=?, Regjistruar=?, Paguar=? WHERE id=?", con)
        cmd.Parameters.AddWithValue("@Emer", txtEmer.Text)
        cmd.Parameters.AddWithValue("@Mbiemer", txtMbiemer.Text)
        cmd.Parameters.AddWithValue("@Regjistruar", dtpRegjistruar.Value)
        cmd.Parameters.AddWithValue("@Paguar", dtpPaguar.Value)
        ' id goes last because it fills the ? of the WHERE clause, which is the fifth ?.
        cmd.Parameters.AddWithValue("@id", id)
        cmd.ExecuteNonQuery()
        con.Close()

        MsgBox(mesazhiRuajtur)

    End Sub

    Private Sub Language()

        ' Any culture name other than exactly sq-AL gets English, including plain sq and the
        ' invariant culture's empty name.
        If Threading.Thread.CurrentThread.CurrentUICulture.Name <> "sq-AL" Then
            Me.Text = "Profile"
            lblEmer.Text = "Name"
            lblMbiemer.Text = "Surname"
            lblRegjistruar.Text = "Registered"
            lblPaguar.Text = "Paid until"
            btnRuaj.Text = "SAVE"
            mesazhiRuajtur = "The client was saved!"
        End If

    End Sub

End Class
