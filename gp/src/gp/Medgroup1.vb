' Lets the user pick a medicine from the medcinecategory table by narrowing on type and category,
' then copies the chosen name into the OPD form that is the active MDI child. When the window
' handle is created, both list boxes are filled with distinct values. Choosing a type refills the
' category list, and choosing a category loads the matching names into grd1. Clicking a data row
' writes its first cell to the OPD form's cmbmedicinename and closes this form, and Escape also
' closes it. Every query runs on the connection held by sqlhe.
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient

Namespace gp
Public Class Medgroup1

  Dim sqlhe As New vellenix.Data.SqlHelper
  ''' <summary>
  ''' Disposing on close frees the form and its controls, and any error from that is ignored.
  ''' </summary>
  Private Sub Medgroup_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    Try
      Me.Dispose()
    Catch ex As Exception
    End Try
  End Sub

  ''' <summary>
  ''' The two Try blocks are separate, so a failure loading types still lets the category list load,
  ''' and each error gets its own message box.
  ''' </summary>
  Private Sub Medgroup_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
    Try
      Dim sqlda As New SqlDataAdapter
      Dim ds As New DataSet
      Dim i As Integer
      sqlda = New SqlDataAdapter("select distinct Medicinetype from medcinecategory", sqlhe.con)
      ds.Clear()
      sqlda.Fill(ds)
      listmedtype.Items.Clear()
      For i = 0 To ds.Tables(0).Rows.Count - 1
        listmedtype.Items.Add(ds.Tables(0).Rows(i).Item(0))
      Next
    Catch ex As Exception
      MessageBox.Show(ex.Message)
    End Try
    Try
      Dim sqlda As New SqlDataAdapter
      Dim ds As New DataSet
      Dim i As Integer
      sqlda = New SqlDataAdapter("select distinct description from medcinecategory", sqlhe.con)
      ds.Clear()
      sqlda.Fill(ds)
      listdrugcat.Items.Clear()
      For i = 0 To ds.Tables(0).Rows.Count - 1
        ' Categories are shown upper-cased, so the text later passed as @description is the
        ' upper-cased form.
        listdrugcat.Items.Add(ds.Tables(0).Rows(i).Item(0).ToString.ToUpper)
      Next
    Catch ex As Exception
      MessageBox.Show(ex.Message)
    End Try
  End Sub

  Private Sub listmedtype_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listmedtype.SelectedIndexChanged
    Try
      Dim sqlda As New SqlDataAdapter
      Dim ds As New DataSet
      Dim i As Integer
      ' The selected type is passed as a parameter after Convert.ToString, which turns a missing
      ' selection into an empty string.
      sqlda = New SqlDataAdapter("select distinct description from medcinecategory where MedicineType=@MedicineType", sqlhe.con)
      sqlda.SelectCommand.Parameters.AddWithValue("@MedicineType", Convert.ToString(listmedtype.SelectedItem))
      ds.Clear()
      sqlda.Fill(ds)
      listdrugcat.Items.Clear()
      For i = 0 To ds.Tables(0).Rows.Count - 1
        listdrugcat.Items.Add(ds.Tables(0).Rows(i).Item(0).ToString.ToUpper)
      Next
    Catch ex As Exception
      MessageBox.Show(ex.Message)
    End Try
  End Sub

  Private Sub listdrugcat_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listdrugcat.SelectedIndexChanged
    Try
      Dim sqlda As New SqlDataAdapter
      Dim ds As New DataSet
      ' With no type selected, SelectedItem is Nothing, which VB's string comparison treats as
      ' equal to "", so the Else branch filters by category alone. With type "TAB" selected, both
      ' type and category are filtered.
      If Not (listmedtype.SelectedItem = "") Then
        ' Both filters match the whole value, so "ANTI" does not match "ANTIBIOTIC".
        sqlda = New SqlDataAdapter("select Name from medcinecategory where description = @description and Medicinetype = @MedicineType", sqlhe.con)
        sqlda.SelectCommand.Parameters.AddWithValue("@description", Convert.ToString(listdrugcat.SelectedItem))
        sqlda.SelectCommand.Parameters.AddWithValue("@MedicineType", Convert.ToString(listmedtype.SelectedItem))
        ds.Clear()
        sqlda.Fill(ds)
        ' The grid shows the single Name column, so cell 0 of a row holds the name read on click.
        grd1.DataSource = ds.Tables(0)
      Else
        sqlda = New SqlDataAdapter("select Name from medcinecategory where description = @description", sqlhe.con)
        sqlda.SelectCommand.Parameters.AddWithValue("@description", Convert.ToString(listdrugcat.SelectedItem))
        ds.Clear()
        sqlda.Fill(ds)
        grd1.DataSource = ds.Tables(0)
      End If
      ' The grid stays bound to the table even after the adapter and DataSet are disposed.
      sqlda.Dispose()
      ds.Dispose()
    Catch ex As Exception
      MessageBox.Show(ex.Message)
    End Try

  End Sub

  Private Sub grd1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd1.CellClick
    ' Row index -1 is the column header, which carries no medicine name.
    If e.RowIndex < 0 Then Exit Sub
    Try
      ' If the active MDI child is not an OPD form, the cast throws, the exception is caught, and
      ' this form stays open.
      CType(MDIMain.ActiveMdiChild(), OPD).cmbmedicinename.Text = grd1.CurrentRow.Cells(0).Value
      Close()
    Catch ex As Exception
    End Try
  End Sub
  ''' <summary>
  ''' Does the same as a cell click, for clicks on a cell's content.
  ''' </summary>
  Private Sub grd1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd1.CellContentClick
    If e.RowIndex < 0 Then Exit Sub
    Try
      CType(MDIMain.ActiveMdiChild(), OPD).cmbmedicinename.Text = grd1.CurrentRow.Cells(0).Value
      Close()
    Catch ex As Exception
    End Try
  End Sub

  Private Sub Medgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    Try
      ' Escape closes the form without changing the OPD form.
      If e.KeyCode = Keys.Escape Then
        Close()
      End If
    Catch ex As Exception
    End Try
  End Sub
End Class
End Namespace
