' Shows the appointments for today's date, narrowed to the logged-in user's default doctor when
' one is set. On load, lbldate gets today's date, filldoctor looks up the defaultdata row for the
' username shown on MDIMain and writes the doctor into lbldoctor, and fillappointment then queries
' the appointment table with both label texts as parameters and rebuilds the grid. The two labels
' are the state shared between these methods, so filldoctor must run before fillappointment.
Imports System.Data.SqlClient
Imports gp.vellenix.Data

Namespace gp
Public Class opdappointmentlist
    Private dt As String
    Private objsqlhelper As New gp.vellenix.Data.SqlHelper
    Private Sub opdappointmentlist_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub opdappointment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' fillappointment reads the date back from this label, so this label text, not a Date
            ' value, is what the aptdate parameter receives.
            lbldate.Text = CType(DateTime.Today, String)
            filldoctor()
            fillappointment()
        Catch ex As Exception


        End Try
    End Sub
    Sub filldoctor()
        Try
            Dim da As New SqlDataAdapter
                Dim ds As New DataSet
            da = New SqlDataAdapter("select * from defaultdata where username=@username", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            ds.Clear()
            da.Fill(ds)
            ' With no defaultdata row for the user, lbldoctor is set to "All", so
            ' fillappointment applies no doctor filter.
            If ds.Tables(0).Rows.Count = 0 OrElse (ds.Tables(0).Rows(0).Item("defaultdr").ToString = "All") Then
                lbldoctor.Text = "All"

            Else
                ' If the user has several defaultdata rows, only the first row returned is used.
                lbldoctor.Text = ds.Tables(0).Rows(0).Item("defaultdr").ToString

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub fillappointment()
        Try
            ' "All" selects the unfiltered query; any other label text is matched against the
            ' doctor column.
            If lbldoctor.Text = "All" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                da = New SqlDataAdapter("Select * from appointment where aptdate=@aptdate", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@aptdate", lbldate.Text)
                ds.Clear()
                da.Fill(ds)
                ' Clearing first keeps a refresh from appending a second copy of the list.
                dgvapt.Rows.Clear()
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1 Step +1
                    ' Grid row i is filled from result row i, because the grid was just cleared
                    ' and exactly one row is added per pass.
                    dgvapt.Rows.Add()
                    ' A pid of zero or below marks a patient not yet registered. For example, pid
                    ' 0 shows "New" and pid 42 shows 42.
                    If ds.Tables(0).Rows(i).Item("pid") > 0 Then
                        dgvapt.Rows.Item(i).Cells("patientid").Value = ds.Tables(0).Rows(i).Item("pid")
                    Else
                        dgvapt.Rows.Item(i).Cells("patientid").Value = "New"
                    End If
                    dgvapt.Rows.Item(i).Cells("name").Value = ds.Tables(0).Rows(i).Item("pname")
                    dgvapt.Rows.Item(i).Cells("reg").Value = ds.Tables(0).Rows(i).Item("neworold")
                    dgvapt.Rows.Item(i).Cells("status1").Value = ds.Tables(0).Rows(i).Item("aptstatus")


                Next

            ElseIf lbldoctor.Text <> "All" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                ' Same fill as the "All" branch, with the doctor from lbldoctor as an extra
                ' filter.
                da = New SqlDataAdapter("Select * from appointment where aptdate=@aptdate and doctor=@doctor", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@aptdate", lbldate.Text)
                da.SelectCommand.Parameters.AddWithValue("@doctor", lbldoctor.Text)
                ds.Clear()
                da.Fill(ds)
                dgvapt.Rows.Clear()
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1 Step +1
                    dgvapt.Rows.Add()
                    If ds.Tables(0).Rows(i).Item("pid") > 0 Then
                        dgvapt.Rows.Item(i).Cells("patientid").Value = ds.Tables(0).Rows(i).Item("pid")
                    Else
                        dgvapt.Rows.Item(i).Cells("patientid").Value = "New"
                    End If
                    dgvapt.Rows.Item(i).Cells("name").Value = ds.Tables(0).Rows(i).Item("pname")
                    dgvapt.Rows.Item(i).Cells("reg").Value = ds.Tables(0).Rows(i).Item("neworold")
                    dgvapt.Rows.Item(i).Cells("status1").Value = ds.Tables(0).Rows(i).Item("aptstatus")


                Next

            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnrefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrefresh.Click
        Try
            ' Re-queries with the date and doctor already held in the labels; filldoctor is not
            ' rerun, so the default doctor is not read again.
            fillappointment()
        Catch ex As Exception


        End Try
    End Sub

    Private Sub btncancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btncancel.Click
        ' Closing raises FormClosed, whose handler disposes the form.
        Me.Close()
    End Sub
End Class
End Namespace
