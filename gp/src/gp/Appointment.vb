Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' The full view of the appointments between two dates, for one doctor or all, opened from the
''' appointment screen; Print puts the listed ones into appointmentprint for frmprint's appointment
''' print.
''' </summary>
Public Class Appointment
    ''' <summary>
    ''' Supplies the con connection that the doctor names, the appointment list and the print rows
    ''' all go through.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Holds the rows last fetched by loaddata; btnprint_Click copies from it rather than querying
    ''' again, so Print writes what the grid last showed.
    ''' </summary>
    Dim ds As New DataSet

    Private Sub Appointment_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Appointment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub Appointment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both pickers start on today, so the first list shows only today's appointments.
            dtpfrom.Value = Date.Today
            dtpto.Value = Date.Today
            cmbdoctor.Items.Clear()
            ' All is the first entry and means no doctor filter in loaddata; the doctor names
            ' follow in alphabetical order.
            cmbdoctor.Items.Add("All")
            Dim dad As New SqlDataAdapter("Select name from doctmast order by name", objsqlhelper.con)
            Dim dsd As New DataSet
            ' Fill opens and closes the connection itself when it is closed, so no Open is needed
            ' here.
            dad.Fill(dsd)
            For i As Integer = 0 To dsd.Tables(0).Rows.Count - 1
                cmbdoctor.Items.Add(dsd.Tables(0).Rows(i)(0).ToString)
            Next
            cmbdoctor.Text = "All"
            ' Runs only after cmbdoctor.Text is set, because loaddata reads that text to decide
            ' the doctor filter.
            loaddata()
        Catch ex As Exception
        End Try
    End Sub

    Sub loaddata()
        Try
            ' aptdate is converted with style 105 (dd-mm-yyyy), so the range compares real dates,
            ' not text: 31-12-2023 falls before 02-01-2024. The pickers' Text is passed the same
            ' way, so their display must be a form that style 105 reads. between includes both end
            ' dates.
            Dim sql As String = "select aptid as No, aptdate as Date, apttime as Time, apttime1 as AMPM, pname as PatientName, contact as Contact, doctor as Doctor, aptfor as AppointmentFor, aptstatus as Status, neworold as NewOld from appointment where CONVERT(datetime, aptdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105)"
            If cmbdoctor.Text <> "All" And cmbdoctor.Text <> "" Then sql = sql & " and doctor=@doctor"
            ' Sorted by real date and then by aptid, so one day's appointments keep aptid order.
            sql = sql & " order by CONVERT(datetime, aptdate,105), aptid"
            Dim da As New SqlDataAdapter(sql, objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@date1", dtpfrom.Text)
            da.SelectCommand.Parameters.AddWithValue("@date2", dtpto.Text)
            If cmbdoctor.Text <> "All" And cmbdoctor.Text <> "" Then da.SelectCommand.Parameters.AddWithValue("@doctor", cmbdoctor.Text)
            ' A new DataSet each time, so the grid and the total never mix rows from an earlier
            ' search.
            ds = New DataSet
            da.Fill(ds)
            dgvappointment.DataSource = ds.Tables(0)
            LabelTotal.Text = "Total : " & ds.Tables(0).Rows.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        loaddata()
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        Try
            ' Unlike Fill, ExecuteNonQuery needs an open connection.
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            ' Empties the whole table first, so the print holds only this list.
            Dim cmd As New SqlCommand("delete from appointmentprint", objsqlhelper.con)
            cmd.ExecuteNonQuery()
            For Each r As DataRow In ds.Tables(0).Rows
                cmd = New SqlCommand("insert into appointmentprint (patientname,[date],[time],aptfor,doctor) values (@patientname,@date,@time,@aptfor,@doctor)", objsqlhelper.con)
                cmd.Parameters.AddWithValue("@patientname", r("PatientName").ToString)
                cmd.Parameters.AddWithValue("@date", r("Date").ToString)
                ' Time and AM/PM are joined into one field, e.g. 10:30 and AM give "10:30 AM".
                cmd.Parameters.AddWithValue("@time", r("Time").ToString & " " & r("AMPM").ToString)
                cmd.Parameters.AddWithValue("@aptfor", r("AppointmentFor").ToString)
                cmd.Parameters.AddWithValue("@doctor", r("Doctor").ToString)
                cmd.ExecuteNonQuery()
            Next
            Dim frm As New frmprint
            frm.MdiParent = MDIMain
            frm.Dock = DockStyle.Fill
            ' Tells frmprint which report to build from the appointmentprint rows.
            frm.reporttext.Text = "appointment"
            ' Shown before this dialog closes: under Mono the print's menus take the running dialog as owner.
            frm.Show()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
