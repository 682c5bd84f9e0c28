Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Namespace gp
''' <summary>
''' The BMI of patient pid at each of its visits, as a line over the visit dates.
''' </summary>
Public Class BMI_Graph
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Public pid As String
    Public pname As String

    Private Sub BMI_Graph_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub BMI_Graph_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BMI_Graph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Label1.Text = "Patient : " & pname & "  (ID " & pid & ")"
            Dim da As New SqlDataAdapter("select VisitDate, BMI from VisitDetails where Patientid=@pid order by id", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@pid", pid)
            Dim ds As New DataSet
            da.Fill(ds)
            Chart1.ChartAreas.Clear()
            Chart1.Series.Clear()
            Chart1.ChartAreas.Add("BMI")
            Dim s As Series = Chart1.Series.Add("BMI")
            s.ChartType = SeriesChartType.Line
            s.MarkerStyle = MarkerStyle.Circle
            s.IsValueShownAsLabel = True
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                s.Points.AddXY(ds.Tables(0).Rows(i)("VisitDate").ToString, Val(ds.Tables(0).Rows(i)("BMI").ToString))
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
