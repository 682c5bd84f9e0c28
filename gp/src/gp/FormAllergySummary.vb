Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' Patients registered between two dates counted by allergy: which "Drug" reads the drug allergy
''' column (allergym), "Other" the other allergies (Allergy).
''' Dates are kept as dd-MM-yyyy text, as the pickers give them.
''' </summary>
Public Class FormAllergySummary
    ''' <summary>
    ''' Every query in this form runs on this helper's con connection. SqlDataAdapter.Fill opens
    ''' that connection if it is closed and closes it again afterwards.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' The opener sets this before the form loads. Only the exact value "Drug" selects the drug
    ''' column. Any other value, including Nothing, gives the Other summary.
    ''' </summary>
    Public which As String

    Private Sub FormAllergySummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub FormAllergySummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FormAllergySummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If which = "Drug" Then Me.Text = "Drug Allergy Summary" Else Me.Text = "Other Allergy Summary"
        ' By default the range runs from the first of the current month to today. On the 17th, for
        ' example, it covers the 1st to the 17th. The summary is run once here, so the grid is
        ' already filled when the form opens.
        date1.Value = New Date(Date.Today.Year, Date.Today.Month, 1)
        date2.Value = Date.Today
        summary()
    End Sub

    Sub summary()
        Try
            ' The column name is written into the SQL text, but it can only be one of these two
            ' fixed names. The dates travel separately as parameters.
            Dim col As String = If(which = "Drug", "allergym", "Allergy")
            ' Style 105 reads dd-mm-yyyy text, and BETWEEN includes both end days. Rows whose
            ' column is empty are left out. If any RegDate cannot be converted, the whole query
            ' fails and only the error message is shown.
            Dim da As New SqlDataAdapter("select " & col & " as Allergy, count(*) as [Total Patient] from PatientMast where " & col & " <> '' and CONVERT(datetime, RegDate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) group by " & col & " order by " & col, objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@date1", date1.Text)
            da.SelectCommand.Parameters.AddWithValue("@date2", date2.Text)
            Dim ds As New DataSet
            da.Fill(ds)
            dgvsummary.DataSource = ds.Tables(0)
            Dim t As Double = 0
            For Each r As DataRow In ds.Tables(0).Rows
                ' Adding up the group counts gives the grand total. For example, groups of 3 and 5
                ' show "Total patients : 8".
                t = t + Val(r("Total Patient").ToString)
            Next
            LabelTotal.Text = "Total patients : " & t
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        summary()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
