Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Backs the database up to a file and restores it from one, through the server's own BACKUP
''' DATABASE and RESTORE DATABASE. Backups are .back files named after the database and the time,
''' and each is listed in backupdbinfo. The folder in databack.bak (next to the program) is where
''' MDIMain backs up on exit, through backupdbgen. Its callers close their own connections first.
''' </summary>
Public Class frmbackupandrecovery

    Private Sub frmbackupandrecovery_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmbackupandrecovery_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' databack.bak holds nothing but the folder path as text, and its existence is what ticks
    ''' chkauto. Setting Checked fires chkauto_CheckedChanged, which writes the same path back to
    ''' the file.
    ''' </summary>
    Private Sub frmbackupandrecovery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If IO.File.Exists(Application.StartupPath & "\databack.bak") Then
                txtbackuppath.Text = IO.File.ReadAllText(Application.StartupPath & "\databack.bak")
                chkauto.Checked = True
            End If
        Catch ex As Exception
        End Try
        ' Called outside the Try, so the list loads even when reading the file fails.
        loadbackups()
    End Sub

    Sub loadbackups()
        Try
            Using con As New SqlConnection(vellenix.Data.SqlHelper.strCon)
                ' Newest first by id. The aliases become the grid headers, and column 1 ("Backup
                ' file") is the one dgvbackup_CellClick copies into txtrestorepath.
                Dim da As New SqlDataAdapter("select dbname as [Database], dbbackuppath as [Backup file], actiontime as [Taken] from backupdbinfo order by id desc", con)
                Dim ds As New DataSet
                da.Fill(ds)
                dgvbackup.DataSource = ds.Tables(0)
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Backs the database of con's connection string up into folder path and returns the file
    ''' written. con itself is not used, so a disposed connection may be passed.
    ''' </summary>
    Public Function backupdbgen(ByVal path As String, ByVal con As SqlConnection) As String
        ' The database name and server come from the program's connection string, not from the con
        ' argument.
        Dim csb As New SqlConnectionStringBuilder(vellenix.Data.SqlHelper.strCon)
        ' The name is the catalog, an underscore and the current time as yyyyMMdd_HHmmss with a
        ' .back extension. Two backups in the same second get the same name, and WITH INIT then
        ' overwrites the first.
        Dim file As String = IO.Path.Combine(path.Trim, csb.InitialCatalog & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".back")
        Using cn As New SqlConnection(vellenix.Data.SqlHelper.strCon)
            cn.Open()
            ' The database name cannot be a parameter in BACKUP, so it is joined in brackets,
            ' while the file path goes as a parameter. The path is resolved by the SQL Server
            ' service on its own machine.
            Dim cmd As New SqlCommand("BACKUP DATABASE [" & csb.InitialCatalog & "] TO DISK = @file WITH INIT", cn)
            cmd.Parameters.AddWithValue("@file", file)
            cmd.ExecuteNonQuery()
            ' The password column is always written as an empty string. Server, user and database
            ' are taken from the parsed connection string.
            cmd = New SqlCommand("insert into backupdbinfo (servername,username,password,dbname,dbbackuppath,actiontime) values (@servername,@username,'',@dbname,@dbbackuppath,@actiontime)", cn)
            cmd.Parameters.AddWithValue("@servername", csb.DataSource)
            cmd.Parameters.AddWithValue("@username", csb.UserID)
            cmd.Parameters.AddWithValue("@dbname", csb.InitialCatalog)
            cmd.Parameters.AddWithValue("@dbbackuppath", file)
            ' actiontime is stored as dd-MM-yyyy text, which does not sort by date, so loadbackups
            ' orders by id instead.
            cmd.Parameters.AddWithValue("@actiontime", Now.ToString("dd-MM-yyyy HH:mm:ss"))
            cmd.ExecuteNonQuery()
        End Using
        Return file
    End Function

    Private Sub btnbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbrowse.Click
        ' An empty result leaves the current folder unchanged.
        Dim folder As String = clscommonfun.AskDirectory()
        If folder <> "" Then txtbackuppath.Text = folder
    End Sub

    ''' <summary>
    ''' Unticking with no path after a refusal fires this handler again with Checked False, which
    ''' deletes any existing databack.bak.
    ''' </summary>
    Private Sub chkauto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkauto.CheckedChanged
        Try
            If chkauto.Checked Then
                If txtbackuppath.Text.Trim = "" Then
                    MsgBox("Please select the backup folder")
                    chkauto.Checked = False
                Else
                    IO.File.WriteAllText(Application.StartupPath & "\databack.bak", txtbackuppath.Text.Trim)
                End If
            ElseIf IO.File.Exists(Application.StartupPath & "\databack.bak") Then
                IO.File.Delete(Application.StartupPath & "\databack.bak")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnbackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbackup.Click
        Try
            ' The folder must exist as seen from this machine; the server then writes the file to
            ' that path.
            If txtbackuppath.Text.Trim = "" OrElse Not IO.Directory.Exists(txtbackuppath.Text.Trim) Then
                MsgBox("Please select the backup folder")
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            Dim file As String = backupdbgen(txtbackuppath.Text, Nothing)
            ' With auto backup on, the folder just used becomes the stored one.
            If chkauto.Checked Then IO.File.WriteAllText(Application.StartupPath & "\databack.bak", txtbackuppath.Text.Trim)
            Me.Cursor = Cursors.Default
            loadbackups()
            MsgBox("Backup taken successfully: " & file, MsgBoxStyle.Information)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnbrowsefile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbrowsefile.Click
        Dim fd As New OpenFileDialog
        fd.Filter = "Backup Files|*.back|All Files|*.*"
        If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then txtrestorepath.Text = fd.FileName
    End Sub

    Private Sub dgvbackup_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvbackup.CellClick
        Try
            ' Cells(1) is the "Backup file" column, the full path written by backupdbgen.
            If e.RowIndex >= 0 Then txtrestorepath.Text = dgvbackup.Rows(e.RowIndex).Cells(1).Value.ToString
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Restores from the chosen file, over a connection to master so that none is open on the
    ''' database itself; the pooled connections of this program are dropped first.
    ''' </summary>
    Private Sub btnrestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrestore.Click
        Try
            If Not IO.File.Exists(txtrestorepath.Text.Trim) Then
                MsgBox("Please select the backup file")
                Exit Sub
            End If
            If MsgBox("The data now in the database will be replaced by the backup. Do you want to restore?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Restore") <> MsgBoxResult.Yes Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            Dim csb As New SqlConnectionStringBuilder(vellenix.Data.SqlHelper.strCon)
            Dim dbname As String = csb.InitialCatalog
            ' The restore runs from master. The database being replaced cannot be the connection's
            ' current database.
            csb.InitialCatalog = "master"
            SqlConnection.ClearAllPools()
            Using cn As New SqlConnection(csb.ConnectionString)
                cn.Open()
                ' WITH REPLACE overwrites the existing database with the backup's contents.
                Dim cmd As New SqlCommand("RESTORE DATABASE [" & dbname & "] FROM DISK = @file WITH REPLACE", cn)
                cmd.Parameters.AddWithValue("@file", txtrestorepath.Text.Trim)
                cmd.ExecuteNonQuery()
            End Using
            ' Pools are cleared again afterwards, so later commands open new connections to the
            ' restored database.
            SqlConnection.ClearAllPools()
            Me.Cursor = Cursors.Default
            ' backupdbinfo now holds the rows it had when the backup was taken, so the list is
            ' read again.
            loadbackups()
            MsgBox("Database restored successfully", MsgBoxStyle.Information)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
End Class
End Namespace
