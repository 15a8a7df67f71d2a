' Lists the rows of the klient table from an Access database in a grid, filters them by an exact
' match on Emer or Mbiemer, and opens frmProfili for a double-clicked row. Loading first sets the
' shared connection string, then binds every row and switches texts and headers to English for any
' UI culture other than sq-AL. Each rebinding, whether on load, search or show-all, replaces the
' grid's data source, so column 5 is hidden again and rowheader is called afterwards. A
' double-click copies the row's six cells into variables declared outside this class before
' frmProfili is shown.
Imports System.Data.OleDb
Imports System.Threading

Public Class frmModifiko
    Private Sub frmModifiko_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Language()

        Dim cultureName As String


        DataGridView1.Width = Me.Width - 100
        Dim halfFormWidth As Integer = Me.Width / 2
        Dim halfTitleWidth As Integer = lblModifikoKlient.Width / 2
        lblModifikoKlient.Location = New Point(halfFormWidth - halfTitleWidth, 9)

        btnAfishojiTeGjithe.Location = New Point(DataGridView1.Width - 100, 84)

        Me.BackColor = NgjyraSfondit

        ' This must run before showitems, which opens con with this string.
        con.ConnectionString = "provider = microsoft.jet.oledb.4.0; data source = " & RoamingAppData & "\FolderData\db1.mdb"
        showitems()
        selektokerko()

        ' Column 5 stays bound but hidden, because the double-click handler still reads its value
        ' into foto.
        DataGridView1.Columns(5).Visible = False

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''        LANGUAGE               ''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        cultureName = Threading.Thread.CurrentThread.CurrentUICulture.Name



        ' The sq-AL branch is empty, so the header texts set in the designer stay in place.
        If cultureName = "sq-AL" Then



        Else

            DataGridView1.Columns(1).HeaderText = "Name"


            DataGridView1.Columns(2).HeaderText = "Surname"


            DataGridView1.Columns(3).HeaderText = "Registered"

            DataGridView1.Columns(4).HeaderText = "Paid until"

        End If


        kushti = 0
        Dim titleWidth As Integer = 244
        ' This recentres the title using a fixed width of 244, replacing the horizontal position
        ' set from the label's own width above.
        lblModifikoKlient.Left = CInt(Me.Width / 2 - titleWidth / 2)

        rowheader("frmModifiko")

        ' With more than three rows, the grid and search controls are hidden and gboxFreeLimited
        ' is shown instead; for example, a form 800 wide and 600 high with a 300 by 200 box gives
        ' x = 400 - 150 = 250 and y = 240 - 80 = 160.
        If (DataGridView1.RowCount > 3) Then

            Dim xq1 As Integer = Me.Width / 2
            Dim yq1 As Integer = gboxFreeLimited.Width / 2
            Dim finalx As Integer = xq1 - yq1

            Dim xq2 As Integer = Me.Height / 2.5
            Dim yq2 As Integer = gboxFreeLimited.Height / 2.5
            Dim finaly As Integer = xq2 - yq2
            gboxFreeLimited.Location = New Point(finalx, finaly)
            gboxFreeLimited.Visible = True

            DataGridView1.Hide()
            lblModifikoKlient.Hide()
            lblEmerOseMbiemer.Hide()
            txtKerkoF.Hide()
            btnKerko.Hide()
            lblShenim.Hide()
            btnAfishojiTeGjithe.Hide()

        End If

    End Sub

    Private Sub btnKerko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKerko.Click


        Dim strkerko As String
        strkerko = txtKerkoF.Text
        Dim dta As OleDbDataAdapter
        Dim dt As DataTable

        dt = New DataTable

        con.Open()
        ' OleDb binds ? placeholders by position, so the two parameters must be added in this
        ' order and their names are not used; the same text is compared exactly against both
        ' columns.
        dta = New OleDbDataAdapter("Select * from klient WHERE (Emer=? or Mbiemer=?) ", con)
        dta.SelectCommand.Parameters.AddWithValue("@Emer", strkerko)
        dta.SelectCommand.Parameters.AddWithValue("@Mbiemer", strkerko)
        dta.Fill(dt)
        con.Close()
        DataGridView1.DataSource = dt.DefaultView
        DataGridView1.Columns(5).Visible = False
        rowheader("frmModifiko")

    End Sub

    Private Sub btnTeGjithe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAfishojiTeGjithe.Click

        showitems()
        DataGridView1.Columns(5).Visible = False
        rowheader("frmModifiko")
    End Sub

    Private Sub showitems()

        Dim dta As OleDbDataAdapter
        Dim dt As DataTable

        dt = New DataTable
        con.Open()
        dta = New OleDbDataAdapter("Select * from klient", con)
        dta.Fill(dt)
        con.Close()
        DataGridView1.DataSource = dt.DefaultView

    End Sub

    Private Sub selektokerko()
        txtKerkoF.Select()
    End Sub

    Private Sub Language()

        If Thread.CurrentThread.CurrentUICulture.Name <> "sq-AL" Then
            Me.Text = "Modify"
            lblModifikoKlient.Text = "MODIFY CLIENT"
            lblEmerOseMbiemer.Text = "Name or Surname"
            btnKerko.Text = "SEARCH"
            btnAfishojiTeGjithe.Text = "SHOW ALL"
            lblShenim.Text = "( DOUBLE-CLICK THE CLIENT YOU WANT TO MODIFY ! )"
        End If

    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try


            index = DataGridView1.CurrentRow.Index
            ' Double-clicking the header row gives RowIndex -1, so Rows(-1) throws and the empty
            ' Catch ends the handler.
            id = DataGridView1.Rows(e.RowIndex).Cells(0).Value
            emer = DataGridView1.Rows(e.RowIndex).Cells(1).Value
            mbiemer = DataGridView1.Rows(e.RowIndex).Cells(2).Value
            dtp = DataGridView1.Rows(e.RowIndex).Cells(3).Value
            paguar = DataGridView1.Rows(e.RowIndex).Cells(4).Value
            foto = DataGridView1.Rows(e.RowIndex).Cells(5).Value

            ' If this form is an MDI container, frmProfili becomes its child. Otherwise frmProfili
            ' joins this form's own MDI parent, is sized to that parent, and this form closes.
            If Me.IsMdiContainer Then
                frmProfili.MdiParent = Me
                frmProfili.Width = Me.Width
                frmProfili.Height = Me.Height
            Else
                frmProfili.MdiParent = Me.MdiParent
                frmProfili.Height = Me.MdiParent.Height
                frmProfili.Width = Me.MdiParent.Width
                Me.Close()
            End If


            frmProfili.Show()

            rowheader("frmModifiko")
        Catch ex As Exception
        End Try
    End Sub

End Class
