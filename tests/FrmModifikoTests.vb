''' <summary>
''' Drives frmModifiko and frmProfili end to end against a fresh SQLite file in a random temp
''' folder. Each test reaches NewDatabase through OpenList, which fills klient, points
''' RoamingAppData at the folder and opens the list as a maximized MDI child, as Sub Main does.
''' xUnit builds the class for each test, so every test gets its own folder and container. Dispose
''' removes both.
''' </summary>
Public Class FrmModifikoTests
    Implements IDisposable

    ''' <summary>
    ''' The folder is unique to each instance. NewDatabase creates it, and Dispose deletes it
    ''' recursively.
    ''' </summary>
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly frmMain As New Form

    Public Sub New()
        ' The forms pick their texts from this thread's UI culture, so with en-US the English
        ' captions are expected unless a test switches to sq-AL first.
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("en-US")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frmMain.Dispose()
        IO.Directory.Delete(folder, True)
    End Sub

    ' Makes db1.mdb from the schema that ships with the program, with clients 1 to count of these.
    Private Sub NewDatabase(ByVal count As Integer)
        ' count selects rows of this array, so it must stay between 0 and 4.
        Dim clients(,) As String = {{"Arben", "Hoxha"}, {"Drita", "Kola"}, {"Ilir", "Meta"}, {"Vera", "Leka"}}
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "FolderData"))
        ' SQLite creates the file on Open if it does not exist yet.
        Using db As New SqliteConnection("Data Source=" & IO.Path.Combine(folder, "FolderData", "db1.mdb"))
            db.Open()
            ' The path climbs from the test output directory to the source tree, and the script
            ' text is passed as a single command.
            Dim schema As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../src/FolderData/db1.sql")
            Call New SqliteCommand(IO.File.ReadAllText(schema), db).ExecuteNonQuery()
            For i As Integer = 0 To count - 1
                Dim cmd As New SqliteCommand("INSERT INTO klient (Emer, Mbiemer, Regjistruar, Paguar, Foto) VALUES (?, ?, ?, ?, ?)", db)
                ' For i = 1 this binds Drita, Kola, day 2 of the first and second month, and
                ' Drita.jpg. The double-click test expects exactly these values for id 2.
                For Each value As Object In New Object() {clients(i, 0), clients(i, 1), New Date(2026, 1, i + 1), New Date(2026, 2, i + 1), clients(i, 0) & ".jpg"}
                    cmd.Parameters.Add(New SqliteParameter With {.Value = value})
                Next
                cmd.ExecuteNonQuery()
            Next
        End Using
        ' The field is assigned directly, after the file exists and before OpenList creates any
        ' form.
        Fitness.Module1.RoamingAppData = folder
    End Sub

    ' Opens the list the way Sub Main does: a maximized child of a maximized MDI container.
    Private Function OpenList(ByVal count As Integer) As frmModifiko
        NewDatabase(count)
        frmMain.IsMdiContainer = True
        frmMain.Bounds = Screen.PrimaryScreen.WorkingArea
        frmMain.WindowState = FormWindowState.Maximized
        ' Uses a new instance rather than the default frmModifiko instance that Sub Main shows.
        Dim list As New frmModifiko
        list.MdiParent = frmMain
        list.Show()
        frmMain.Show()
        Return list
    End Function

    Private Shared Function Cells(ByVal grid As DataGridView, ByVal column As Integer) As String()
        ' Cells are read by position. CStr turns an empty cell into Nothing.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells(column).Value)).ToArray()
    End Function

    Private Shared Function RowHeaders(ByVal grid As DataGridView) As String()
        ' Header values are the strings that rowheader writes, numbered 1..n.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.HeaderCell.Value)).ToArray()
    End Function

    <Fact>
    Public Sub List_ShowsEveryClientNumberedInEnglish()
        Dim list As frmModifiko = OpenList(3)
        Dim grid As DataGridView = list.DataGridView1

        Assert.Equal({"Arben", "Drita", "Ilir"}, Cells(grid, 1))
        Assert.Equal({"1", "2", "3"}, RowHeaders(grid))
        Assert.False(grid.Columns(5).Visible)
        Assert.Equal({"Name", "Surname", "Registered", "Paid until"}, Enumerable.Range(1, 4).Select(Function(i) grid.Columns(i).HeaderText))
        Assert.Equal("MODIFY CLIENT", list.lblModifikoKlient.Text)
        Assert.Equal("SEARCH", list.btnKerko.Text)
        Assert.Equal(Fitness.Module1.NgjyraSfondit, list.BackColor)
        ' Focus should start in the search box.
        Assert.Same(list.txtKerkoF, list.ActiveControl)
        ' With three clients the free-version box stays hidden. The last test shows that four
        ' clients bring it up.
        Assert.False(list.gboxFreeLimited.Visible)
    End Sub

    <Fact>
    Public Sub List_KeepsAlbanianTextsAndDataHeadersUnderSqAL()
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("sq-AL")
        Dim list As frmModifiko = OpenList(3)

        Assert.Equal("MODIFIKO  KLIENT", list.lblModifikoKlient.Text)
        Assert.Equal("KERKO", list.btnKerko.Text)
        Assert.Equal({"Emer", "Mbiemer", "Regjistruar", "Paguar"}, Enumerable.Range(1, 4).Select(Function(i) list.DataGridView1.Columns(i).HeaderText))
    End Sub

    <Fact>
    Public Sub Search_ListsOnlyExactNameOrSurnameInAnyCase()
        Dim list As frmModifiko = OpenList(3)
        Dim grid As DataGridView = list.DataGridView1

        ' Upper case still finds Kola, and the row headers are numbered again from 1 for the
        ' filtered rows.
        list.txtKerkoF.Text = "KOLA"
        list.btnKerko.PerformClick()
        Assert.Equal({"Drita"}, Cells(grid, 1))
        Assert.Equal({"1"}, RowHeaders(grid))
        Assert.False(grid.Columns(5).Visible)

        ' A prefix of a surname matches nothing, so the search compares the whole value.
        list.txtKerkoF.Text = "Kol"
        list.btnKerko.PerformClick()
        Assert.Empty(Cells(grid, 1))
    End Sub

    <Fact>
    Public Sub ShowAll_ListsEveryClientAgainAfterASearch()
        Dim list As frmModifiko = OpenList(3)
        Dim grid As DataGridView = list.DataGridView1
        list.txtKerkoF.Text = "Meta"
        list.btnKerko.PerformClick()

        list.btnAfishojiTeGjithe.PerformClick()

        Assert.Equal({"Arben", "Drita", "Ilir"}, Cells(grid, 1))
        Assert.Equal({"1", "2", "3"}, RowHeaders(grid))
        Assert.False(grid.Columns(5).Visible)
    End Sub

    ''' <summary>
    ''' Together these flags reach the grid's protected method and the form's private handler
    ''' through reflection.
    ''' </summary>
    Private Const Hidden As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic

    ' A double-click on a row, as the grid raises it.
    Private Shared Sub DoubleClick(ByVal grid As DataGridView, ByVal row As Integer)
        ' Sets the current row first, as a real click would, before the event is raised.
        grid.CurrentCell = grid.Rows(row).Cells(1)
        ' Calls the grid's protected OnCellDoubleClick so that the CellDoubleClick event fires for
        ' column 1 of the given row.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Hidden).Invoke(grid, {New DataGridViewCellEventArgs(1, row)})
    End Sub

    <Fact>
    Public Sub DoubleClick_OnARowOpensItsProfileAndOnTheHeaderNothing()
        Dim list As frmModifiko = OpenList(3)

        ' Windows raises a header double-click with row -1; Mono raises none, so the form's handler gets it.
        GetType(frmModifiko).GetMethod("DataGridView1_CellDoubleClick", Hidden).Invoke(list, {list.DataGridView1, New DataGridViewCellEventArgs(1, -1)})
        ' A row index of -1 opens nothing, so the list is still the only child.
        Assert.Equal({list}, frmMain.MdiChildren)

        DoubleClick(list.DataGridView1, 1)
        ' Opening the profile closes the list, and the profile becomes the single child.
        Assert.True(list.IsDisposed)
        Dim profile As frmProfili = Assert.IsType(Of frmProfili)(Assert.Single(frmMain.MdiChildren))
        ' index holds the zero-based grid row, while id 2 comes from the database.
        Assert.Equal(1, Fitness.Module1.index)
        Assert.Equal(2, Fitness.Module1.id)
        Assert.Equal("Drita.jpg", Fitness.Module1.foto)
        Assert.Equal("Drita", profile.txtEmer.Text)
        Assert.Equal("Kola", profile.txtMbiemer.Text)
        Assert.Equal(New Date(2026, 1, 2), profile.dtpRegjistruar.Value)
        Assert.Equal(New Date(2026, 2, 2), profile.dtpPaguar.Value)
        Assert.Equal("Drita.jpg", profile.PictureBox1.ImageLocation)
        Assert.Equal("Paid until", profile.lblPaguar.Text)
    End Sub

    <Fact>
    Public Sub Save_WritesTheEditedClientToItsRowOfKlient()
        DoubleClick(OpenList(3).DataGridView1, 1)
        Dim profile As frmProfili = frmMain.MdiChildren.Single()
        profile.txtMbiemer.Text = "Kolaj"
        profile.dtpPaguar.Value = New Date(2026, 12, 31)
        ' MsgBox blocks inside btnRuaj_Click. The timer still ticks in that modal loop and closes
        ' the most recently opened form, so PerformClick can return.
        Dim closeMessage As New Timer With {.Interval = 300}
        AddHandler closeMessage.Tick, Sub()
                                          closeMessage.Stop()
                                          Application.OpenForms(Application.OpenForms.Count - 1).Close()
                                      End Sub
        closeMessage.Start()

        profile.btnRuaj.PerformClick()

        ' A fresh list rereads klient, so the change is checked in the database and not only on
        ' the profile form.
        Dim list As New frmModifiko
        list.MdiParent = frmMain
        list.Show()
        Assert.Equal({"Hoxha", "Kolaj", "Meta"}, Cells(list.DataGridView1, 2))
        Assert.Equal(New Date(2026, 12, 31), list.DataGridView1.Rows(1).Cells(4).Value)
    End Sub

    <Fact>
    Public Sub FreeVersion_WithFourClientsShowsTheBoxInsteadOfTheList()
        ' Four clients are enough to replace the list with the free-version box.
        Dim list As frmModifiko = OpenList(4)

        Assert.True(list.gboxFreeLimited.Visible)
        Assert.False(list.DataGridView1.Visible)
        Assert.False(list.txtKerkoF.Visible)
        Assert.False(list.btnKerko.Visible)
    End Sub

End Class
