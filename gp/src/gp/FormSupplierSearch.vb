' Lets the user search the CompMast table by name and sends the chosen row's id and Name to
' another open form. The grid is filled on load and again after every edit of the name box, and
' each time it is rebound to a fresh query result. The OK button copies the current row's id and
' Name into the active MDI child, and the caller's value in which decides which form that is.
' Escape and Cancel close the dialog without writing anything.
Imports System.Data.Sql
Imports gp.vellenix.Data
Namespace gp
Public Class FormSupplierSearch
    Dim objclscommonfun
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim sql As String = String.Empty
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' which picks the target form on OK: "purchase" or "account". Any other value makes OK just
    ''' close the dialog.
    ''' </summary>
    Public edit As String, which As String
    Private Sub FormSupplierSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If (e.KeyCode = Keys.Escape) Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FormSupplierSearch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            txtcompanyname.Focus()
            txtcompanyname.Text = ""
            ' The box was just emptied, so the pattern becomes '%%' and the first load lists every
            ' CompMast row.
            procfindpatientdetails()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub procfindpatientdetails()
        Try
            Dim SDAgrdpatient As New SqlClient.SqlDataAdapter
            Dim dtgrdpatient As New DataSet
            Dim sql As String
            Dim grdyear As New DataGridTableStyle
            Dim grdTxtyear As New DataGridTextBoxColumn
            sql = "Select * from CompMast"
            sql += " where  Name like "
            ' Single quotes are doubled so they stay inside the literal, so typing ab'c gives
            ' '%ab''c%'.
            sql += "'%" + Me.txtcompanyname.Text.Trim.Replace("'", "''") + "%'"
            sql += " ORDER BY Name asc"
            dtgrdpatient = objsqlhelper.funselectstatement(sql, "table1")
            grdpatientdetails.DataSource = dtgrdpatient.Tables(0)
            grdpatientdetails.Columns(1).Width = 120
            ' Every column is hidden first and only the six named below are shown again, so any
            ' other CompMast column stays out of view.
            For i As Integer = 0 To grdpatientdetails.Columns.Count - 1
                grdpatientdetails.Columns(i).Visible = False
                grdpatientdetails.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next
            ' CompMast's own spelling: Mono looks grid columns up by name with case.
            grdpatientdetails.Columns("id").Visible = True
            grdpatientdetails.Columns("id").HeaderText = "ID"
            grdpatientdetails.Columns("Name").Visible = True
            grdpatientdetails.Columns("ContactPerson").Visible = True
            grdpatientdetails.Columns("ContactNo").Visible = True
            grdpatientdetails.Columns("Address").Visible = True
            grdpatientdetails.Columns("City").Visible = True
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            ' When Rows.Count is 1, row 0 is marked selected before the values are read.
            If grdpatientdetails.Rows.Count - 1 = 0 Then
                grdpatientdetails.Rows(0).Selected = True
            End If
            If which = "purchase" Then
                ' Values come from CurrentRow, the grid's focused row. If the cast or the read
                ' throws, Catch skips Me.Close and the dialog stays open.
                CType(MDIMain.ActiveMdiChild(), medicinepurchaseform).LabelSupplierid.Text() = grdpatientdetails.Item("id", grdpatientdetails.CurrentRow.Index).Value.ToString()
                CType(MDIMain.ActiveMdiChild(), medicinepurchaseform).TextBoxSupplierName.Text() = grdpatientdetails.Item("Name", grdpatientdetails.CurrentRow.Index).Value.ToString()

            ElseIf which = "account" Then
                CType(MDIMain.ActiveMdiChild(), FormPurchaseAccount).LabelSupplierid.Text() = grdpatientdetails.Item("id", grdpatientdetails.CurrentRow.Index).Value.ToString()
                CType(MDIMain.ActiveMdiChild(), FormPurchaseAccount).TextBoxSupplierName.Text() = grdpatientdetails.Item("Name", grdpatientdetails.CurrentRow.Index).Value.ToString()

            End If

            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtcompanyname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcompanyname.TextChanged
        Try
            ' Each keystroke reruns the whole query and rebinds the grid.
            procfindpatientdetails()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
