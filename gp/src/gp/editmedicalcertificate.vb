' Lists medical certificate records from the certificate2 table in a grid, filters them by patient
' name and id prefix, deletes the selected record, and hands the selected record to
' fitnesscertificate2 for editing. getdetail fills the grid with every record, and it runs on
' load, after a delete and on reset. The search handler repeats the same fill with LIKE filters.
' Every query uses the one objshelper.con connection. The grid's "id" cell carries the key that
' delete and edit read from the current row.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting


Namespace gp
Public Class editmedicalcertificate
    ''' <summary>
    ''' Supplies the connection for every query on this form; adapters work whether it is open or
    ''' closed, but the delete command needs it open.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    Private Sub editmedicalcertificate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the form once it closes, including when btnedit calls Me.Close after copying a
        ' record.
        Me.Dispose()
    End Sub
    Private Sub editmedicalcertificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Clearing both filter boxes keeps them in line with the unfiltered list that
            ' getdetail loads.
            txtname.Text = ""
            txtpid.Text = ""
            getdetail()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the grid, then refills it with all certificate2 rows, newest id first. Because the
    ''' grid starts empty and rows are appended in order, grid row i always matches table row i. It
    ''' returns no value.
    ''' </summary>
    Function getdetail()
        Dim da As SqlDataAdapter = New SqlDataAdapter
        Dim ds As DataSet = New DataSet
        dgvcertificate.Rows.Clear()
        da = New SqlDataAdapter("Select * from certificate2 order by id desc", objshelper.con)
        ds.Clear()
        da.Fill(ds)
        ' With no records the loop body never runs and the grid stays empty.
        For i = 0 To ds.Tables(0).Rows.Count - 1
            Me.dgvcertificate.Rows.Add()
            Me.dgvcertificate.Rows(i).Cells("patientname").Value = ds.Tables(0).Rows(i).Item("pname")
            Me.dgvcertificate.Rows(i).Cells("pid").Value = ds.Tables(0).Rows(i).Item("pid")
            Me.dgvcertificate.Rows(i).Cells("certidate").Value = ds.Tables(0).Rows(i).Item("cdate")
            Me.dgvcertificate.Rows(i).Cells("dr").Value = ds.Tables(0).Rows(i).Item("doctor")
            Me.dgvcertificate.Rows(i).Cells("id").Value = ds.Tables(0).Rows(i).Item("id")
        Next
    End Function

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        Try
            Dim cmd As SqlCommand = New SqlCommand
            Dim strsql As String = "delete from certificate2 where id=@id"
            ' The id is read before the confirmation. If no row is selected, CurrentRow is
            ' Nothing, and the resulting exception is shown by the Catch below.
            Dim idvalue As Object = dgvcertificate.CurrentRow.Cells("id").Value
            If MsgBox("Do you want to delete this certificate detail", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                cmd = New SqlCommand(strsql, objshelper.con)
                ' The list's adapter leaves the connection closed; ExecuteNonQuery needs it open.
                If objshelper.con.State = ConnectionState.Closed Then objshelper.con.Open()
                cmd.Parameters.AddWithValue("@id", idvalue)
                cmd.ExecuteNonQuery()
                MsgBox("Deleted Successfully")
                ' Reloads the full list, so any active search filter is dropped.
                getdetail()
            Else
                Me.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            ' fitnesscertificate2 gets the record id in edit before its fields are filled.
            fitnesscertificate2.edit = dgvcertificate.CurrentRow.Cells("id").Value
            Dim da As SqlDataAdapter = New SqlDataAdapter
            Dim ds As DataSet = New DataSet
            da = New SqlDataAdapter
            da = New SqlDataAdapter("Select * from certificate2 where id=@id", objshelper.con)
            da.SelectCommand.Parameters.AddWithValue("@id", dgvcertificate.CurrentRow.Cells("id").Value)
            ds.Clear()
            da.Fill(ds)

            ' Rows(0) expects the id to still exist. If the record is gone, the exception is
            ' shown, this form stays open, and edit has already been set.
            fitnesscertificate2.lblpid.Text = ds.Tables(0).Rows(0).Item("pid")
            fitnesscertificate2.txtpatient.Text = ds.Tables(0).Rows(0).Item("pname")
            fitnesscertificate2.cmbgender.Text = ds.Tables(0).Rows(0).Item("type")
            fitnesscertificate2.txtage.Text = ds.Tables(0).Rows(0).Item("age")
            fitnesscertificate2.dtcdate.Text = ds.Tables(0).Rows(0).Item("cdate")
            fitnesscertificate2.txttime.Text = ds.Tables(0).Rows(0).Item("time")
            fitnesscertificate2.txtmark.Text = ds.Tables(0).Rows(0).Item("mark")
            fitnesscertificate2.txtheight.Text = ds.Tables(0).Rows(0).Item("ht")
            fitnesscertificate2.txtweight.Text = ds.Tables(0).Rows(0).Item("wt")
            fitnesscertificate2.txtbmi.Text = ds.Tables(0).Rows(0).Item("bmi")
            fitnesscertificate2.txtpulse.Text = ds.Tables(0).Rows(0).Item("pulse")
            fitnesscertificate2.txtbp.Text = ds.Tables(0).Rows(0).Item("bp")
            fitnesscertificate2.cmbblood.Text = ds.Tables(0).Rows(0).Item("blood")
            fitnesscertificate2.cmbdoctor.Text = ds.Tables(0).Rows(0).Item("doctor")
            ' Closing only happens after every field has been copied, so a failed copy leaves this
            ' form open.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim da As SqlDataAdapter = New SqlDataAdapter
            Dim ds As DataSet = New DataSet
            dgvcertificate.Rows.Clear()
            ' Both filters match by prefix. For example, a name of "Ra" becomes "Ra%" and matches
            ' "Ravi" and "Rahul". An empty box becomes "%", which matches any non-null value.
            ' Unlike getdetail, this query has no ordering.
            da = New SqlDataAdapter("Select * from certificate2 where pname like @pname and pid like @pid", objshelper.con)
            da.SelectCommand.Parameters.AddWithValue("@pname", txtname.Text.Trim & "%")
            da.SelectCommand.Parameters.AddWithValue("@pid", txtpid.Text.Trim & "%")
            ds.Clear()
            da.Fill(ds)
            For i = 0 To ds.Tables(0).Rows.Count - 1
                Me.dgvcertificate.Rows.Add()
                Me.dgvcertificate.Rows(i).Cells("patientname").Value = ds.Tables(0).Rows(i).Item("pname")
                Me.dgvcertificate.Rows(i).Cells("pid").Value = ds.Tables(0).Rows(i).Item("pid")
                Me.dgvcertificate.Rows(i).Cells("certidate").Value = ds.Tables(0).Rows(i).Item("cdate")
                Me.dgvcertificate.Rows(i).Cells("dr").Value = ds.Tables(0).Rows(i).Item("doctor")
                Me.dgvcertificate.Rows(i).Cells("id").Value = ds.Tables(0).Rows(i).Item("id")
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            txtname.Text = ""
            txtpid.Text = ""
            ' Resets the filters and shows the full list again; any error here is ignored without
            ' a message.
            getdetail()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
