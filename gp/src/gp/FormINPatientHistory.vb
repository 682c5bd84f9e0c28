' Lists a patient's inpatient visit ids and, when one is picked, shows a Crystal discharge summary
' report built from one DataSet. On load, getdetail fills ListBox1 with the inpatient visit ids
' for the patient id in LabelPatientID. Selecting a visit reuses the shared connection, command,
' adapter and DataSet fields: it clears the DataSet, fills several named tables, binds the report
' and calls setheader to adjust the top margin. Escape closes the form, and closing closes the
' connection and disposes the form.
Imports System.Data.SqlClient
Namespace gp
Public Class FormINPatientHistory
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim myConnection As SqlConnection
    ''' <summary>
    ''' Command, adapter and DataSet are reused on every selection, so parameters and tables from an
    ''' earlier selection remain unless they are cleared.
    ''' </summary>
    Dim MyCommand As New SqlCommand()
    Dim myDA As New SqlDataAdapter()
    Dim myDS As New DataSet()

    Public inpatientreport As New DISCHARGESUMMARYREPORT

    ''' <summary>
    ''' Reused by every setheader call, which sets all four margins each time before applying them.
    ''' </summary>
    Dim pm As New CrystalDecisions.Shared.PageMargins

    Function getdetail()
        Try
            Dim d As New SqlDataAdapter
            Dim ds As New DataSet

            ' Visit ids come back in ascending order. The patient id is passed as a parameter
            ' taken from the label text.
            d = New SqlDataAdapter("select visitid from inpatient where patientid=@patientid order by visitid asc", objsqlhelper.con)
            d.SelectCommand.Parameters.AddWithValue("@patientid", LabelPatientID.Text)
            ds.Clear()
            d.Fill(ds)
            ListBox1.Items.Clear()
            ' Any failure here is swallowed, so the list may stay empty after the Clear above.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ListBox1.Items.Add(ds.Tables(0).Rows(i)("visitid"))
            Next
        Catch ex As Exception

        End Try
    End Function
    Private Sub FormINPatientHistory_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' myConnection is only assigned once a visit has been selected, so it may still be
            ' Nothing here.
            If myConnection IsNot Nothing Then myConnection.Close()
            Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormINPatientHistory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormINPatientHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            getdetail()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' Only a selected item with non-empty text builds the report.
            If ListBox1.SelectedItem.ToString <> "" Then
                myConnection = objsqlhelper.con
                If myConnection.State = ConnectionState.Closed Then
                    myConnection.Open()
                End If
                myDS.Clear()

                MyCommand.Connection = myConnection
                ' CInt throws on a non-numeric label. The exception is caught below and its
                ' message shown.
                MyCommand.CommandText = "SELECT * FROM PatientMast WHERE ID = " & CInt(Me.LabelPatientID.Text)
                MyCommand.CommandType = System.Data.CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "PatientMast")

                ' For patient 12 and selected visit 5, this reads inpatient rows where
                ' patientid=12 and visitid=5.
                MyCommand.CommandText = "SELECT * FROM inpatient where patientid=" & CInt(Me.LabelPatientID.Text) & " and visitid=" & CInt(Me.ListBox1.Items.Item(ListBox1.SelectedIndex))
                MyCommand.CommandType = System.Data.CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "inpatient")

                MyCommand.CommandText = "SELECT * FROM DoctMast"
                MyCommand.CommandType = System.Data.CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "DoctMast")

                MyCommand.CommandText = "SELECT * FROM Visitdetails where id=" & CInt(Me.ListBox1.Items.Item(ListBox1.SelectedIndex))
                MyCommand.CommandType = System.Data.CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "Visitdetails")

                ' The tempmedication and dischargemedication tables are loaded in full, with no
                ' patient or visit filter.
                MyCommand.CommandText = "SELECT * FROM tempmedication"
                MyCommand.CommandType = System.Data.CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "tempmedication")

                MyCommand.CommandText = "SELECT * FROM dischargemedication"
                MyCommand.CommandType = System.Data.CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "dischargemedication")

                MyCommand.CommandText = "SELECT * FROM reportheader where page='A4'"
                MyCommand.CommandType = System.Data.CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "reportheader")

                MyCommand.CommandText = "SELECT * FROM headerimg where username=@username"
                ' The command is reused, so the parameters are cleared first. Otherwise a second
                ' selection would add a duplicate @username.
                MyCommand.Parameters.Clear()
                MyCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
                MyCommand.CommandType = System.Data.CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "headerimg")

                ' The footer query relies on the @username parameter added just above, so it must
                ' stay after the headerimg fill.
                MyCommand.CommandText = "SELECT * FROM footer where username=@username"
                MyCommand.CommandType = System.Data.CommandType.Text
                myDA.SelectCommand = MyCommand
                myDA.Fill(myDS, "footer")

                ' The DataSet is bound to the report before the viewer shows it. setheader runs
                ' before RefreshReport so that the margin change appears in the redraw.
                inpatientreport.SetDataSource(myDS)
                Me.CrystalReportViewer1.ReportSource = inpatientreport
                setheader(inpatientreport)
                Me.CrystalReportViewer1.RefreshReport()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Function setheader(ByVal wrpt As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Try
            ' The top margin changes only when bottomm is "0" and state is "disable". topm is
            ' multiplied by 1440 twips per inch, so a value of 0.5 gives 720. The other three
            ' margins keep the report's current values.
            If objsqlhelper.getdata("Select bottomm from reportheader where page='A4'", "bottomm", 0, 0) = "0" And objsqlhelper.getdata("Select state from reportheader where page='A4'", "state", 0, 0) = "disable" Then
                pm.topMargin = CInt(CDbl(objsqlhelper.getdata("Select topm from reportheader where page='A4'", "topm", 0, 0)) * 1440)
                pm.bottomMargin = wrpt.PrintOptions.PageMargins.bottomMargin
                pm.rightMargin = wrpt.PrintOptions.PageMargins.rightMargin
                pm.leftMargin = wrpt.PrintOptions.PageMargins.leftMargin

                wrpt.PrintOptions.ApplyPageMargins(pm)
            Else
                ' In every other case the report's existing margins are reapplied unchanged.
                pm.topMargin = wrpt.PrintOptions.PageMargins.topMargin
                pm.bottomMargin = wrpt.PrintOptions.PageMargins.bottomMargin
                pm.rightMargin = wrpt.PrintOptions.PageMargins.rightMargin
                pm.leftMargin = wrpt.PrintOptions.PageMargins.leftMargin

                wrpt.PrintOptions.ApplyPageMargins(pm)
            End If
        Catch ex As Exception

        End Try
    End Function

End Class
End Namespace
