Module Module1

    ' The globals that the forms share.
    Public con As New OleDbConnection
    Public RoamingAppData As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    Public NgjyraSfondit As Color = Color.FromArgb(192, 255, 192)
    Public kushti As Integer

    ' The client that a double-click in frmModifiko hands to frmProfili.
    Public index As Integer
    Public id As Integer
    Public emer As String
    Public mbiemer As String
    Public dtp As Date
    Public paguar As Date
    Public foto As String

    ' Numbers the rows 1..n in the row headers of DataGridView1 of the open form of that name.
    Public Sub rowheader(ByVal formName As String)
        Dim grid As DataGridView = Application.OpenForms(formName).Controls("DataGridView1")
        For i As Integer = 0 To grid.Rows.Count - 1
            grid.Rows(i).HeaderCell.Value = (i + 1).ToString()
        Next
    End Sub

    Sub Main()
        Application.EnableVisualStyles()
        Dim frmMain As New Form
        frmMain.Text = "Fitness"
        frmMain.IsMdiContainer = True
        frmMain.Bounds = Screen.PrimaryScreen.WorkingArea
        frmMain.WindowState = FormWindowState.Maximized
        frmModifiko.MdiParent = frmMain
        frmModifiko.Show()
        Application.Run(frmMain)
    End Sub

End Module
