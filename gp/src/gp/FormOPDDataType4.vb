Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' OPD data type 4: each visit between two dates with its complaints, history, investigations,
''' findings, diagnosis, medicines and amounts.
''' Dates are kept as dd-MM-yyyy text, as the pickers give them.
''' </summary>
Public Class FormOPDDataType4
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub FormOPDDataType4_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormOPDDataType4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FormOPDDataType4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default range runs from the first of the current month to today. On the 17th, for
        ' example, it covers the 1st to the 17th, and on the 1st it covers that day alone.
        date1.Value = New Date(Date.Today.Year, Date.Today.Month, 1)
        date2.Value = Date.Today
        summary()
    End Sub

    Sub summary()
        Try
            ' Style 105 reads dd-mm-yyyy, so both sides compare as dates, not as text. BETWEEN
            ' includes both end days. If date1 is later than date2, no rows come back. A VisitDate
            ' that will not convert makes the whole query fail, and the message is shown.
            Dim da As New SqlDataAdapter("select * from viewhistorysummary where CONVERT(datetime, VisitDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by id", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
            da.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
            Dim ds As New DataSet
            da.Fill(ds)
            dgvsummary.DataSource = ds.Tables(0)
            ' The count is the number of visits returned, which is 0 for an empty range.
            LabelTotal.Text = "Total : " & ds.Tables(0).Rows.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        ' The grid does not follow the pickers on its own; only Show reruns the query with their
        ' current text.
        summary()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
