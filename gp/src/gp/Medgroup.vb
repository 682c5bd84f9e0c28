' Lets the user pick a medicine by narrowing the medcinecategory table. When the form's handle is
' created, one list is filled with the distinct medicine types and another with every distinct
' drug value. Picking a type reloads the drug list for that type only. Picking a drug fills the
' grid with matching Names, also filtered by the chosen type when one is selected. Clicking a grid
' row copies its first cell into the active OPD form's medicine name box and closes this form, and
' Escape also closes it. Every query runs on the connection held by sqlhe.
Imports gp.vellenix.Data
Imports System.Data.SqlClient

Namespace gp
Public Class Medgroup
    ''' <summary>
    ''' Shared by all handlers below, and each adapter is given sqlhe.con as its connection.
    ''' </summary>
    Dim sqlhe As New SqlHelper

    Private Sub Medgroup_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Disposing on close means a closed instance cannot be shown again.
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Medgroup_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter(("select distinct Medicinetype from medcinecategory"), sqlhe.con)
            ds.Clear()
            da.Fill(ds)
            listmedtype.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                listmedtype.Items.Add(ds.Tables(0).Rows(i).Item(0))
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' This uses a separate Try, so a failure loading medicine types still lets the drug list
        ' load, and the reverse.
        Try
            Dim da1 As New SqlDataAdapter
            Dim ds1 As New DataSet
            da1 = New SqlDataAdapter(("select distinct drug from medcinecategory"), sqlhe.con)
            ds1.Clear()
            da1.Fill(ds1)
            listdrugcat.Items.Clear()
            For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                ' Drug values are shown in upper case. That upper-cased text is what is later sent
                ' as the @drug filter when a drug is picked.
                listdrugcat.Items.Add(ds1.Tables(0).Rows(i).Item(0).ToString.ToUpper)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub listmedtype_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listmedtype.SelectedIndexChanged
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter(("select distinct drug from medcinecategory where MedicineType=@medtype"), sqlhe.con)
            ' Convert.ToString gives an empty string when no type is selected, so the query still
            ' runs rather than passing Nothing.
            da.SelectCommand.Parameters.AddWithValue("@medtype", Convert.ToString(listmedtype.SelectedItem))
            ds.Clear()
            da.Fill(ds)
            listdrugcat.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                listdrugcat.Items.Add(ds.Tables(0).Rows(i).Item(0).ToString.ToUpper)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub listdrugcat_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listdrugcat.SelectedIndexChanged
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            ' When a type is selected, names must match both the drug and the type. Otherwise only
            ' the drug filter is applied.
            If Not listmedtype.SelectedItem = "" Then
                ' Both filters match the whole value, so drug "ABC" does not match rows whose drug
                ' is "ABCD".
                da = New SqlDataAdapter(("select Name from medcinecategory where drug = @drug and Medicinetype = @medtype"), sqlhe.con)
                da.SelectCommand.Parameters.AddWithValue("@drug", Convert.ToString(listdrugcat.SelectedItem))
                da.SelectCommand.Parameters.AddWithValue("@medtype", Convert.ToString(listmedtype.SelectedItem))
                ds.Clear()
                da.Fill(ds)
                ' The grid shows the Name column, which the click handlers later read as cell 0.
                grd1.DataSource = ds.Tables(0)
            Else
                da = New SqlDataAdapter(("select Name from medcinecategory where drug = @drug"), sqlhe.con)
                da.SelectCommand.Parameters.AddWithValue("@drug", Convert.ToString(listdrugcat.SelectedItem))
                ds.Clear()
                da.Fill(ds)
                grd1.DataSource = ds.Tables(0)
            End If
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub grd1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd1.CellClick
        Try
            ' Clicks on the column header arrive with RowIndex -1 and are ignored.
            If e.RowIndex < 0 Then Exit Sub
            ' This requires the main window's active MDI child to be an OPD form. Otherwise the
            ' cast throws, the empty Catch discards the error, and Me.Close is skipped, so this
            ' form stays open.
            CType(MDIMain.ActiveMdiChild, OPD).cmbmedicinename.Text = grd1.CurrentRow.Cells(0).Value
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grd1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd1.CellContentClick
        Try
            If e.RowIndex < 0 Then Exit Sub
            ' Clicking a cell's content raises both this event and CellClick, so the same
            ' copy-and-close is written in both handlers.
            CType(MDIMain.ActiveMdiChild, OPD).cmbmedicinename.Text = grd1.CurrentRow.Cells(0).Value
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Medgroup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes without copying anything into the OPD form.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
