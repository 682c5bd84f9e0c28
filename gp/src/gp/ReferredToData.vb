Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' The visits whose patient was referred to someone (VisitDetails.RefferedTo) between two dates,
''' for one referral or "All".
''' </summary>
Public Class ReferredToData
    ''' <summary>
    ''' Lists visits whose patient was referred onward within a date range, optionally narrowed to
    ''' one referral. Load fills the referral box with "All" followed by each distinct non-empty
    ''' referral found in VisitDetails. The show button then builds the query from the chosen
    ''' referral and the two date boxes, and binds the result to the grid with a row count.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub ReferredToData_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub ReferredToData_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub ReferredToData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmbreferred.Items.Clear()
            cmbreferred.Items.Add("All")
            ' Blank referrals are skipped, matching the RefferedTo<>'' condition of the report
            ' query, and order by keeps the list alphabetical.
            Dim da As New SqlDataAdapter("select distinct RefferedTo from VisitDetails where RefferedTo<>'' order by RefferedTo", objsqlhelper.con)
            Dim ds As New DataSet
            da.Fill(ds)
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                cmbreferred.Items.Add(ds.Tables(0).Rows(i)(0).ToString)
            Next
            cmbreferred.Text = "All"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        Try
            If cmbreferred.Text = "" Then
                MsgBox("Please select Referred To")
                Exit Sub
            End If
            ' Style 105 reads text as dd-mm-yyyy, so VisitDate and both date boxes must hold dates
            ' in that form. The between test includes both end days.
            Dim sql As String = "SELECT VisitDetails.VisitDate, VisitDetails.id AS VisitNo, PatientMast.ID, PatientMast.PatientName, PatientMast.Address, PatientMast.CityTownVillage, PatientMast.ContactNo, VisitDetails.VisitFianlDiagnosis AS Diagnosis, VisitDetails.RefferedTo AS ReferredTo FROM VisitDetails INNER JOIN PatientMast ON VisitDetails.Patientid = PatientMast.ID WHERE VisitDetails.RefferedTo<>'' and CONVERT(datetime, VisitDetails.VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105)"
            ' This test and the one before the parameter must stay alike, because the @refferedto
            ' placeholder is only added together with its value.
            If cmbreferred.Text <> "All" Then
                sql = sql & " and VisitDetails.RefferedTo=@refferedto"
            End If
            Dim da As New SqlDataAdapter(sql, objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
            da.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
            If cmbreferred.Text <> "All" Then
                da.SelectCommand.Parameters.AddWithValue("@refferedto", cmbreferred.Text)
            End If
            Dim ds As New DataSet
            da.Fill(ds)
            dgvref.DataSource = ds.Tables(0)
            ' The total is the number of rows returned, one per visit.
            LabelTotal.Text = "Total : " & ds.Tables(0).Rows.Count
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
