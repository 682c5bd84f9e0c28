' A Windows Forms screen for recording a patient's vaccinations in two grids. dgvvaccine lists
' doses given, each with a date and the patient's age in years, months and days, and is stored in
' the vaccination table. grdvaccine holds schedule rows (vaccine, due date, given date, weight,
' status, age, id) stored in VaccineDetails. Every query runs on the one connection in objshelper,
' which is opened on load and closed when the form closes. Saving goes through btnsave_Click,
' which picks between a delete-and-reinsert path and a first-time insert path, and the edit
' loaders refill both grids for the patient id in searchid.
Imports gp.vellenix.Data
Namespace gp
Public Class Vaccine
    ''' <summary>
    ''' Owns the connection that every adapter and command on this form uses, and its getdata call
    ''' is used here to read single values.
    ''' </summary>
    Private objshelper As New SqlHelper
    Public whichids As String
    Private vcount As Integer = 0
    ''' <summary>
    ''' Patient id used as the filter by editvacine and editvaccine2, so it must be assigned before
    ''' either is called.
    ''' </summary>
    Public searchid As String
    ''' <summary>
    ''' Holds the Age object last computed by ageautocalculate, whose Years, Months and Days fill
    ''' the three age boxes.
    ''' </summary>
    Public fage As Age

    ''' <summary>
    ''' Closes the shared connection only if it is not already closed, so a second close is avoided,
    ''' and then disposes the form.
    ''' </summary>
    Private Sub Vaccine_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If objshelper.con.State <> ConnectionState.Closed Then
            objshelper.con.Close()
        End If
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Keyboard shortcuts: Escape closes, F1 saves and F2 searches; the key args are passed as
    ''' sender because neither click handler reads its sender.
    ''' </summary>
    Private Sub Vaccine_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.F1 Then
            btnsave_Click(e, e)
        End If
        If e.KeyCode = Keys.F2 Then
            btnsearch_Click(e, e)
        End If
    End Sub
    Private Sub Vaccine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One connection on objshelper is opened here and shared by every query on this form. It
        ' is closed when the form closes.
        If objshelper.con.State = ConnectionState.Closed Then
            objshelper.con.Open()
        End If
        Try
            ' Both grids are emptied before anything is loaded, because the loaders below write to
            ' rows by index starting at zero.
            grdvaccine.Rows.Clear()
            dgvvaccine.Rows.Clear()
            vaccindata()

            ' Both pickers are reset to today; bthpatient holds the real birth date only after a
            ' patient is picked. By Value: Mono's picker reads Text only in its own display format, not a date's text with its time.
            vaccinedate.Value = Date.Now
            bthpatient.Value = Date.Now
            txtvdays.Text = ""
            txtvmonths.Text = ""
            txtvyrs.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Vaccine_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim secondColor As Color
            Dim brush As System.Drawing.Drawing2D.LinearGradientBrush
            Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
            ' The second gradient colour is an ARGB integer read from the setting row with id 2.
            ' If that value cannot be read or converted, the catch skips painting and the default
            ' background stays.
            secondColor = Color.FromArgb(objshelper.getdata("Select language from setting where id=2", "language", 0, 0))
            brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, Color.Beige, secondColor, System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(brush, rect)
            ' A new brush is created on every paint, so it is disposed here to release its GDI
            ' resources.
            brush.Dispose()
        Catch ex As Exception

        End Try
    End Sub

#Region "vaccine grid funtions"
    ''' <summary>
    ''' Builds one schedule row per vaccine in VaccineMast, in order of days from birth. Each due
    ''' date is the birth date plus that day count; for example, a birth date of 01/01/2020 and 42
    ''' days gives 12/02/2020. The grid must be empty first, since values go to Rows(i) while Add
    ''' appends to the end.
    ''' </summary>
    Public Function loadvacine()
        Try
            Dim ada As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            ada = New SqlClient.SqlDataAdapter("select * from VaccineMast order by SchedayfromBrithday ASC", objshelper.con)
            ds.Clear()
            ada.Fill(ds)
            For i = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                grdvaccine.Rows.Add()
                grdvaccine.Rows(i).Cells("vaccinename").Value = ds.Tables(0).Rows(i).Item("name")
                grdvaccine.Rows(i).Cells("dueon").Value = bthpatient.Value.Date.AddDays(ds.Tables(0).Rows(i).Item("SchedayfromBrithday")).Date.ToString("dd/MM/yyyy")

            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Function
    
#End Region

