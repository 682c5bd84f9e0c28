' Lists today's visits in a grid, marks visits already recorded in todaypatient in red, and shows
' a Crystal prescription report for the clicked row. On load the form deletes todaypatient rows
' from other days, fills the grid, colours completed rows, and starts a timer that repeats the
' fill and colouring. A cell click stores the row's numbers in pid and vno. fillreport then uses
' them to load patient, doctor, visit, medication, note and header/footer tables into one dataset,
' which is bound to the report and its submedi subreport. Inside fillreport, fillprescription
' rebuilds tempmedication and tempsp before they are read, using the language held in the setting
' table. The combo box reruns the report with a filter on the ie column.
Imports Crystaldecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration
Imports gp.vellenix.Data
Namespace gp
Public Class Todayvisit
    ''' <summary>
    ''' Its connection con is shared by every query in the form and is opened during Load.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper

    ''' <summary>
    ''' These report objects are reused on every fillreport call; myDS is cleared at the start of
    ''' each call.
    ''' </summary>
    Dim myDS As New gpDataSet1
    Dim myda As New SqlDataAdapter
    Dim rpt As New prescribereport
    ''' <summary>
    ''' Starts as a fresh, unopened connection. getdata replaces it with objsqlhelper.con and
    ''' fillreport binds mycommand to it, so getdata must run before any report is filled.
    ''' </summary>
    Dim myconnection As New SqlConnection
    Dim mycommand As New SqlCommand
    ''' <summary>
    ''' Set together by the grid cell click and read by fillreport, fillprescription and the
    ''' completion button.
    ''' </summary>
    Private pid As String
    Private vno As String
    Private TDAT As String
    ''' <summary>
    ''' Index of the clicked row, kept so the timer can reselect it after each grid rebuild.
    ''' </summary>
    Private selectedrow1 As Integer
    ''' <summary>
    ''' SQL text appended to the tempmedication query. Empty or Nothing leaves the query unfiltered.
    ''' </summary>
    Public intext As String
    Private Sub Todayvisit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub Todayvisit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Try

                ' An open failure is swallowed here, so the remaining load steps are still
                ' attempted.
                If objsqlhelper.con.State = ConnectionState.Closed Then
                    objsqlhelper.con.Open()
                End If
            Catch ex As Exception

            End Try

            ' Uses the dd/MM/yyyy text form, the same one used to match visitdate and tdate
            ' values.
            Me.Text = "Today's Visit Date:" + Now.ToString("dd/MM/yyyy")
            ' Order matters: stale completions are purged before colouring, and the grid must be
            ' filled before checkcomplete walks its rows.
            deleteold()
            getdata()
            checkcomplete()
            Timer1.Enabled = True
            Timer1.Start()
            ComboBox1.Text = "Both"
        Catch ex As Exception

        End Try
    End Sub

    Function getdata()
        Try
            myconnection = objsqlhelper.con

            If myconnection.State = ConnectionState.Closed Then
                myconnection.Open()
            End If
        Catch ex As Exception

        End Try
        Dim da As New SqlDataAdapter
        Dim ds As New DataSet
        Dim tdate As String
        tdate = Now.ToString("dd/MM/yyyy")
        ' visitdate is matched as text against today's string; newest visit ids come first.
        da = New SqlDataAdapter("Select * from visitdetails where visitdate='" & tdate & "' order by id desc", objsqlhelper.con)

        ds.Clear()
        da.Fill(ds)
        ' The grid is rebuilt from scratch on each call, which drops any selection and row
        ' colours.
        Me.dgvtoday.Rows.Clear()
        Dim i As Integer
        For i = 0 To ds.Tables(0).Rows.Count - 1
            dgvtoday.Rows.Add()
            dgvtoday.Rows(i).Cells("visitno").Value = ds.Tables(0).Rows(i).Item("id")
            dgvtoday.Rows(i).Cells("patientid").Value = ds.Tables(0).Rows(i).Item("patientid")
            ' Runs one extra query per visit row to fetch the patient's name.
            dgvtoday.Rows(i).Cells("patientname").Value = objsqlhelper.getdata("select patientname from patientmast where id=" & ds.Tables(0).Rows(i).Item("patientid"), "Patientname", 0, 0)
            dgvtoday.Rows(i).Cells("visittime").Value = ds.Tables(0).Rows(i).Item("visittime")
            dgvtoday.Rows(i).Cells("status").Value = ds.Tables(0).Rows(i).Item("status")

        Next


    End Function


    ''' <summary>
    ''' Each recognised choice sets the medication filter and rebuilds the report; any other text
    ''' leaves both unchanged.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            If ComboBox1.Text = "Internal" Then
                intext = " Where ie='internal'"
                fillreport()
                Me.CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.RefreshReport()
            ElseIf ComboBox1.Text = "External" Then
                intext = " Where ie='External'"
                fillreport()
                Me.CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.RefreshReport()
            ElseIf ComboBox1.Text = "Both" Then
                intext = ""
                fillreport()
                Me.CrystalReportViewer1_Load(e, e)
                CrystalReportViewer1.RefreshReport()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        
        
        Try
            Dim del As String
            ' Records the clicked visit as complete. If no row was clicked yet, pid, TDAT and vno
            ' are Nothing and are stored as empty strings.
            If MsgBox("Are you sure this patient prescription was completed", MsgBoxStyle.YesNo, "Prescription") = MsgBoxResult.Yes Then
                del = "INSERT INTO [todaypatient]([patientid],[tdate],[visitno]) " _
           & "VALUES(@patientid,@tdate,@visitno)"
                Dim cmd As New SqlCommand
                cmd = New SqlCommand(del, objsqlhelper.con)
                cmd.Parameters.AddWithValue("@patientid", If(pid, ""))
                cmd.Parameters.AddWithValue("@tdate", If(TDAT, ""))
                cmd.Parameters.AddWithValue("@visitno", If(vno, ""))
                cmd.ExecuteNonQuery()
                ' Recolours the grid so the newly recorded visit turns red straight away.
                Me.checkcomplete()
            End If
            
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgvtoday_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvtoday.CellClick
        Try
            selectedrow1 = dgvtoday.CurrentRow.Index
            pid = dgvtoday.CurrentRow.Cells("Patientid").Value
            vno = dgvtoday.CurrentRow.Cells("visitno").Value
            ' Today's string is stored so that deleteold keeps this record only until the date
            ' changes.
            TDAT = Now.ToString("dd/MM/yyyy")
            ComboBox1.Text = "Both"
            fillreport()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dgvtoday_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvtoday.CellContentClick

    End Sub


    Private Sub dgvtoday_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvtoday.CellDoubleClick

    End Sub

    Function fillreport()

        ' Empties every table first, so repeated calls don't pile up rows from earlier patients.
        myDS.Clear()

        ' mycommand is reused for every query below. Its parameters are cleared between queries so
        ' a name like @pid is not added twice.
        mycommand.Connection = myconnection
        'Patient
        mycommand.Parameters.Clear()
        mycommand.CommandText = "SELECT * FROM PatientMast WHERE ID = @pid"
        mycommand.Parameters.AddWithValue("@pid", pid)
        mycommand.CommandType = CommandType.Text
        myda.SelectCommand = mycommand
        myda.Fill(myDS, "PatientMast")

        'Doctor
        mycommand.Parameters.Clear()
        ' Only the first doctor row returned is shown on the report.
        mycommand.CommandText = "SELECT top 1 * FROM DoctMast"
        mycommand.CommandType = CommandType.Text
        myda.SelectCommand = mycommand
        myda.Fill(myDS, "DoctMast")

        mycommand.Parameters.Clear()
        mycommand.CommandText = "SELECT * FROM Visitdetails WHERE id = @vno"
        mycommand.Parameters.AddWithValue("@vno", vno)
        mycommand.CommandType = CommandType.Text
        myda.SelectCommand = mycommand

        myda.Fill(myDS, "visitdetails")

        ' Must run before the tempmedication and tempsp reads below, because it rewrites those
        ' tables for vno.
        Me.fillprescription()

        mycommand.Parameters.Clear()
        ' For example, the Internal choice gives "SELECT * FROM tempmedication  Where
        ' ie='internal'".
        mycommand.CommandText = "SELECT * FROM tempmedication " + intext
        mycommand.CommandType = CommandType.Text
        myda.SelectCommand = mycommand

        myda.Fill(myDS, "tempmedication")

        ' Nothing has been added since the last clear, so this query and the next one run with an
        ' empty parameter list.
        mycommand.CommandText = "SELECT * FROM tempsp"
        mycommand.CommandType = CommandType.Text
        myda.SelectCommand = mycommand

        myda.Fill(myDS, "tempsp")

        ' Header rows are restricted to the A5 page and to the user name shown on MDIMain.
        mycommand.CommandText = "SELECT * FROM reportheader where page='A5' and username=@username"
        mycommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)

        mycommand.CommandType = CommandType.Text

        myda.SelectCommand = mycommand

        myda.Fill(myDS, "reportheader")


        mycommand.Parameters.Clear()
        mycommand.CommandText = "SELECT * FROM headerimg where username=@username"
        mycommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)

        mycommand.CommandType = CommandType.Text

        myda.SelectCommand = mycommand

        myda.Fill(myDS, "headerimg")

        mycommand.Parameters.Clear()
        mycommand.CommandText = "SELECT * FROM footer where username=@username"
        mycommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)

        mycommand.CommandType = CommandType.Text

        myda.SelectCommand = mycommand

        myda.Fill(myDS, "footer")

        ' The subreport and the main report both read from the same filled dataset.
        rpt.Subreports("submedi").SetDataSource(myDS)
        rpt.SetDataSource(myDS)


        CrystalReportViewer1.ReportSource = rpt

        CrystalReportViewer1.RefreshReport()


    End Function

    ''' <summary>
    ''' Empties tempmedication and copies the visit's prescription rows into it. Then writes the
    ''' translated special notes into tempsp row 1. If the visit has no prescription rows, reading
    ''' row 0 throws; the catch ends the method, leaving tempmedication empty and tempsp unchanged.
    ''' </summary>
    Function fillprescription()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim cmd As New SqlCommand
            Dim del As String
            cmd = New SqlCommand("delete from tempmedication where id>0", objsqlhelper.con)
            cmd.ExecuteNonQuery()
            ' CInt throws when vno is empty or not numeric; the catch then ends the method.
            da = New SqlDataAdapter("select * from prescriptiondetails where visitid=" & CInt(vno), objsqlhelper.con)
            ds.Clear()

            da.Fill(ds)
            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1
                del = "INSERT INTO [tempmedication]([id],[dosageremarks],[mname],[dosage],[days],[total],[ie],[type],[language])" _
                & "VALUES(@id,@dosageremarks,@mname,@dosage,@days,@total,@ie,@type,@language)"
                cmd = New SqlCommand(del, objsqlhelper.con)
                ' Ids are renumbered from 1, e.g. three rows get 1, 2 and 3. All are above 0, so
                ' the delete above removes them on the next call.
                cmd.Parameters.AddWithValue("@id", i + 1)
                cmd.Parameters.AddWithValue("@dosageremarks", If(conv_dosageremark(ds.Tables(0).Rows(i).Item("dosageremarks").ToString), ""))
                cmd.Parameters.AddWithValue("@mname", ds.Tables(0).Rows(i).Item("medicinename").ToString)
                cmd.Parameters.AddWithValue("@dosage", ds.Tables(0).Rows(i).Item("dosage").ToString)
                cmd.Parameters.AddWithValue("@days", ds.Tables(0).Rows(i).Item("duration").ToString)
                cmd.Parameters.AddWithValue("@total", ds.Tables(0).Rows(i).Item("total").ToString)
                cmd.Parameters.AddWithValue("@ie", ds.Tables(0).Rows(i).Item("ie").ToString)
                cmd.Parameters.AddWithValue("@type", ds.Tables(0).Rows(i).Item("type").ToString)
                ' The language setting is read again for each row and stored with it.
                cmd.Parameters.AddWithValue("@language", If(objsqlhelper.getdata("select * from setting", "language", 0, 0), ""))
                cmd.ExecuteNonQuery()
            Next
            del = "update tempsp set spnotes=@spnotes where id=1"
            cmd = New SqlCommand(del, objsqlhelper.con)
            ' Special notes come from the first prescription row only.
            cmd.Parameters.AddWithValue("@spnotes", If(conv_SPNOTE(ds.Tables(0).Rows(0).Item("SpecialNotes").ToString), ""))
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Finds the dosageremark row where any of the three language columns equals s, and returns
    ''' that row's column for the configured language. For example, with Hindi set and s matching
    ''' the english column, the hindi text is returned. It returns Nothing when the setting is none
    ''' of the three languages or when nothing matches; the caller turns Nothing into "".
    ''' </summary>
    Function conv_dosageremark(ByVal s As String) As String

        Dim spdata As String
        If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
            spdata = lookupvalue("Select gujarati from dosageremark where english=@value or hindi=@value or gujarati=@value", s)
            Return spdata
        ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then

            spdata = lookupvalue("Select hindi from dosageremark where english=@value or hindi=@value or gujarati=@value", s)
            Return spdata
        ElseIf objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
            spdata = lookupvalue("Select english from dosageremark where english=@value or hindi=@value or gujarati=@value", s)

            Return spdata
        End If

    End Function

    Private Function lookupvalue(ByVal sql As String, ByVal value As String) As String
        Using cmd As New SqlCommand(sql, objsqlhelper.con)
            cmd.Parameters.AddWithValue("@value", If(value, ""))
            Dim result As Object = cmd.ExecuteScalar()
            If result Is Nothing OrElse IsDBNull(result) Then
                Return Nothing
            End If
            Return result.ToString()
        End Using
    End Function

    ''' <summary>
    ''' Splits the comma-separated notes, looks up each piece in the configured language, and joins
    ''' the results with " , ".
    ''' </summary>
    Function conv_SPNOTE(ByVal spdata As String) As String
        Dim arsplt() As String
        Try

            ' Pieces keep their spaces: "a, b" yields "a" and " b", and each is matched against
            ' the table exactly as it is.
            arsplt = spdata.Split(",")
            Dim i As Integer
            Dim str As String

            For i = 0 To arsplt.Length - 1
                If arsplt(0).ToString <> "" Then
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Gujarati" Then
                        ' str starts as Nothing, which VB treats as equal to "", so the first
                        ' translated piece is assigned without a leading separator.
                        If str = "" Then
                            str = lookupvalue("select top 1 spgujarati FROM [specialnotes] " & _
                        "where sphindi=@value or spgujarati=@value or spenglish=@value", arsplt(i).ToString)
                        Else
                            str = str + " , " + lookupvalue("select top 1 spgujarati FROM [specialnotes] " & _
                        "where sphindi=@value or spgujarati=@value or spenglish=@value", arsplt(i).ToString)
                        End If

                    End If
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "Hindi" Then
                        If str = "" Then
                            str = lookupvalue("select top 1 sphindi FROM [specialnotes] " & _
                        "where sphindi=@value or spgujarati=@value or spenglish=@value", arsplt(i).ToString)
                        Else
                            str = str + " , " + lookupvalue("select top 1 sphindi FROM [specialnotes] " & _
                         "where sphindi=@value or spgujarati=@value or spenglish=@value", arsplt(i).ToString)
                        End If
                    End If
                    If objsqlhelper.getdata("select * from setting", "language", 0, 0) = "English" Then
                        If str = "" Then
                            str = lookupvalue("select top 1 spenglish FROM [specialnotes] " & _
                        "where sphindi=@value or spgujarati=@value or spenglish=@value", arsplt(i).ToString)
                        Else
                            str = str + " , " + lookupvalue("select top 1 spenglish FROM [specialnotes] " & _
                         "where sphindi=@value or spgujarati=@value or spenglish=@value", arsplt(i).ToString)
                        End If
                    End If
                End If
            Next
            Return str

        Catch ex As Exception

        End Try
    End Function

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub

    ''' <summary>
    ''' Removes every todaypatient row whose tdate text differs from today's, so completion marks
    ''' last for one day only.
    ''' </summary>
    Function deleteold()
        Try
            Dim del As String
            Dim cmd As New SqlCommand
            del = "Delete from todaypatient where tdate <> '" & Now.ToString("dd/MM/yyyy") & "'"
            cmd = New SqlCommand(del, objsqlhelper.con)
            cmd.ExecuteNonQuery()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Compares every grid row with every todaypatient row and paints matching visit numbers red.
    ''' Nothing is ever uncoloured here; only getdata's rebuild resets the colours.
    ''' </summary>
    Function checkcomplete()
        Try


            Dim i As Integer
            Dim j As Integer


            Dim da As New SqlDataAdapter
            Dim ds As New DataSet

            da = New SqlDataAdapter("Select * from todaypatient", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            For i = 0 To dgvtoday.RowCount - 1
                For j = 0 To ds.Tables(0).Rows.Count - 1

                    If ds.Tables(0).Rows(j).Item("visitno") = dgvtoday.Rows(i).Cells("visitno").Value Then
                        dgvtoday.Rows(i).DefaultCellStyle.BackColor = Color.Red
                    End If
                Next
            Next
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Each tick reloads and recolours the grid, then reselects the stored row. If the list has
    ''' shrunk below that index, the exception is swallowed.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Me.getdata()
            Me.checkcomplete()
            dgvtoday.Rows(selectedrow1).Selected = True
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
