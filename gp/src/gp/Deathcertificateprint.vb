' Shows a death certificate record in a Crystal Reports viewer and lets the user email it or
' switch the printed header on or off. The public deathid field must be set before the form loads.
' The Load handler fills the typed dataset with that certificate row and the current user's A4
' reportheader row, binds the dataset to the deathcert report and calls setheader to set the
' margins. The header buttons first write state and topm to reportheader, then rerun setheader and
' the Load handler so the viewer shows the new settings. All database work goes through the one
' connection held by objsqlhelper, which is opened only when it is closed.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Namespace gp
Public Class Deathcertificateprint
    ''' <summary>
    ''' Holds the con connection that every query in this form reuses; each handler opens it only
    ''' when it is closed, and no code here closes it.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper()
    ''' <summary>
    ''' Reused margin object; setheader overwrites all four sides before each apply, so no stale
    ''' value carries over.
    ''' </summary>
    Dim pm As New PageMargins
    Dim myConnection As SqlConnection
    ''' <summary>
    ''' MyCommand and myDA live for the whole form and serve both fills in Load, which is why their
    ''' parameters are cleared between queries.
    ''' </summary>
    Dim MyCommand As New SqlCommand()
    Dim myDA As New SqlDataAdapter()
    Dim myDS As New gpDataSet1()
    Public deathcert As New deathcertificaterpt()
    Public ds1 As New DataSet
    Dim strdname As String
    Public deathid As String
    ''' <summary>
    ''' Sets page margins from the user's A4 reportheader row. When its state reads exactly
    ''' "disable", the top margin becomes the stored topm times 1440 twips per inch, so topm 1.5
    ''' gives 2160, and the other three sides keep the report's own values. Any other state
    ''' reapplies the report's current margins unchanged. Errors, such as a topm that won't convert,
    ''' are caught and leave the margins as they were.
    ''' </summary>
    Public Function setheader(ByVal wrpt As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            Dim hdrcmd As New SqlCommand("Select state from reportheader where page='A4' and username=@username", objsqlhelper.con)
            hdrcmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            ' Convert.ToString turns a missing row or a NULL state into an empty string, which
            ' falls through to the Else branch instead of throwing.
            If Convert.ToString(hdrcmd.ExecuteScalar()) = "disable" Then
                Dim topcmd As New SqlCommand("Select topm from reportheader where page='A4' and username=@username", objsqlhelper.con)
                topcmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                pm.topMargin = CType(topcmd.ExecuteScalar(), Double) * 1440
                pm.bottomMargin = wrpt.PrintOptions.PageMargins.bottomMargin
                pm.rightMargin = wrpt.PrintOptions.PageMargins.rightMargin
                pm.leftMargin = wrpt.PrintOptions.PageMargins.leftMargin
                wrpt.PrintOptions.ApplyPageMargins(pm)
            Else
                pm.topMargin = wrpt.PrintOptions.PageMargins.topMargin
                pm.bottomMargin = wrpt.PrintOptions.PageMargins.bottomMargin
                pm.rightMargin = wrpt.PrintOptions.PageMargins.rightMargin
                pm.leftMargin = wrpt.PrintOptions.PageMargins.leftMargin
                wrpt.PrintOptions.ApplyPageMargins(pm)
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Disposing on close means a closed instance cannot be shown again; callers need a new form.
    ''' </summary>
    Private Sub Deathcertificateprint_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub


    Private Sub Deathcertificateprint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Deathcertificateprint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            strdname = System.IO.File.ReadAllText(Application.StartupPath & "\ddnm.dg")
        Catch ex As Exception
        End Try

        Try
            myConnection = objsqlhelper.con
            If myConnection.State = ConnectionState.Closed Then
                myConnection.Open()
            End If
            ' Prefills the mail address for the patient id shown on the Deathcertificate form; a
            ' non-numeric id makes CInt throw and leaves the box as it was.
            Me.txtmail.Text = objsqlhelper.getsingle("select email from PatientMast WHERE ID = " & CInt(Deathcertificate.LabelPatientid.Text))
        Catch ex As Exception
        End Try
        Try
            ' Clearing first keeps rows from piling up when the header buttons rerun this handler
            ' on the same dataset.
            myDS.Clear()
            MyCommand.Connection = myConnection
            MyCommand.CommandText = "SELECT * FROM deathcertificate where id= @id"
            ' Without this clear, a rerun would add a second @id to the reused command.
            MyCommand.Parameters.Clear()
            MyCommand.Parameters.AddWithValue("@id", deathid)
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand
            myDA.Fill(myDS, "deathcertificate")
            MyCommand.CommandText = "SELECT * FROM reportheader where page='A4' and username=@username"
            MyCommand.Parameters.Clear()
            MyCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            MyCommand.CommandType = CommandType.Text
            myDA.SelectCommand = MyCommand
            myDA.Fill(myDS, "reportheader")
            ' Both tables must already be in myDS here, because the report reads its data from
            ' this dataset.
            deathcert.SetDataSource(myDS)
            CrystalReportViewer1.ReportSource = deathcert
            ' Margins are applied after binding and before the refresh, so the first render
            ' already uses them.
            setheader(deathcert)
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnmail.Click
        Try
            ' And does not short-circuit, so validateEmail runs even on an empty box; the report
            ' sent is whatever the viewer currently holds.
            If Me.txtmail.Text <> "" And objsqlhelper.validateEmail(Me.txtmail.Text) = True Then
                objsqlhelper.mailreport(CType(CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument), "Patient Report", Me.txtmail.Text, 22)
            Else
                MsgBox("Please check email address")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonHead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHead.Click
        Try
            Dim setcmd As New SqlCommand()
            myConnection = objsqlhelper.con
            If myConnection.State = ConnectionState.Closed Then
                myConnection.Open()
            End If
            Dim s As String
            ' With topm at 0 and state set to enable, setheader takes the branch that keeps the
            ' report's own margins.
            s = "update reportheader set topm=0 where page='A4' and username=@username"
            setcmd = New SqlCommand(s, objsqlhelper.con)
            setcmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            setcmd.ExecuteNonQuery()
            s = "update reportheader set state='enable' where page='A4' and username=@username"
            setcmd = New SqlCommand(s, objsqlhelper.con)
            setcmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            setcmd.ExecuteNonQuery()
            setheader(Me.deathcert)
            ' Rerunning Load rebinds fresh data and applies the margins again; passing e as the
            ' sender works because the handler uses neither argument.
            Deathcertificateprint_Load(e, e)
            CrystalReportViewer1.ReportSource = deathcert
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonNoHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNoHeader.Click
        Try
            Dim setcmd As New SqlCommand()
            myConnection = objsqlhelper.con
            If myConnection.State = ConnectionState.Closed Then
                myConnection.Open()
            End If
            Dim s As String
            s = "update reportheader set state='disable' where page='A4' and username=@username"
            setcmd = New SqlCommand(s, objsqlhelper.con)
            setcmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            setcmd.ExecuteNonQuery()
            ' The TextBoxTop text is stored as typed; setheader later reads it back and scales it
            ' by 1440.
            s = "update reportheader set topm=@topm where page='A4' and username=@username"
            setcmd = New SqlCommand(s, objsqlhelper.con)
            setcmd.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            setcmd.Parameters.AddWithValue("@topm", TextBoxTop.Text)
            setcmd.ExecuteNonQuery()
            setheader(Me.deathcert)
            Deathcertificateprint_Load(e, e)
            CrystalReportViewer1.ReportSource = deathcert
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            ' Closing raises FormClosed, which disposes the form.
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub


End Class
End Namespace