#Region "Save function"
    ''' <summary>
    ''' Inserts one VaccineDetails row per grid row with visitid fixed at 1. Prefixing with "" turns
    ''' an empty cell into an empty string instead of Nothing. Each row is a separate command with
    ''' no transaction, so rows inserted before a failure stay. The error is rethrown so
    ''' btnsave_Click can show it.
    ''' </summary>
    Public Function savevaccine()
        Try
            Dim com As New SqlClient.SqlCommand
            Dim str As String
            ' Stops at RowCount - 2 to leave out the grid's last row, the blank entry row when the
            ' grid allows adding rows.
            For i = 0 To grdvaccine.RowCount - 2 Step 1
                str = "INSERT INTO [VaccineDetails]([Patientid],[visitid],[Age],[Vaccine],[DueOn],[GivenOn],[Weight],[status])" & _
                "VALUES(@Patientid,1,@Age,@Vaccine,@DueOn,@GivenOn,@Weight,@status)"
                com = New SqlClient.SqlCommand(str, objshelper.con)
                com.Parameters.AddWithValue("@Patientid", patientid.Text)
                com.Parameters.AddWithValue("@Age", "" & grdvaccine.Rows(i).Cells("Age").Value)
                com.Parameters.AddWithValue("@Vaccine", "" & grdvaccine.Rows(i).Cells("vaccinename").Value)
                com.Parameters.AddWithValue("@DueOn", "" & grdvaccine.Rows(i).Cells("dueon").Value)
                com.Parameters.AddWithValue("@GivenOn", "" & grdvaccine.Rows(i).Cells("Givenon").Value)
                com.Parameters.AddWithValue("@Weight", "" & grdvaccine.Rows(i).Cells("weight").Value)
                com.Parameters.AddWithValue("@status", "" & grdvaccine.Rows(i).Cells("status").Value)
                com.ExecuteNonQuery()
            Next
        Catch ex As Exception
            Throw
        End Try
    End Function

#End Region

#Region "CalculateAge"
    Public Sub ageautocalculate()
        Try
            Dim dt1 As Date
            Dim dt2 As Date
            ' Round-tripping through ToShortDateString drops the time part, so the age counts
            ' whole days from the birth date to today.
            dt1 = bthpatient.Value.ToShortDateString
            dt2 = Now().ToShortDateString
            ' Any conversion or Age failure is swallowed, leaving the three age boxes as they
            ' were.
            fage = New Age(dt1, dt2)
            txtvyrs.Text = fage.Years
            txtvmonths.Text = fage.Months
            txtvdays.Text = fage.Days
        Catch ex As Exception

        End Try
    End Sub
