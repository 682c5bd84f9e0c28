' Shows a lookup dialog listing the medicines whose name contains the typed text. The list is
' filled on load and re-queried on every text change. On OK, the chosen row's name and type are
' copied into labels of the active MDI child of MDIMain, which is cast to
' FormMedicinePurchaseDetails. The dialog closes on Escape, Cancel or OK, and disposes itself once
' closed.
Imports System.Windows.Forms
Namespace gp
Public Class FormMedicineList
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim sql As String = String.Empty
    ''' <summary>
    ''' Disposing on close means this instance cannot be shown again.
    ''' </summary>
    Private Sub FormMedicineList_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch Exp As Exception
        End Try
    End Sub

    Private Sub FormMedicineList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch Exp As Exception

        End Try
    End Sub

    Private Sub FormMedicineList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.txtmedicinename.Focus()
            ' Setting an already empty box raises no TextChanged, so the explicit search below is
            ' what fills the list on first load.
            Me.txtmedicinename.Text = ""
            procfindpatientdetails()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Sub procfindpatientdetails()
        Try
            Dim sqlda As New System.Data.SqlClient.SqlDataAdapter
            Dim ds As New System.Data.DataSet
            Dim Y As Integer

            Dim tabstyle As New System.Windows.Forms.DataGridTableStyle
            Dim nametextcol As New System.Windows.Forms.DataGridTextBoxColumn
            sql = "Select ID,Name,MedicineType from MedicineMast"
            sql = sql + " where  Name like "
            ' Quotes are doubled so names containing an apostrophe stay a valid literal. Typing
            ' "para" gives '%para%', matching it anywhere in Name, and an empty box matches every
            ' row.
            sql = sql + "'%" + Me.txtmedicinename.Text.Trim.Replace("'", "''") + "%'"
            sql = sql + " ORDER BY Name asc"
            ds = objsqlhelper.funselectstatement(sql, "table1")
            Me.grdpatientdetails.DataSource = ds.Tables(0)
            Me.grdpatientdetails.Columns(1).Width = 120


            ' Every column is hidden first and only Name and MedicineType are shown again, so ID
            ' stays bound but invisible.
            For Y = 0 To Me.grdpatientdetails.Columns.Count - 1
                Me.grdpatientdetails.Columns(Y).Visible = False
                Me.grdpatientdetails.Columns(Y).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            Next
            Me.grdpatientdetails.Columns("ID").HeaderText = "ID"


            Me.grdpatientdetails.Columns("Name").Visible = True
            Me.grdpatientdetails.Columns("MedicineType").Visible = True
        Catch Exp As Exception
            MessageBox.Show(Exp.Message)
        End Try
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            ' With exactly one row, it is selected before CurrentRow is read.
            If (grdpatientdetails.Rows.Count - 1 = 0) = True Then
                grdpatientdetails.Rows(0).Selected = True
            End If
            ' If there is no current row or the active child is another form type, the exception
            ' is swallowed and the dialog stays open.
            CType(MDIMain.ActiveMdiChild, FormMedicinePurchaseDetails).LabelMedicine.Text = "Name : " + Me.grdpatientdetails.Item("Name", Me.grdpatientdetails.CurrentRow.Index).Value.ToString() + " Type: " + Me.grdpatientdetails.Item("MedicineType", Me.grdpatientdetails.CurrentRow.Index).Value.ToString()
            CType(MDIMain.ActiveMdiChild, FormMedicinePurchaseDetails).Label2.Text = Me.grdpatientdetails.Item("Name", Me.grdpatientdetails.CurrentRow.Index).Value.ToString()
            CType(MDIMain.ActiveMdiChild, FormMedicinePurchaseDetails).Label4.Text = Me.grdpatientdetails.Item("MedicineType", Me.grdpatientdetails.CurrentRow.Index).Value.ToString()
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtmedicinename_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmedicinename.TextChanged
        Try
            ' Each keystroke runs a fresh database query.
            procfindpatientdetails()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
