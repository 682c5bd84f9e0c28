Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Lists the saved X-ray certificates; Edit loads the chosen one into Formxraycertificate, the
''' screen that opened this one.
''' </summary>
Public Class Editxraycertificate
    ''' <summary>
    ''' Helper whose connection the adapter uses.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper

    Private Sub Editxraycertificate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Editxraycertificate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Editxraycertificate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With an empty name box the pattern is just "%", so every X-ray certificate is listed.
        getdetail()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from X-ray rows whose name starts with the box text, newest id first. For
    ''' example, "Ra" becomes "Ra%" and matches Ravi but not Kiran. Declared as a Function, it
    ''' returns Nothing, and callers ignore the result.
    ''' </summary>
    Function getdetail()
        Try
            ' Cleared first, so each search replaces the rows instead of adding to them.
            dgvcertificate.Rows.Clear()
            Dim da As New SqlDataAdapter("Select * from certificate where type='xray' and pname like @pname order by id desc", objshelper.con)
            da.SelectCommand.Parameters.AddWithValue("@pname", txtname.Text.Trim & "%")
            Dim ds As New DataSet
            da.Fill(ds)
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                dgvcertificate.Rows.Add()
                dgvcertificate.Rows(i).Cells("id").Value = ds.Tables(0).Rows(i).Item("id")
                dgvcertificate.Rows(i).Cells("pid").Value = ds.Tables(0).Rows(i).Item("pid")
                dgvcertificate.Rows(i).Cells("patientname").Value = ds.Tables(0).Rows(i).Item("pname")
                ' The X-ray column shows the certificate's referto value.
                dgvcertificate.Rows(i).Cells("xray").Value = ds.Tables(0).Rows(i).Item("referto")
                dgvcertificate.Rows(i).Cells("certidate").Value = ds.Tables(0).Rows(i).Item("certificatedate")
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub txtname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtname.TextChanged
        ' Every keystroke runs the query again and refills the grid.
        getdetail()
    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            ' The id is stored in edit before getdataxray is called, so the call sees the chosen
            ' certificate. With an empty grid, CurrentRow is Nothing and the message box shows the
            ' error.
            Formxraycertificate.edit = dgvcertificate.CurrentRow.Cells("id").Value.ToString
            Formxraycertificate.getdataxray()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub dgvcertificate_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvcertificate.CellDoubleClick
        ' A double-click acts on the current row, the same as Edit.
        btnedit_Click(sender, e)
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