#End Region

    Private Sub btnsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsearch.Click
        Try
            ' Opens the search dialog modally through its default form instance.
            Search_Vaccine.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Requires a patient id. If vaccination rows already exist for it, they are all deleted and
    ''' rewritten from dgvvaccine, and VaccineDetails is not touched. Otherwise both tables are
    ''' inserted. For example, a patient with three saved doses and two grid rows ends with exactly
    ''' two vaccination rows. The success message appears only if no step threw.
    ''' </summary>
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            If patientid.Text <> "" Then
                Dim ada As New SqlClient.SqlDataAdapter
                Dim ds As New DataSet
                ada = New SqlClient.SqlDataAdapter("select pid from vaccination where pid=@pid", objshelper.con)
                ada.SelectCommand.Parameters.AddWithValue("@pid", patientid.Text)
                ds.Clear()
                ada.Fill(ds)
                If ds.Tables(0).Rows.Count > 0 Then
                    Dim com As New SqlClient.SqlCommand
                    Dim str As String
                    str = "delete from vaccination where pid=@pid"
                    com = New SqlClient.SqlCommand(str, objshelper.con)
                    com.Parameters.AddWithValue("@pid", patientid.Text)
                    com.ExecuteNonQuery()
                    savevaccination()
                Else
                    savevaccination()
                    savevaccine()
                End If
                MsgBox("Vaccine Detail Saved Successfully", MsgBoxStyle.Information, "Vaccine")
            Else
                MsgBox("Please select patient", MsgBoxStyle.Critical, "Vaccine")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Vaccine")
        End Try
    End Sub
    ''' <summary>
    ''' Writes every row of dgvvaccine to vaccination under the current patient id and name, reading
    ''' the cells by column name. Empty cells become empty strings, and any error is rethrown to the
    ''' save handler.
    ''' </summary>
    Public Sub savevaccination()
        Try
            Dim com As New SqlClient.SqlCommand
            Dim str As String
            For i = 0 To dgvvaccine.Rows.Count - 1 Step 1
                str = "insert into vaccination (pid,patientname,vaccine,vdate,yrs,months,days) values (@pid,@patientname,@vaccine,@vdate,@yrs,@months,@days)"
                com = New SqlClient.SqlCommand(str, objshelper.con)
                com.Parameters.AddWithValue("@pid", patientid.Text)
                com.Parameters.AddWithValue("@patientname", patienname.Text)
                com.Parameters.AddWithValue("@vaccine", "" & dgvvaccine.Rows(i).Cells("vname").Value)
                com.Parameters.AddWithValue("@vdate", "" & dgvvaccine.Rows(i).Cells("vdate").Value)
                com.Parameters.AddWithValue("@yrs", "" & dgvvaccine.Rows(i).Cells("yrs").Value)
                com.Parameters.AddWithValue("@months", "" & dgvvaccine.Rows(i).Cells("month").Value)
                com.Parameters.AddWithValue("@days", "" & dgvvaccine.Rows(i).Cells("days").Value)
                com.ExecuteNonQuery()
            Next
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Reloads grdvaccine from VaccineDetails for searchid. The first row supplies the patient id
    ''' and visit number, and the name is looked up in patientmast by that id. If no rows match,
    ''' Rows(0) throws and the catch leaves the grid cleared.
    ''' </summary>
    Public Function editvacine()
        Try
            grdvaccine.Rows.Clear()
            Dim ada As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            ada = New SqlClient.SqlDataAdapter("select * from Vaccinedetails where patientid=@patientid", objshelper.con)
            ada.SelectCommand.Parameters.AddWithValue("@patientid", searchid)
            ds.Clear()
            ada.Fill(ds)

            patientid.Text = ds.Tables(0).Rows(0).Item("patientid")
            patienname.Text = objshelper.getdata("select Patientname from patientmast where id=" & patientid.Text, "patientname", 0, 0)
            visitno.Text = ds.Tables(0).Rows(0).Item("visitid")
            For i = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                grdvaccine.Rows.Add()
                grdvaccine.Rows(i).Cells("vaccinename").Value = ds.Tables(0).Rows(i).Item("vaccine")
                grdvaccine.Rows(i).Cells("dueon").Value = ds.Tables(0).Rows(i).Item("Dueon")
                grdvaccine.Rows(i).Cells("Givenon").Value = ds.Tables(0).Rows(i).Item("Givenon")
                grdvaccine.Rows(i).Cells("Weight").Value = ds.Tables(0).Rows(i).Item("weight")
                ' Status is stored as text: an empty value or "False" unticks the cell, and any
                ' other value ticks it.
                If ds.Tables(0).Rows(i).Item("status") = "" Or ds.Tables(0).Rows(i).Item("status") = "False" Then
                    grdvaccine.Rows(i).Cells("status").Value = False
                Else
                    grdvaccine.Rows(i).Cells("status").Value = True
                End If
                grdvaccine.Rows(i).Cells("Age").Value = ds.Tables(0).Rows(i).Item("Age")
                ' The hidden id is kept so that updatevaccine can target each row by primary key.
                grdvaccine.Rows(i).Cells("id").Value = ds.Tables(0).Rows(i).Item("id")
            Next
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Refills dgvvaccine from vaccination for searchid. ToString turns database nulls into empty
    ''' strings before they reach the cells.
    ''' </summary>
    Public Sub editvaccine2()
        Try
            dgvvaccine.Rows.Clear()
            Dim ada As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            ada = New SqlClient.SqlDataAdapter("select pid,patientname,vaccine,vdate,yrs,months,days from vaccination where pid=@pid", objshelper.con)
            ada.SelectCommand.Parameters.AddWithValue("@pid", searchid)
            ds.Clear()
            ada.Fill(ds)
            patientid.Text = ds.Tables(0).Rows(0).Item("pid")
            patienname.Text = objshelper.getdata("select Patientname from patientmast where id=" & patientid.Text, "patientname", 0, 0)
            For i = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                dgvvaccine.Rows.Add()
                dgvvaccine.Rows(i).Cells("vname").Value = ds.Tables(0).Rows(i).Item("vaccine").ToString
                dgvvaccine.Rows(i).Cells("vdate").Value = ds.Tables(0).Rows(i).Item("vdate").ToString
                dgvvaccine.Rows(i).Cells("yrs").Value = ds.Tables(0).Rows(i).Item("yrs").ToString
                dgvvaccine.Rows(i).Cells("month").Value = ds.Tables(0).Rows(i).Item("months").ToString
                dgvvaccine.Rows(i).Cells("days").Value = ds.Tables(0).Rows(i).Item("days").ToString
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Updates each VaccineDetails row by its id cell, again leaving out the last grid row. Errors
    ''' are swallowed, so a failed update gives no message.
    ''' </summary>
    Public Function updatevaccine()
        Try

            Dim com As New SqlClient.SqlCommand
            Dim str As String
            For i = 0 To grdvaccine.RowCount - 2 Step 1
                str = "UPDATE [VaccineDetails] SET [Patientid] = @Patientid,[visitid] = @visitid,[Age] = @Age,[Vaccine] = @Vaccine" & _
                             ",[DueOn] = @DueOn,[GivenOn] = @GivenOn,[Weight] = @Weight,[status] = @status WHERE id = @id"
                com = New SqlClient.SqlCommand(str, objshelper.con)
                com.Parameters.AddWithValue("@Patientid", patientid.Text)
                com.Parameters.AddWithValue("@visitid", visitno.Text)
                com.Parameters.AddWithValue("@Age", "" & grdvaccine.Rows(i).Cells("Age").Value)
                com.Parameters.AddWithValue("@Vaccine", "" & grdvaccine.Rows(i).Cells("vaccinename").Value)
                com.Parameters.AddWithValue("@DueOn", "" & grdvaccine.Rows(i).Cells("Dueon").Value)
                com.Parameters.AddWithValue("@GivenOn", "" & grdvaccine.Rows(i).Cells("givenon").Value)
                com.Parameters.AddWithValue("@Weight", "" & grdvaccine.Rows(i).Cells("weight").Value)
                com.Parameters.AddWithValue("@status", "" & grdvaccine.Rows(i).Cells("status").Value)
                com.Parameters.AddWithValue("@id", "" & grdvaccine.Rows(i).Cells("id").Value)
                com.ExecuteNonQuery()
            Next
        Catch ex As Exception

        End Try
    End Function
    Public Function patientexist() As Boolean
        ' The name is matched exactly, with single quotes doubled so it stays inside the SQL
        ' string literal. A blank result means no patient matched, so the user is told and False
        ' is returned.
        If objshelper.getdata("select patientname from patientmast where patientname='" & patienname.Text.Replace("'", "''") & "'", "patientname", 0, 0) = "" Then
            MsgBox("Please Save information of Patient first and after save vaccine detail", MsgBoxStyle.Information)
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Opens the print form as a full-size MDI child only for a patient found by name. It passes
    ''' the patient id in Label1 and "vaccine" as the report key.
    ''' </summary>
    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        Try
            If patientexist() Then
                Dim f As New frmprint
                f.MdiParent = MDIMain
                f.Dock = DockStyle.Fill
                f.Label1.Text = patientid.Text
                f.reporttext.Text = "vaccine"
                f.Show()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Try
            Dim result As MsgBoxResult
            ' Closes only after the user confirms with Yes.
            result = MsgBox("Are You Sure Want to Close", MsgBoxStyle.YesNo, "Vaccine")
            If result = MsgBoxResult.Yes Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub pboxoldpatient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pboxoldpatient.Click
        Try
            ' Opens the patient picker modally, the same as GlassButton1 does.
            selectvaccinepatient.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Refills the vaccine drop-down with every VaccineMast name in alphabetical order, clearing
    ''' old items first so reloads do not duplicate entries.
    ''' </summary>
    Public Sub vaccindata()
        Try
            Dim ada As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            ada = New SqlClient.SqlDataAdapter("Select name from vaccinemast order by name asc", objshelper.con)
            ds.Clear()
            ada.Fill(ds)
            cmbvaccine.Items.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1 Step 1

                cmbvaccine.Items.Add(ds.Tables(0).Rows(i).Item("name"))
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Values are positional, so their order (vaccine, date text, years, months, days) must
            ' match the column order of dgvvaccine.
            dgvvaccine.Rows.Add(cmbvaccine.Text, vaccinedate.Text, txtvyrs.Text, txtvmonths.Text, txtvdays.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Removes only the first selected row, and does nothing when no row is selected.
            If dgvvaccine.SelectedRows.Count > 0 Then
                dgvvaccine.Rows.Remove(dgvvaccine.SelectedRows(0))
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButton1.Click
        Try
            ' Opens the same patient picker as the picture box click.
            selectvaccinepatient.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
