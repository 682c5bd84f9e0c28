' Lets a user attach a header image and a footer image to a chosen username, stored as bytes in
' the headerimg and footer tables and keyed by that username. On load, the form fills the user
' list from UserPermissionMast and opens the shared connection. The upload buttons then read a
' file, check whether a row already exists, and either update its image or insert a new row with
' enable set to 1. The enable and disable radio buttons and the clear buttons change the enable
' flag (clearing also nulls the image), and preview opens a separate report form.
Imports System.Data.SqlClient
Imports System.Data
Imports System.IO
Imports gp.vellenix.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Namespace gp
''' <summary>
''' Every action first requires a non-empty ComboBoxUser.Text. Only emptiness is checked, so a name
''' typed into the box that is not in the list is used as is.
''' </summary>
Public Class headerfooter
    Dim timg As New gpDataSet1
    ''' <summary>
    ''' Its connection is used by every adapter and by runquery, and Load also copies it into con.
    ''' </summary>
    Dim sqlhelper As New SqlHelper
    ''' <summary>
    ''' Starts as a new, unopened connection. Commands built in the handlers use it, so they depend
    ''' on Load having replaced it with sqlhelper.con and opened it.
    ''' </summary>
    Dim con As New SqlConnection
    Private Sub btnheader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnheader.Click
        Try
            If ComboBoxUser.Text <> "" Then
                Dim fileup As OpenFileDialog
                fileup = New OpenFileDialog()
                fileup.Multiselect = False
                fileup.Filter = "Images|*.jpg"

                If fileup.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' Loading the file as an Image makes an unreadable or non-image file throw
                    ' here, so the catch shows the message and nothing is written. The image is
                    ' disposed at once to release the file before savepic reopens it.
                    Dim photo As Image = Image.FromFile(fileup.FileName)
                    photo.Dispose()

                    Dim command As SqlCommand
                    command = New SqlCommand()
                    command.Connection = con

                    Dim da As SqlDataAdapter
                    da = New SqlDataAdapter

                    Dim ds As DataSet
                    ds = New DataSet
                    ' This existence check decides between the update and insert paths. It uses
                    ' sqlhelper.con directly rather than con.
                    da = New SqlDataAdapter("Select username from headerimg where username=@username", sqlhelper.con)
                    da.SelectCommand.Parameters.Add("username", SqlDbType.NVarChar).Value = ComboBoxUser.Text
                    ds.Clear()
                    da.Fill(ds)

                    ' The update path leaves enable untouched. For example, a header cleared with
                    ' btnclearh has enable=0, and uploading a new one updates the image while
                    ' enable stays 0 until Enable is chosen.
                    If ds.Tables(0).Rows.Count > 0 Then
                        command.CommandText = "update headerimg set header=@header where username=@username"
                        command.Parameters.Add("header", SqlDbType.Image).Value = savepic(fileup.FileName)
                        command.Parameters.Add("username", SqlDbType.NVarChar).Value = ComboBoxUser.Text
                        ' The success message appears only when exactly one row changed. If two
                        ' rows share the username, the call returns 2, the rows are still updated,
                        ' and no message is shown.
                        If command.ExecuteNonQuery() = 1 Then
                            MsgBox("Header Saved Successfully")
                        End If
                    Else
                        ' A new row always starts enabled with enable=1.
                        command.CommandText = "insert into headerimg (header,username,enable) values (@header,@username,@enable)"
                        command.Parameters.Add("header", SqlDbType.Image).Value = savepic(fileup.FileName)
                        command.Parameters.Add("username", SqlDbType.NVarChar).Value = ComboBoxUser.Text
                        command.Parameters.Add("enable", SqlDbType.Int).Value = 1
                        If command.ExecuteNonQuery() = 1 Then
                            MsgBox("Header Saved Successfully")
                        End If
                    End If
                    da.Dispose()
                    ds.Dispose()


                End If
            Else
                MessageBox.Show("Please select username first")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub btnfooter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnfooter.Click
        Try

            If ComboBoxUser.Text <> "" Then
                Dim fileup As OpenFileDialog
                fileup = New OpenFileDialog()
                fileup.Multiselect = False
                ' Unlike the header, the footer also accepts bmp files.
                fileup.Filter = "Images|*.jpg;*.bmp"

                If fileup.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim photo As Image = Image.FromFile(fileup.FileName)
                    photo.Dispose()

                    Dim command As SqlCommand
                    command = New SqlCommand()
                    command.Connection = con

                    Dim da As SqlDataAdapter
                    da = New SqlDataAdapter

                    Dim ds As DataSet
                    ds = New DataSet
                    da = New SqlDataAdapter("Select username from footer where username=@username", sqlhelper.con)
                    da.SelectCommand.Parameters.Add("username", SqlDbType.NVarChar).Value = ComboBoxUser.Text
                    ds.Clear()
                    da.Fill(ds)

                    ' The update and insert logic mirrors btnheader_Click, but against the footer
                    ' table and its footer column.
                    If ds.Tables(0).Rows.Count > 0 Then
                        command.CommandText = "update footer set footer=@footer where username=@username"
                        command.Parameters.Add("footer", SqlDbType.Image).Value = savepic(fileup.FileName)
                        command.Parameters.Add("username", SqlDbType.NVarChar).Value = ComboBoxUser.Text
                        If command.ExecuteNonQuery() = 1 Then
                            MsgBox("Footer Saved Successfully")
                        End If
                    Else
                        command.CommandText = "insert into footer (footer,username,enable) values (@footer,@username,@enable)"
                        command.Parameters.Add("footer", SqlDbType.Image).Value = savepic(fileup.FileName)
                        command.Parameters.Add("username", SqlDbType.NVarChar).Value = ComboBoxUser.Text
                        command.Parameters.Add("enable", SqlDbType.Int).Value = 1
                        If command.ExecuteNonQuery() = 1 Then
                            MsgBox("Footer Saved Successfully")
                        End If
                    End If
                    da.Dispose()
                    ds.Dispose()

                End If
            Else
                MessageBox.Show("Please select username first")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpreview.Click
        Try

            If ComboBoxUser.Text <> "" Then
                ' Opens the preview modally. The selected username is not passed here, so the
                ' preview form must read any filtering it needs on its own.
                My.Forms.FormImageReportPreview.ShowDialog()
            Else
                MessageBox.Show("Please select username")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns Nothing when the path does not exist. Otherwise it returns the image re-encoded in
    ''' its own RawFormat, so a jpg stays jpg-encoded and a bmp stays bmp.
    ''' </summary>
    Public Function savepic(ByVal fsource As String) As Byte()
        Dim data As Byte() = Nothing
        If Not (System.IO.File.Exists(fsource)) Then
            Return data
        End If
        Dim srcimg As Image = Image.FromFile(fsource)

        Dim strm As New MemoryStream
        ' RawFormat keeps the source encoding instead of converting everything to one format.
        srcimg.Save(strm, srcimg.RawFormat)
        data = strm.ToArray()
        strm.Close()
        srcimg.Dispose()
        Return data
    End Function
    Private Sub createReports()

    End Sub

    Private Sub rdbdisable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbdisable.CheckedChanged
        Try
            If ComboBoxUser.Text <> "" Then
                Try
                    Dim command As SqlCommand
                    command = New SqlCommand()
                    command.Connection = con
                    ' The single parameter is reused by both statements below, since only
                    ' CommandText changes between the two executions.
                    command.Parameters.Add("username", SqlDbType.NVarChar).Value = ComboBoxUser.Text
                    command.CommandText = "update footer set enable=0 where username=@username"
                    ' Footer rows are updated before header rows. If this call throws, the header
                    ' update never runs, and the inner catch shows the error.
                    command.ExecuteNonQuery()
                    command.CommandText = "update headerimg set enable=0 where username=@username"
                    command.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                MessageBox.Show("Please select username first")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub headerfooter_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposes the form once it closes, releasing its controls and resources.
        Me.Dispose()
    End Sub

    Private Sub headerfooter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' A failure to open the connection is ignored here. The Fill below then fails on the
            ' closed connection, and the outer catch shows that message.
            Try
                con = sqlhelper.con
                ' Opens only when the connection is closed, so a connection that sqlhelper already
                ' opened is reused as is.
                If con.State = ConnectionState.Closed Then con.Open()
            Catch ex As Exception
            End Try


            Dim da As SqlDataAdapter
            da = New SqlDataAdapter
            Dim ds As DataSet
            ds = New DataSet
            ' DISTINCT gives one entry per username even when UserPermissionMast holds several
            ' permission rows for that user.
            da = New SqlDataAdapter("Select distinct username from UserPermissionMast", sqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ' The list is cleared before refilling, so loading again does not duplicate names.
            ComboBoxUser.Items.Clear()
            Dim count As Integer
            For count = 0 To ds.Tables(0).Rows.Count - 1
                ComboBoxUser.Items.Add(ds.Tables(0).Rows(count).Item("username"))
            Next
            ds.Dispose()
            da.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub btnclearh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclearh.Click
        Try

            If ComboBoxUser.Text <> "" Then
                ' Doubling single quotes keeps a name like O'Neil inside the string literal as
                ' O''Neil. Clearing nulls the image and disables the row together, and the message
                ' appears only when runquery returns 1.
                If sqlhelper.runquery("update headerimg set header=NULL,enable=0 where username='" + ComboBoxUser.Text.Replace("'", "''") + "'") = 1 Then
                    MsgBox("Header Clear Successfuly")
                End If
            Else
                MessageBox.Show("Please select username first")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnclearf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclearf.Click
        Try

            If ComboBoxUser.Text <> "" Then
                ' This mirrors btnclearh_Click for the footer table. Any exception is caught and
                ' ignored, so a failure produces no message.
                If sqlhelper.runquery("update footer set footer=NULL,enable=0 where username='" + ComboBoxUser.Text.Replace("'", "''") + "'") = 1 Then
                    MsgBox("Footer Clear Successfuly")
                End If
            Else
                MessageBox.Show("Please select username first")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub rdbenable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbenable.CheckedChanged
        Try
            If ComboBoxUser.Text <> "" Then
                Try
                    Dim command As SqlCommand
                    command = New SqlCommand()
                    command.Connection = con
                    ' This matches rdbdisable_CheckedChanged but sets enable=1 in both tables.
                    ' Only rows that already exist for the user are affected, so nothing is
                    ' created when no image has been uploaded yet.
                    command.Parameters.Add("username", SqlDbType.NVarChar).Value = ComboBoxUser.Text
                    command.CommandText = "update footer set enable=1 where username=@username"
                    command.ExecuteNonQuery()
                    command.CommandText = "update headerimg set enable=1 where username=@username"
                    command.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Else
                MessageBox.Show("Please select username first")
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
