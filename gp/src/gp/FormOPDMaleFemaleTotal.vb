Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' OPD data details: the visits between two dates counted by the patients' gender and by new or old
''' visit.
''' Dates are kept as dd-MM-yyyy text, as the pickers give them.
''' </summary>
Public Class FormOPDMaleFemaleTotal
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub FormOPDMaleFemaleTotal_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormOPDMaleFemaleTotal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FormOPDMaleFemaleTotal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default range runs from the first of this month through today.
        date1.Value = New Date(Date.Today.Year, Date.Today.Month, 1)
        date2.Value = Date.Today
        summary()
    End Sub

    Sub summary()
        Try
            ' The inner join leaves out any visit whose Patientid has no PatientMast row, so such
            ' visits appear in neither the groups nor the total. One row comes back for each
            ' gender and Visit pair.
            Dim da As New SqlDataAdapter("select PatientMast.Gender, VisitDetails.Visit as NewOld, count(*) as Total from VisitDetails inner join PatientMast on VisitDetails.Patientid = PatientMast.ID where CONVERT(datetime, VisitDetails.VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by PatientMast.Gender, VisitDetails.Visit order by PatientMast.Gender, VisitDetails.Visit", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
            da.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
            Dim ds As New DataSet
            da.Fill(ds)
            dgvsummary.DataSource = ds.Tables(0)
            Dim t As Double = 0
            For Each r As DataRow In ds.Tables(0).Rows
                ' The group counts are summed. For example, groups of 4, 6 and 5 give "Total
                ' visits : 15", which is the number of joined visits in the range.
                t = t + Val(r("Total").ToString)
            Next
            LabelTotal.Text = "Total visits : " & t
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The grid does not follow the pickers on its own; only Show reruns the query with their
    ''' current text.
    ''' </summary>
    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        summary()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
