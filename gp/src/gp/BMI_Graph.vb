Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' The BMI of patient pid at each of its visits, drawn as a line over the visit dates, with the
''' 18.5 and 25 marks of the normal band.
''' </summary>
Public Class BMI_Graph
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Set by the caller before Show; Load uses pid for the query and shows pid and pname in the
    ''' label.
    ''' </summary>
    Public pid As String
    Public pname As String
    ''' <summary>
    ''' dates and values are parallel: index i of each is one visit. Load fills them and the paint
    ''' handler reads them.
    ''' </summary>
    Dim dates As New List(Of String)
    Dim values As New List(Of Double)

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
            ' BMI > 0 drops visits with no BMI recorded; rows are ordered by id, not by the
            ' VisitDate text.
            Dim da As New SqlDataAdapter("select VisitDate, BMI from VisitDetails where Patientid=@pid and BMI > 0 order by id", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@pid", pid)
            Dim ds As New DataSet
            da.Fill(ds)
            dates.Clear()
            values.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                dates.Add(ds.Tables(0).Rows(i)("VisitDate").ToString)
                ' Val reads the leading number of the text and gives 0 when there is none.
                values.Add(Val(ds.Tables(0).Rows(i)("BMI").ToString))
            Next
            ' Forces a repaint so the panel draws the new points.
            PanelGraph.Invalidate()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PanelGraph_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelGraph.Resize
        ' The plot area comes from the client size, so any resize needs a redraw.
        PanelGraph.Invalidate()
    End Sub

    Private Sub PanelGraph_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelGraph.Paint
        Dim g As Graphics = e.Graphics
        Dim left As Integer = 50, top As Integer = 20
        ' Margins: 50 on the left for the scale labels, 20 at the top and right, 60 below for two
        ' rows of dates.
        Dim w As Integer = PanelGraph.ClientSize.Width - left - 20
        Dim h As Integer = PanelGraph.ClientSize.Height - top - 60
        ' When the panel is too small to hold a plot area, nothing is drawn.
        If w <= 0 Or h <= 0 Then Exit Sub
        Dim maxv As Double = 40
        For Each v As Double In values
            ' The scale starts at 40 and grows to the next ten above any larger value: 43.2 gives
            ' 50.
            If v > maxv Then maxv = Math.Ceiling(v / 10) * 10
        Next
        ' Maps a BMI to a pixel row, with 0 on the bottom axis and maxv at the top: with top 20, h
        ' 200 and maxv 40, a BMI of 25 sits at 20 + 200 - 125 = 95.
        Dim y = Function(v As Double) CSng(top + h - v / maxv * h)
        g.DrawLine(Pens.Black, left, top, left, top + h)
        g.DrawLine(Pens.Black, left, top + h, left + w, top + h)
        For v As Double = 0 To maxv Step 10
            g.DrawString(v.ToString, Me.Font, Brushes.Black, 10, y(v) - 7)
        Next
        Using p As New Pen(Color.Green)
            p.DashStyle = Drawing2D.DashStyle.Dash
            g.DrawLine(p, left, y(18.5), left + w, y(18.5))
            g.DrawLine(p, left, y(25), left + w, y(25))
        End Using
        ' The axes and the 18.5 and 25 lines are drawn before this check, so an empty chart still
        ' shows its scale.
        If values.Count = 0 Then
            g.DrawString("No BMI recorded", Me.Font, Brushes.Black, left + 10, top + 10)
            Exit Sub
        End If
        ' Points are spread evenly across the width: w 400 and 5 visits give a step of 100. A
        ' single visit is centred at w/2.
        Dim stepx As Single = If(values.Count > 1, CSng(w / (values.Count - 1)), 0)
        Dim pts As New List(Of PointF)
        For i As Integer = 0 To values.Count - 1
            Dim x As Single = left + If(values.Count > 1, i * stepx, w / 2)
            pts.Add(New PointF(x, y(values(i))))
            g.FillEllipse(Brushes.Blue, x - 3, y(values(i)) - 3, 6, 6)
            g.DrawString(values(i).ToString, Me.Font, Brushes.Blue, x - 10, y(values(i)) - 20)
            ' Dates alternate between two rows 15 apart, so neighbouring labels overlap less.
            g.DrawString(dates(i), Me.Font, Brushes.Black, x - 30, top + h + 5 + (i Mod 2) * 15)
        Next
        ' DrawLines needs at least two points, so a single visit shows only its dot.
        If pts.Count > 1 Then g.DrawLines(Pens.Blue, pts.ToArray())
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
End Namespace
