Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Picks the medical representative for a new MR appointment from the companies' contact persons
''' (CompMast). The open MR screen gets the name, designation and company, and the company id as the
''' MR's id (mrid), under which its earlier appointments are listed.
''' </summary>
Public Class FormSelectMR
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub FormSelectMR_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close means a closed instance cannot be shown again, so callers need a new
        ' FormSelectMR each time.
        Me.Dispose()
    End Sub

    Private Sub FormSelectMR_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FormSelectMR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        getdata()
    End Sub

    Function getdata()
        Try
            Dim da As New SqlDataAdapter("select id as ID, ContactPerson, Designation, Name as Company, ContactNo from CompMast where ContactPerson like @search or Name like @search order by ContactPerson", objsqlhelper.con)
            ' Prefix match on contact person or company name. Typing "ra" sends "ra%", which
            ' matches "Ravi" or "Rajan Pharma". An empty box sends "%", which lists every row
            ' where either column is not null.
            da.SelectCommand.Parameters.AddWithValue("@search", txtsearch.Text.Trim & "%")
            Dim ds As New DataSet
            da.Fill(ds)
            ' The aliases ID and Company become the grid's column names, and btnok_Click reads
            ' cells by those names.
            dgvmr.DataSource = ds.Tables(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub txtsearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsearch.TextChanged
        ' Each keystroke runs a fresh query and rebinds the grid.
        getdata()
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            ' Every open FormMRMaster gets the selection. With none open, the picker simply
            ' closes.
            For Each f As Form In Application.OpenForms
                If TypeOf f Is FormMRMaster Then
                    Dim frm As FormMRMaster = CType(f, FormMRMaster)
                    ' With an empty grid, CurrentRow is Nothing and this line throws. The Catch
                    ' then shows the message and skips Me.Close, so the picker stays open.
                    frm.TextBoxName.Text = dgvmr.CurrentRow.Cells("ContactPerson").Value.ToString
                    frm.TextBoxDesignation.Text = dgvmr.CurrentRow.Cells("Designation").Value.ToString
                    frm.cmbcompany.Text = dgvmr.CurrentRow.Cells("Company").Value.ToString
                    frm.TextBoxMB1.Text = dgvmr.CurrentRow.Cells("ID").Value.ToString
                    frm.loadprevisous()
                End If
            Next
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvmr_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvmr.CellDoubleClick
        ' Double-clicking a cell takes the same path as OK, using the grid's current row.
        btnok_Click(sender, e)
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
