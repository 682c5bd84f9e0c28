Imports System.Data
Imports System
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports gp.vellenix.Data

Namespace gp
Public Class Deletedeathcertificate
    Dim sqlhe As New SqlHelper
    ''' <summary>
    ''' Disposing here frees the form once it closes, so a closed instance cannot be shown again.
    ''' </summary>
    Private Sub Deletedeathcertificate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Deletedeathcertificate_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        sqlhe.con.Close()
    End Sub

    Private Sub Editdeathcertificate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
                Me.Dispose()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Editdeathcertificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '------------------- form load Editdeathcertificate-----------------------------------------
        Try
            ' The connection stays open for the life of the form because the delete command needs
            ' it open. Fill would open and close it itself, but ExecuteNonQuery does not. If
            ' opening fails the error is shown and the grid stays empty.
            sqlhe.con.Open()
            getdata()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Function getdata()
        '------------------- Function getdata deathcertificate------------------------
        'ds As data set to fill in dataset
        'da As sqldataadaper to fill in grid
        Try
            ' Both filters match on prefix, so an empty box becomes '%' and matches every value;
            ' at load this lists all records. Rows whose pname or deathdate is NULL never match.
            Dim da As New SqlClient.SqlDataAdapter("select id,pname as Name,resident as Resident,deathdate as DeathDate,doctor as Doctor from deathcertificate where pname like @pname + '%' and deathdate like @deathdate + '%'", sqlhe.con)
            da.SelectCommand.Parameters.AddWithValue("@pname", txtpatientname.Text)
            da.SelectCommand.Parameters.AddWithValue("@deathdate", txtdate.Text)
            Dim ds As New DataSet
            ds.Clear()
            da.Fill(ds)
            dgvpatient.DataSource = ds.Tables(0)
            ' The id column is hidden but must stay first, because the delete reads the key from
            ' Cells(0).
            dgvpatient.Columns(0).Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Each keystroke reruns the query with the current text of both boxes.
    ''' </summary>
    Private Sub txtpatientname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpatientname.TextChanged
        getdata()
    End Sub
    Private Sub txtdate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdate.TextChanged
        getdata()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '------------------- cancel button editdeathcertificate-----------------------------------------
        Try
            ' FormClosed disposes it; disposed before Close, Mono leaves the owner disabled.
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        '------------------- delete button Deletedeathcertificate-----------------------------------------
        Try
            editdata()
        Catch ex As Exception
        End Try
    End Sub
    Public Function editdata()
        '------------------- Function editdata Editdeathcertificate ------------------------
        Try
            If MsgBox("Are you sure want to delte", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Delte") = MsgBoxResult.Yes Then
                Dim sqlcmd As New SqlCommand()
                sqlcmd.CommandText = "delete from deathcertificate where id=@id"
                ' MultiSelect is off and selection is by full row, so at most one row is selected.
                ' With none selected this throws and the catch below shows the message.
                sqlcmd.Parameters.AddWithValue("@id", dgvpatient.SelectedRows(0).Cells(0).Value)
                sqlcmd.Connection = sqlhe.con
                ' Success is reported only when exactly one row went; zero rows, as when the
                ' record is already gone, shows nothing.
                If sqlcmd.ExecuteNonQuery() = 1 Then
                    MsgBox("Deleted Succesfully")
                End If
                ' Refreshes with the same filters whether or not a row was removed.
                getdata()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
    Private Sub dgvpatient_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvpatient.CellContentClick

    End Sub
End Class
End Namespace
