' Shows receipt totals per year from the ViewMonthwiseReceipt view in the dgvaccount grid,
' followed by a grand-total row. Clicking Show calls summary, which reads ComboBoxYear and picks
' one of two grouped queries. The first query is for one year and the second is for all years. It
' copies the result rows into the grid, then sums the grid's amount cells and appends a "Total"
' row. Escape and the Close button both close the form, and FormClosed then disposes it.
Imports System.Data.SqlClient
Namespace gp
Public Class FormYearwiseReceipt
    ''' <summary>
    ''' Its con is the connection handed to both data adapters in summary.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    Private Sub FormYearwiseReceipt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FormYearwiseReceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Windows.Forms.Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub FormYearwiseReceipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception

        End Try
    End Sub
    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        Try
            ' summary shows its own errors, so this catch only swallows anything that escapes it.
            Call summary()
        Catch ex As Exception

        End Try
    End Sub
    Sub summary()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            ' Any text other than "ALL" or empty is taken as one year and bound to @year, so
            ' "2019" yields at most one grouped row.
            If ComboBoxYear.Text <> "ALL" And ComboBoxYear.Text <> "" Then
                da = New SqlDataAdapter("select year,sum(totalamount) as totalamount from [ViewMonthwiseReceipt] where year=@year group by year", objshelper.con)
                da.SelectCommand.Parameters.AddWithValue("@year", ComboBoxYear.Text)
                ds.Clear()
                da.Fill(ds)
                Dim i As Integer
                ' Clearing first keeps grid row index i equal to result row index i, so Rows(i) is
                ' the row just added.
                dgvaccount.Rows.Clear()
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    dgvaccount.Rows.Add()
                    dgvaccount.Rows(i).Cells("year").Value = CStr(ds.Tables(0).Rows(i)("year"))
                    dgvaccount.Rows(i).Cells("totalamount").Value = ds.Tables(0).Rows(i)("totalamount")
                Next
                Dim total As Double
                total = 0
                Dim j As Integer
                ' The total is summed from the grid cells rather than the dataset; Val turns each
                ' cell into a Double, so 1200.5 and 300 give 1500.5.
                For j = 0 To dgvaccount.Rows.Count - 1
                    total = total + Val(dgvaccount.Rows(j).Cells("totalamount").Value)
                Next

                Dim k As Integer
                k = 0
                ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
                k = dgvaccount.Rows.Add()
                dgvaccount.Rows(k).Cells("year").Value = "Total"
                dgvaccount.Rows(k).Cells("totalamount").Value = total

            ElseIf ComboBoxYear.Text = "ALL" Then
                ' This branch covers every year, with one row per year in ascending order, and
                ' repeats the fill and total steps above.
                da = New SqlDataAdapter("select year,sum(totalamount) as totalamount from ViewMonthwiseReceipt group by year order by year asc", objshelper.con)
                ds.Clear()
                da.Fill(ds)
                Dim i As Integer
                dgvaccount.Rows.Clear()
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    dgvaccount.Rows.Add()
                    dgvaccount.Rows(i).Cells("year").Value = CStr(ds.Tables(0).Rows(i)("year"))
                    dgvaccount.Rows(i).Cells("totalamount").Value = ds.Tables(0).Rows(i)("totalamount")
                Next
                Dim total As Double
                total = 0
                Dim j As Integer
                For j = 0 To dgvaccount.Rows.Count - 1
                    total = total + Val(dgvaccount.Rows(j).Cells("totalamount").Value)
                Next
                Dim k As Integer
                k = 0
                ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
                k = dgvaccount.Rows.Add()
                dgvaccount.Rows(k).Cells("year").Value = "Total"
                dgvaccount.Rows(k).Cells("totalamount").Value = total
            ElseIf ComboBoxYear.Text = "" Then
                MessageBox.Show("Please select year")
            End If
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception
            ' A failed query or fill shows its message and keeps whatever rows were already added.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
