' Search-and-delete form for patient visits: the load event and each edit of the visit-number or
' name box rerun procfindpatientdetails, which fills the grid with up to 250 matches from
' View_SearchPatient and shows four of its columns. The delete button, or the picture box that
' forwards to it, runs deletepatient against the grid's current row. After a Yes/No prompt, that
' removes the visit with its prescription, receipt and inpatient rows, then clears the search and
' reloads. All database work, error logging and the background colour lookup go through the single
' objsqlhelper instance.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration
Imports gp.vellenix.Data
Namespace gp
Public Class frmdelete
    Dim objclscommonfun
    Dim objsqlhelper As New SqlHelper
    Dim sql As String = String.Empty


    ''' <summary>
    ''' Builds the search SQL from the two text boxes, runs it through funselectstatement and binds
    ''' the first table of the returned DataSet to the grid; errors are logged, not shown.
    ''' </summary>
    Public Sub procfindpatientdetails()
        Dim sqlda As New SqlDataAdapter()
        Dim dst As New DataSet()
        Dim dgstyle As New System.Windows.Forms.DataGridTableStyle
        Dim column As New System.Windows.Forms.DataGridTextBoxColumn
        Try
            dst.Clear()
            Dim str As String
            ' A typed visit number is matched exactly, e.g. "105" and "ra" give visitno='105' and
            ' PatientName like '%ra%', with no ORDER BY. An empty box gives visitno like '%',
            ' which matches any visit, listed newest visit number first.
            If txtpid.Text <> "" Then
                str = "Select top 250 * from View_SearchPatient"
                ' Doubling single quotes keeps names such as O'Neil inside the SQL literal, which
                ' becomes 'O''Neil'.
                str = str & " where  visitno='" & txtpid.Text.Trim.Replace("'", "''") & "' and "
                str = str & "PatientName like" & "'%" & txtpname.Text.Trim.Replace("'", "''") & "%'"
            Else
                str = "Select top 250 * from View_SearchPatient"
                str = str & " where  visitno like " & "'" & txtpid.Text.Trim.Replace("'", "''") & "%' and "
                str = str & "PatientName like" & "'%" & txtpname.Text.Trim.Replace("'", "''") & "%' ORDER BY visitno desc"
            End If
            dst = objsqlhelper.funselectstatement(str, "table1")
            Me.grdpatientdetails.DataSource = dst.Tables(0)
            Me.grdpatientdetails.Columns.Item(1).Width = 120

            ' Every column is hidden first, so only the four named below show, including any the
            ' view gains later.
            For i As Integer = 0 To grdpatientdetails.Columns.Count - 1
                Me.grdpatientdetails.Columns.Item(i).Visible = False
            Next i
            ' The view's own spelling: Mono looks grid columns up by name with case.
            Me.grdpatientdetails.Columns.Item("visitno").Visible = True
            Me.grdpatientdetails.Columns.Item("PatientName").Visible = True
            Me.grdpatientdetails.Columns.Item("Patientid").Visible = True
            Me.grdpatientdetails.Columns.Item("VisitDate").Visible = True

        Catch ex As Exception
            ' The message goes to the file named by the errorfile app setting; the grid keeps its
            ' previous contents.
            objsqlhelper.SaveTextToFile(ex.Message, ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub
    ''' <summary>
    ''' Fires on each keystroke in the name box, so the search reruns per character.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpname.TextChanged
        Try
            procfindpatientdetails()
        Catch ex As Exception
            objsqlhelper.SaveTextToFile(ex.Message, ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub
#Region "Delete Patient  "
    ''' <summary>
    ''' Reads both keys from the current grid row before asking, so the prompt always refers to the
    ''' row selected when the button was pressed.
    ''' </summary>
    Public Function deletepatient()
        Dim pid As String
        Dim pvisitno As String
        Try
            ' With no current row, CurrentRow is Nothing and the resulting exception is shown by
            ' the Catch below.
            pvisitno = grdpatientdetails.CurrentRow.Cells("visitno").Value.ToString
            pid = grdpatientdetails.CurrentRow.Cells("patientid").Value.ToString

            If MsgBox("Are you sure want to delete information of visit. This will delete all information of prescription, Receipt, Inpatient releated to this visit", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then

                ' VisitDetails matches the visit on id, the other tables on visitid; every delete
                ' also requires the patient id. If one call throws, the later deletes are skipped
                ' and the message is shown.
                objsqlhelper.ExecuteNonQuery(SqlHelper.strCon, "delete from VisitDetails where patientid='" & pid.Replace("'", "''") & "' and id='" & pvisitno.Replace("'", "''") & "'", Nothing, Nothing)
                objsqlhelper.ExecuteNonQuery(SqlHelper.strCon, "delete from PrescriptionDetails where patientid='" & pid.Replace("'", "''") & "' and visitid='" & pvisitno.Replace("'", "''") & "'", Nothing, Nothing)
                objsqlhelper.ExecuteNonQuery(SqlHelper.strCon, "delete from ReceiptDetails where patientid='" & pid.Replace("'", "''") & "' and visitid='" & pvisitno.Replace("'", "''") & "'", Nothing, Nothing)
                objsqlhelper.ExecuteNonQuery(SqlHelper.strCon, "delete from inpatient where patientid='" & pid.Replace("'", "''") & "' and visitid='" & pvisitno.Replace("'", "''") & "'", Nothing, Nothing)


                MsgBox("Visit Deleted successfully", MsgBoxStyle.Information, "Delete Patient")
                ' Clearing txtpid raises its TextChanged, which reruns the search as well as the
                ' explicit call below.
                txtpid.Text = ""
                txtpatientname.Text = ""
                procfindpatientdetails()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Function

#End Region

    Private Sub frmdelete_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub frmdelete_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Key code 27 is Escape, which closes the form.
        If e.KeyCode = 27 Then
            Me.Close()

        End If

    End Sub
    Private Sub frmdelete_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        procfindpatientdetails()
    End Sub
    Private Sub txtpid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpid.TextChanged
        Try
            procfindpatientdetails()
        Catch ex As Exception
            objsqlhelper.SaveTextToFile(ex.Message, ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub
    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        deletepatient()
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()

    End Sub
    Private Sub grdpatientdetails_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles grdpatientdetails.CellMouseClick
    End Sub

    Private Sub grdpatientdetails_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdpatientdetails.MouseClick

    End Sub
    Private Sub grdpatientdetails_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdpatientdetails.SelectionChanged

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
       ' btndel_Click ignores both arguments, so passing e as the sender has no effect.
       btndel_Click(e, e)
    End Sub
    Private Sub frmdelete_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Any failure, such as a missing or non-numeric setting, leaves the form unpainted without
        ' a message.
        Try
            Dim myBrush As Brush
            Dim r As Rectangle = New System.Drawing.Rectangle(0, _
            0, Me.Width, Me.Height)
            ' The end colour is the integer ARGB value stored in the language column of setting
            ' row 2, read again on every repaint.
            myBrush = New Drawing2D.LinearGradientBrush(r, Color.Beige, Color.FromArgb(CType(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0), Integer)), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(myBrush, r)
            myBrush.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdpatientdetails_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdpatientdetails.CellContentClick

    End Sub
    ''' <summary>
    ''' Runs a scalar query and returns its value as an Integer, falling back to 1 when the result
    ''' is empty or the query or conversion fails.
    ''' </summary>
    Public Function Getid(ByVal sql As String) As Integer
        Dim s As String = String.Empty

        Try

            s = objsqlhelper.ExecuteScalarValue(SqlHelper.strCon, sql)
            If s = "" Then
                Return 1
            Else
                ' The string is converted to Integer here, so a non-numeric value throws and the
                ' Catch returns 1.
                Return s
            End If
        Catch ex As Exception
            Return 1
        End Try
    End Function
End Class
End Namespace
