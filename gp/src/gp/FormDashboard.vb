Imports gp.vellenix.Data
Namespace gp
''' <summary>
''' Dashboard form. The side buttons choose what to show and Show fetches it. The result appears
''' either as a chart bound to a DataSet or as totals on the Home tiles.
''' </summary>
Public Class FormDashboard
    ''' <summary>
    ''' Every query in Show runs on this helper's con, which Load opens once for the form.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper
    ''' <summary>
    ''' The side buttons only switch the visible view and set the mode in Label1. Nothing is queried
    ''' until Show is clicked.
    ''' </summary>
    Private Sub ButtonRegistration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRegistration.Click
        ' The Catch below is empty, so if a property setter throws, the click ends silently,
        ' possibly with only some of the three settings applied.
        Try
            ' The chart and PanelHome fill the same docked area, and only one of them is visible
            ' at a time.
            ChartRegistration.Visible = True
            ' Hiding PanelHome does not clear its tiles. They keep the figures from the last Home
            ' Show and reappear unchanged when Home is chosen again.
            PanelHome.Visible = False
            ' Label2 is left as it is, so whatever summary it held stays visible until Show runs a
            ' Registration period.
            Label1.Text = "Registration"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads the mode from Label1 and the period from ComboBoxPeriod and runs the one branch that
    ''' matches both. The mode blocks and the period blocks are separate If statements rather than
    ''' ElseIf, but neither string changes during the call, so at most one branch does any work. A
    ''' chart branch runs one query, rebinds ChartRegistration, sums the rows into Label2 and adds a
    ''' title. The Home branch runs five queries in turn and writes only the tiles. Every query uses
    ''' objsqlhelper.con, which Load normally leaves open, and every failure lands in the single
    ''' Catch at the bottom.
    ''' </summary>
    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        Try

            ' Label1 is hidden and only holds the current view. Each side button writes one of the
            ' exact strings tested by these If blocks. Any text with no matching block leaves the
            ' chart, tiles and Label2 untouched.
            If Label1.Text = "Registration" Then
                ' The period comes from ComboBoxPeriod.Text, compared against the four item
                ' strings. The box also accepts typed text, so an empty box or any other wording
                ' skips every branch and nothing is fetched.
                If ComboBoxPeriod.Text = "This Week" Then
                    ' Each branch declares its own adapter, DataSet and counters, so no value
                    ' carries over from an earlier click or from another branch. The adapter made
                    ' by New here is replaced by the one built from the query text just below.
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotal As Integer

                    ' The week starts at midnight on the latest Sunday on or before two days ago.
                    ' Day -1 is 1899-12-31, a Sunday. datediff counts days from it, the integer
                    ' division by 7 drops the part-week, and dateadd adds the whole weeks back
                    ' onto that Sunday. On a Wednesday the start is the Sunday three days earlier;
                    ' on a Tuesday, two days earlier. On a Monday it is eight days earlier, and on
                    ' a Sunday seven. There is no upper bound, so any later date also matches.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("SELECT count(*) as Total, RegDate, LEFT(Datename(weekday, convert(datetime,RegDate,105)), 10) Day FROM PatientMast WHERE convert(datetime,RegDate,105) >= dateadd(week, datediff(d, -1, getdate()-2)/7, -1) GROUP BY RegDate ORDER BY convert(datetime,RegDate,105) asc", objsqlhelper.con)

                    ' A newly created DataSet has no tables, so this Clear has nothing to empty.
                    ' Fill below is what creates Tables(0) with the query's columns.
                    dstDataSet.Clear()

                    ' Fill appends one DataTable holding every returned row. A week with no
                    ' registrations gives a table with zero rows, not an error. Fill runs before
                    ' anything on the chart changes, so if the query fails the previous chart
                    ' stays in place and only the message box appears.
                    sdaSqlAdapter.Fill(dstDataSet)
                    ' The old binding is dropped and the titles cleared before the new DataSet is
                    ' attached. Without Titles.Clear, every Show click would add one more title
                    ' above the chart.
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ' The chart keeps this reference after the branch ends. dstDataSet.Dispose at
                    ' the bottom does not detach it, and the next Show replaces it through the
                    ' Nothing assignment above.
                    ChartRegistration.DataSource = dstDataSet
                    ' Series.Clear also removes the designer's Series1, so only the series added
                    ' below are drawn.
                    ChartRegistration.Series.Clear()

                    ' The series is looked up by this name in the lines below. Every indexer
                    ' string must match it exactly, or the lookup fails and the handler ends in
                    ' the Catch.
                    ChartRegistration.Series.Add("Registration")
                    ' With values shown as labels, each point's Y value is written on its bar, so
                    ' a day with 4 registrations carries the label 4.
                    ChartRegistration.Series("Registration").IsValueShownAsLabel = True
                    ' Orange marks registration and the first series of the two-series views.
                    ' CornflowerBlue marks OPD, Receipt and each second series.
                    ChartRegistration.Series("Registration").Color = Color.Orange
                    ' The legend entry shows the series name, so this view's legend reads
                    ' Registration.
                    ChartRegistration.Series("Registration").IsVisibleInLegend = True

                    ' The loop below adds Total over all rows, so its result is the count for the
                    ' whole window. Rows of 3, 5 and 2 give 10.
                    intSubTotal = 0

                    ' With zero rows the upper bound is -1 and the body never runs, so the summary
                    ' shows 0.
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        ' Val turns each cell into a Double. Assigning the running sum back to an
                        ' Integer converts it to a whole number. For counts this is exact. A
                        ' running total above 2,147,483,647 raises an OverflowException, which the
                        ' Catch at the bottom shows.
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next

                    ' The & operator turns the Integer into its digits, so a total of 10 reads
                    ' "Total Patient Registration 10".
                    Label2.Text = "Total Patient Registration " & intSubTotal

                    ' The chart reads these member names when it binds the DataSet at its next
                    ' render. They must name columns of the query above, here "RegDate" and
                    ' "Total".
                    ChartRegistration.Series("Registration").XValueMember = "RegDate"
                    ChartRegistration.Series("Registration").YValueMembers = "Total"
                    ' The title is added only after the Titles.Clear earlier in the branch, so
                    ' exactly one title shows for each chart view.
                    ChartRegistration.Titles.Add("Patient Registration")

                    ' Disposing the adapter leaves objsqlhelper.con as it is, so the next Show
                    ' reuses the same connection.
                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                ' The month view keeps each date whose month and year both equal the server's
                ' current ones. For a run in March it takes 1 to 31 March of the current year
                ' only.
                If ComboBoxPeriod.Text = "This Month" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotal As Integer

                    ' Month and year are both matched against getdate(), so the same month in
                    ' earlier years is excluded. Days come back one row per stored date text.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select count(*) as Total, RegDate from PatientMast where datepart(month,convert(datetime,RegDate,105)) = datepart(month,getdate()) and datepart(year,convert(datetime,RegDate,105)) = datepart(year,getdate()) group by RegDate", objsqlhelper.con)

                    ' This query has no ORDER BY, so the order of the rows, and with it the order
                    ' of dates along the X axis, is whatever the server returns.
                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    ChartRegistration.Series.Clear()

                    ' Series.Clear above removed the Registration series left by the previous
                    ' click, so adding it again does not clash with an existing name.
                    ChartRegistration.Series.Add("Registration")
                    ChartRegistration.Series("Registration").IsValueShownAsLabel = True
                    ChartRegistration.Series("Registration").Color = Color.Orange
                    ChartRegistration.Series("Registration").IsVisibleInLegend = True

                    intSubTotal = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next

                    ' Each date row contributes its own count. Two registrations on the 1st and
                    ' five on the 2nd give "Total Patient Registration 7".
                    Label2.Text = "Total Patient Registration " & intSubTotal

                    ' Dates are bound as the stored text, so the X labels show RegDate exactly as
                    ' PatientMast holds it.
                    ChartRegistration.Series("Registration").XValueMember = "RegDate"
                    ChartRegistration.Series("Registration").YValueMembers = "Total"
                    ChartRegistration.Titles.Add("Patient Registration This Month")

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                ' The year view groups by month, so the chart has at most twelve points, one for
                ' each month with any registration this year.
                If ComboBoxPeriod.Text = "This Year" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    ' Registration counters are Integer in every period, so the yearly and
                    ' all-time totals are subject to the same Integer limit as the weekly one.
                    Dim intSubTotal As Integer

                    ' Grouping on the month number as well as the month name lets the rows be
                    ' ordered January to December. Ordering on the name alone would put April
                    ' first. The month-number column has no alias, so its DataTable column gets a
                    ' generated name and is not bound.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select count(*) as Total, datename(month,convert(datetime,RegDate,105)) as Month, month(convert(datetime,RegDate,105)) from PatientMast where datepart(year,convert(datetime,RegDate,105)) = datepart(year,getdate()) group by datename(month,convert(datetime,RegDate,105)), month(convert(datetime,RegDate,105)) order by month(convert(datetime,RegDate,105)) asc", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    ChartRegistration.Series.Clear()

                    ChartRegistration.Series.Add("Registration")
                    ChartRegistration.Series("Registration").IsValueShownAsLabel = True
                    ChartRegistration.Series("Registration").Color = Color.Orange
                    ChartRegistration.Series("Registration").IsVisibleInLegend = True

                    intSubTotal = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next

                    Label2.Text = "Total Patient Registration " & intSubTotal

                    ' The X axis reads the month names. The unnamed month-number column is not
                    ' bound and only fixes the row order inside the query.
                    ChartRegistration.Series("Registration").XValueMember = "Month"
                    ChartRegistration.Series("Registration").YValueMembers = "Total"
                    ' Date.Now.Year comes from the local clock, while the rows were filtered with
                    ' getdate() on the server. The two years match unless the clocks disagree
                    ' across a year boundary.
                    ChartRegistration.Titles.Add("Patient Registration Year " & Date.Now.Year & " Monthwise")

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                ' Yearwise has no date filter, so every row of PatientMast is counted, with one
                ' chart point per year.
                If ComboBoxPeriod.Text = "Yearwise" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotal As Integer

                    ' datename(year, ...) returns text, and the ordering is on that text. This
                    ' gives numeric order as long as every year has four digits.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select count(*) as Total, datename(year,convert(datetime,RegDate,105)) as Year from PatientMast group by datename(year,convert(datetime,RegDate,105)) order by datename(year,convert(datetime,RegDate,105)) asc", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    ChartRegistration.Series.Clear()

                    ChartRegistration.Series.Add("Registration")
                    ChartRegistration.Series("Registration").IsValueShownAsLabel = True
                    ChartRegistration.Series("Registration").Color = Color.Orange
                    ChartRegistration.Series("Registration").IsVisibleInLegend = True

                    intSubTotal = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next

                    ' Every row falls into some year group, so this total is the full row count of
                    ' PatientMast.
                    Label2.Text = "Total Patient Registration " & intSubTotal

                    ' Year is the text returned by datename, so the X labels are plain four-digit
                    ' year strings.
                    ChartRegistration.Series("Registration").XValueMember = "Year"
                    ChartRegistration.Series("Registration").YValueMembers = "Total"
                    ChartRegistration.Titles.Add("Patient Registration Yearwise")

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If
            End If

            ' OPD views count VisitDetails rows per VisitDate across the same four periods and
            ' with the same branch layout as the registration views. Only the table, the date
            ' column, the series name and the colour change.
            If Label1.Text = "OPD" Then
                If ComboBoxPeriod.Text = "This Week" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    ' The OPD counters are Integer, as in the registration views, so Val's Double
                    ' result is converted back on each addition.
                    Dim intSubTotal As Integer

                    ' Same week window and dd-mm-yyyy parsing as the registration query, applied
                    ' to VisitDate. Each row counts the visits for one stored date.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("SELECT count(*) as Total, VisitDate, LEFT(Datename(weekday, convert(datetime,VisitDate,105)), 10) Day FROM VisitDetails WHERE convert(datetime,VisitDate,105) >= dateadd(week, datediff(d, -1, getdate()-2)/7, -1) GROUP BY VisitDate ORDER BY convert(datetime,VisitDate,105) asc", objsqlhelper.con)
                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    ChartRegistration.Series.Clear()

                    ' The series is named OPD, and each indexer in this branch must use that same
                    ' string.
                    ChartRegistration.Series.Add("OPD")
                    ChartRegistration.Series("OPD").IsValueShownAsLabel = True
                    ChartRegistration.Series("OPD").Color = Color.CornflowerBlue
                    ChartRegistration.Series("OPD").IsVisibleInLegend = True

                    intSubTotal = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next

                    ' A week with 6 visits on one day and 9 on another reads "Total Patient OPD
                    ' 15".
                    Label2.Text = "Total Patient OPD " & intSubTotal

                    ChartRegistration.Series("OPD").XValueMember = "VisitDate"
                    ChartRegistration.Series("OPD").YValueMembers = "Total"
                    ChartRegistration.Titles.Add("Patient OPD")

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                If ComboBoxPeriod.Text = "This Month" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotal As Integer

                    ' Like the registration month query, this one has no ORDER BY, so the X order
                    ' of the dates is left to the server.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select count(*) as Total, VisitDate from VisitDetails where datepart(month,convert(datetime,VisitDate,105)) = datepart(month,getdate()) and datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by VisitDate", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    ChartRegistration.Series.Clear()

                    ChartRegistration.Series.Add("OPD")
                    ChartRegistration.Series("OPD").IsValueShownAsLabel = True
                    ChartRegistration.Series("OPD").Color = Color.CornflowerBlue
                    ChartRegistration.Series("OPD").IsVisibleInLegend = True

                    intSubTotal = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next

                    Label2.Text = "Total Patient OPD " & intSubTotal

                    ChartRegistration.Series("OPD").XValueMember = "VisitDate"
                    ChartRegistration.Series("OPD").YValueMembers = "Total"
                    ChartRegistration.Titles.Add("Patient OPD This Month")

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                If ComboBoxPeriod.Text = "This Year" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotal As Integer

                    ' Same month-number ordering as the registration year query. Here the number
                    ' is aliased M, and the chart binds only Month and Total.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select count(*) as Total, datename(month,convert(datetime,VisitDate,105)) as Month, month(convert(datetime,VisitDate,105)) as M from VisitDetails where datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by datename(month,convert(datetime,VisitDate,105)), month(convert(datetime,VisitDate,105)) order by month(convert(datetime,VisitDate,105)) asc", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    ChartRegistration.Series.Clear()

                    ChartRegistration.Series.Add("OPD")
                    ChartRegistration.Series("OPD").IsValueShownAsLabel = True
                    ChartRegistration.Series("OPD").Color = Color.CornflowerBlue
                    ChartRegistration.Series("OPD").IsVisibleInLegend = True

                    intSubTotal = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next

                    Label2.Text = "Total Patient OPD " & intSubTotal

                    ' Month gives the X labels. M is in the table but bound to nothing, so it
                    ' affects only the order the query produced.
                    ChartRegistration.Series("OPD").XValueMember = "Month"
                    ChartRegistration.Series("OPD").YValueMembers = "Total"
                    ChartRegistration.Titles.Add("Patient OPD Year " & Date.Now.Year & " Monthwise")

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                If ComboBoxPeriod.Text = "Yearwise" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotal As Integer

                    ' A VisitDate text that style 105 cannot convert makes SQL Server raise a
                    ' conversion error. The whole query then fails, the Catch shows the message,
                    ' and the chart keeps its earlier content because Fill runs before the chart
                    ' is touched.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select count(*) as Total, datename(year,convert(datetime,VisitDate,105)) as Year from VisitDetails group by datename(year,convert(datetime,VisitDate,105)) order by datename(year,convert(datetime,VisitDate,105)) asc", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    ChartRegistration.Series.Clear()

                    ChartRegistration.Series.Add("OPD")
                    ChartRegistration.Series("OPD").IsValueShownAsLabel = True
                    ChartRegistration.Series("OPD").Color = Color.CornflowerBlue
                    ChartRegistration.Series("OPD").IsVisibleInLegend = True

                    intSubTotal = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next

                    Label2.Text = "Total Patient OPD " & intSubTotal

                    ' Year is text from datename, so the axis labels are the year strings in the
                    ' text order the query returned.
                    ChartRegistration.Series("OPD").XValueMember = "Year"
                    ChartRegistration.Series("OPD").YValueMembers = "Total"
                    ChartRegistration.Titles.Add("Patient OPD Yearwise")

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If
            End If

            ' Receipt views sum ReceiptDetails.totalamount per date or period rather than counting
            ' rows, so each of the four branches keeps its running total in a Double.
            If Label1.Text = "Receipt" Then
                If ComboBoxPeriod.Text = "This Week" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    ' A Double keeps fractional amounts. An Integer counter would round each
                    ' partial sum to a whole number as it is stored.
                    Dim intSubTotal As Double

                    ' This query sums totalamount per visit date instead of counting rows, so
                    ' Label2 shows an amount, not a count.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("SELECT sum(totalamount) as Total, VisitDate, LEFT(Datename(weekday, convert(datetime,VisitDate,105)), 10) Day FROM ReceiptDetails WHERE convert(datetime,VisitDate,105) >= dateadd(week, datediff(d, -1, getdate()-2)/7, -1) GROUP BY VisitDate ORDER BY convert(datetime,VisitDate,105) asc", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    ChartRegistration.Series.Clear()

                    ChartRegistration.Series.Add("Receipt")
                    ChartRegistration.Series("Receipt").IsValueShownAsLabel = True
                    ChartRegistration.Series("Receipt").Color = Color.CornflowerBlue
                    ChartRegistration.Series("Receipt").IsVisibleInLegend = True

                    intSubTotal = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        ' The receipt sum is kept as a Double, so fractional amounts are carried
                        ' through. Rows of 100.50 and 200.50 give 301 in total.
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next

                    ' A Double is written without fixed decimals, so 301 shows as 301 and 301.25
                    ' as 301.25.
                    Label2.Text = "Total Receipt " & intSubTotal

                    ' Each X point is a stored VisitDate text, and its Y value is that day's
                    ' summed amount.
                    ChartRegistration.Series("Receipt").XValueMember = "VisitDate"
                    ChartRegistration.Series("Receipt").YValueMembers = "Total"
                    ChartRegistration.Titles.Add("This Week Receipt")

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                If ComboBoxPeriod.Text = "This Month" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotal As Double

                    ' Same month-and-year filter as the registration month query, here summing
                    ' totalamount per VisitDate. It too has no ORDER BY.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(totalamount) as Total, VisitDate from ReceiptDetails where datepart(month,convert(datetime,VisitDate,105)) = datepart(month,getdate()) and datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by VisitDate", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    ChartRegistration.Series.Clear()

                    ChartRegistration.Series.Add("Receipt")
                    ChartRegistration.Series("Receipt").IsValueShownAsLabel = True
                    ChartRegistration.Series("Receipt").Color = Color.CornflowerBlue
                    ChartRegistration.Series("Receipt").IsVisibleInLegend = True

                    intSubTotal = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next

                    Label2.Text = "Total Receipt " & intSubTotal

                    ChartRegistration.Series("Receipt").XValueMember = "VisitDate"
                    ChartRegistration.Series("Receipt").YValueMembers = "Total"
                    ChartRegistration.Titles.Add("This Month Receipt")

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                ' At most twelve monthly sums come back, ordered January first by the M column.
                If ComboBoxPeriod.Text = "This Year" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    ' Monthly receipt sums are Double, like the week and month ones, so fractions
                    ' carry into the year's figure.
                    Dim intSubTotal As Double

                    ' Months are ordered by their number, as in the OPD year query. The series
                    ' binds Month for X and Total for Y.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(totalamount) as Total, datename(month,convert(datetime,VisitDate,105)) as Month, month(convert(datetime,VisitDate,105)) as M from ReceiptDetails where datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by datename(month,convert(datetime,VisitDate,105)), month(convert(datetime,VisitDate,105)) order by month(convert(datetime,VisitDate,105)) asc", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    ChartRegistration.Series.Clear()

                    ChartRegistration.Series.Add("Receipt")
                    ChartRegistration.Series("Receipt").IsValueShownAsLabel = True
                    ChartRegistration.Series("Receipt").Color = Color.CornflowerBlue
                    ChartRegistration.Series("Receipt").IsVisibleInLegend = True

                    intSubTotal = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next

                    Label2.Text = "Total Receipt " & intSubTotal

                    ChartRegistration.Series("Receipt").XValueMember = "Month"
                    ChartRegistration.Series("Receipt").YValueMembers = "Total"
                    ChartRegistration.Titles.Add("Patient OPD Year " & Date.Now.Year & " Monthwise")

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                If ComboBoxPeriod.Text = "Yearwise" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotal As Double

                    ' Every receipt row is included. Grouping by the year text gives one summed
                    ' amount per year.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(totalamount) as Total, datename(year,convert(datetime,VisitDate,105)) as Year from ReceiptDetails group by datename(year,convert(datetime,VisitDate,105)) order by datename(year,convert(datetime,VisitDate,105)) asc", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    ChartRegistration.Series.Clear()

                    ChartRegistration.Series.Add("Receipt")
                    ChartRegistration.Series("Receipt").IsValueShownAsLabel = True
                    ChartRegistration.Series("Receipt").Color = Color.CornflowerBlue
                    ChartRegistration.Series("Receipt").IsVisibleInLegend = True

                    intSubTotal = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next

                    ' Adding the yearly sums gives the total of totalamount across all of
                    ' ReceiptDetails.
                    Label2.Text = "Total Receipt " & intSubTotal

                    ChartRegistration.Series("Receipt").XValueMember = "Year"
                    ChartRegistration.Series("Receipt").YValueMembers = "Total"
                    ChartRegistration.Titles.Add("Receipt Yearwise")

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If
            End If

            ' NewFollow views draw two series from one DataSet. NewCase and FollowupCase are
            ' summed per date, month or year from ViewNewFollowGraph, and both sums and their
            ' total appear in Label2 and the title.
            If Label1.Text = "NewFollow" Then
                If ComboBoxPeriod.Text = "This Week" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    ' Separate counters let Label2 and the title show each sum as well as their
                    ' total.
                    Dim intSubTotalNewCase As Integer
                    Dim intSubTotalFollowupCase As Integer

                    ' Here the rows are ordered by the converted date, so the days run in calendar
                    ' order. NewCase and FollowupCase are summed per date from ViewNewFollowGraph.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("SELECT sum(NewCase) as NewCase, sum(FollowupCase) as FollowupCase, VisitDate, LEFT(Datename(weekday, convert(datetime,VisitDate,105)), 10) Day FROM ViewNewFollowGraph WHERE convert(datetime,VisitDate,105) >= dateadd(week, datediff(d, -1, getdate()-2)/7, -1) GROUP BY VisitDate ORDER BY convert(datetime,VisitDate,105) asc", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    'Reset the series
                    ChartRegistration.Series.Clear()
                    'Add the series in the chart
                    ChartRegistration.Series.Add("NewCase")
                    ' Both series read from the same DataSet rows, one column each. The second
                    ' series is added after the first, so its bars come second in the legend.
                    ChartRegistration.Series.Add("FollowupCase")

                    'NewCase Chart Properties
                    ChartRegistration.Series("NewCase").IsValueShownAsLabel = True
                    ChartRegistration.Series("NewCase").Color = Color.Orange
                    ChartRegistration.Series("NewCase").IsVisibleInLegend = True

                    'FollowupCase Chart Properties
                    ChartRegistration.Series("FollowupCase").IsValueShownAsLabel = True
                    ChartRegistration.Series("FollowupCase").Color = Color.CornflowerBlue
                    ChartRegistration.Series("FollowupCase").IsVisibleInLegend = True

                    ' Both counters start at zero and advance in the same pass over the rows.
                    intSubTotalNewCase = 0
                    intSubTotalFollowupCase = 0

                    ' One pass reads both columns from each row. For rows of (4, 10) and (8, 20)
                    ' the counters end at 12 and 30.
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalNewCase = intSubTotalNewCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("NewCase"))
                        intSubTotalFollowupCase = intSubTotalFollowupCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("FollowupCase"))
                    Next

                    ' In VB, + binds tighter than &, so the new and follow-up sums are added as
                    ' numbers before being joined into the text. With 12 new and 30 follow-up this
                    ' reads "...: 42   NewCase : 12   FollowupCase : 30". Writing & between the
                    ' two sums would give "1230" instead.
                    Label2.Text = "Total This Week New/Followup OPD : " & intSubTotalNewCase + intSubTotalFollowupCase & "   NewCase : " & intSubTotalNewCase & "   FollowupCase : " & intSubTotalFollowupCase

                    ' The X member is set on NewCase, the first series. In this branch
                    ' FollowupCase gets only a Y member.
                    ChartRegistration.Series("NewCase").XValueMember = "VisitDate"
                    ChartRegistration.Series("NewCase").YValueMembers = "NewCase"
                    ChartRegistration.Series("FollowupCase").YValueMembers = "FollowupCase"
                    ' The title repeats the Label2 figures in slightly different wording. The same
                    ' rule of + before & makes its first figure the sum of both counters.
                    ChartRegistration.Titles.Add("This Week Total NewFollowup : " & intSubTotalNewCase + intSubTotalFollowupCase & "   NewCase : " & intSubTotalNewCase & " FollowupCase : " & intSubTotalFollowupCase)

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                If ComboBoxPeriod.Text = "This Month" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotalNewCase As Integer
                    Dim intSubTotalFollowupCase As Integer

                    ' Unlike the registration and OPD month queries, this one orders by the
                    ' converted date, so the days appear in calendar order.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(NewCase) as NewCase, sum(FollowupCase) as FollowupCase, VisitDate from ViewNewFollowGraph where datepart(month,convert(datetime,VisitDate,105)) = datepart(month,getdate()) and datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by VisitDate order by convert(datetime,VisitDate,105)", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    'Reset the series
                    ChartRegistration.Series.Clear()
                    'Add the series in the chart
                    ChartRegistration.Series.Add("NewCase")
                    ' The series are added in the same order as in the week branch, so the colours
                    ' set below match that view.
                    ChartRegistration.Series.Add("FollowupCase")

                    'NewCase Chart Properties
                    ChartRegistration.Series("NewCase").IsValueShownAsLabel = True
                    ChartRegistration.Series("NewCase").Color = Color.Orange
                    ChartRegistration.Series("NewCase").IsVisibleInLegend = True

                    'FollowupCase Chart Properties
                    ChartRegistration.Series("FollowupCase").IsValueShownAsLabel = True
                    ChartRegistration.Series("FollowupCase").Color = Color.CornflowerBlue
                    ChartRegistration.Series("FollowupCase").IsVisibleInLegend = True

                    intSubTotalNewCase = 0
                    intSubTotalFollowupCase = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalNewCase = intSubTotalNewCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("NewCase"))
                        intSubTotalFollowupCase = intSubTotalFollowupCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("FollowupCase"))
                    Next

                    ' With 12 new and 30 follow-up this month it reads "Total New/Followup OPD :
                    ' 42   NewCase : 12   FollowupCase : 30".
                    Label2.Text = "Total New/Followup OPD : " & intSubTotalNewCase + intSubTotalFollowupCase & "   NewCase : " & intSubTotalNewCase & "   FollowupCase : " & intSubTotalFollowupCase

                    ChartRegistration.Series("NewCase").XValueMember = "VisitDate"
                    ChartRegistration.Series("NewCase").YValueMembers = "NewCase"
                    ChartRegistration.Series("FollowupCase").YValueMembers = "FollowupCase"
                    ChartRegistration.Titles.Add("This Month NewFollowup : " & intSubTotalNewCase + intSubTotalFollowupCase & " NewCase : " & intSubTotalNewCase & " FollowupCase : " & intSubTotalFollowupCase)

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                If ComboBoxPeriod.Text = "This Year" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotalNewCase As Integer
                    Dim intSubTotalFollowupCase As Integer

                    ' This relies on ViewNewFollowGraph exposing [Month], M and VisitDate.
                    ' Grouping on M together with the month name keeps the months in calendar
                    ' order.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(NewCase) as NewCase, sum(FollowupCase) as FollowupCase, [Month], M from ViewNewFollowGraph where datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by [Month],[M] order by M", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    'Reset the series
                    ChartRegistration.Series.Clear()
                    'Add the series in the chart
                    ChartRegistration.Series.Add("NewCase")
                    ChartRegistration.Series.Add("FollowupCase")

                    'NewCase Chart Properties
                    ChartRegistration.Series("NewCase").IsValueShownAsLabel = True
                    ChartRegistration.Series("NewCase").Color = Color.Orange
                    ChartRegistration.Series("NewCase").IsVisibleInLegend = True

                    'FollowupCase Chart Properties
                    ChartRegistration.Series("FollowupCase").IsValueShownAsLabel = True
                    ChartRegistration.Series("FollowupCase").Color = Color.CornflowerBlue
                    ChartRegistration.Series("FollowupCase").IsVisibleInLegend = True

                    intSubTotalNewCase = 0
                    intSubTotalFollowupCase = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalNewCase = intSubTotalNewCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("NewCase"))
                        intSubTotalFollowupCase = intSubTotalFollowupCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("FollowupCase"))
                    Next

                    ' Yearly sums of 120 new and 300 follow-up read "Total OPD 420   NewCase : 120
                    ' FollowupCase : 300".
                    Label2.Text = "Total OPD " & intSubTotalNewCase + intSubTotalFollowupCase & "   NewCase : " & intSubTotalNewCase & "   FollowupCase : " & intSubTotalFollowupCase

                    ' Month comes from the view and labels the X axis. M is not bound and only
                    ' orders the rows.
                    ChartRegistration.Series("NewCase").XValueMember = "Month"
                    ChartRegistration.Series("NewCase").YValueMembers = "NewCase"
                    ChartRegistration.Series("FollowupCase").YValueMembers = "FollowupCase"
                    ' This title shows the two sums but not their total, which only Label2 carries
                    ' in this view.
                    ChartRegistration.Titles.Add("Year " & Date.Now.Year & " NewCase : " & intSubTotalNewCase & " FollowupCase : " & intSubTotalFollowupCase)

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                If ComboBoxPeriod.Text = "Yearwise" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotalNewCase As Integer
                    Dim intSubTotalFollowupCase As Integer

                    ' Year is a column of the view itself, not computed in this query. Ordering
                    ' and grouping follow whatever type the view gives it.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(NewCase) as NewCase, sum(FollowupCase) as FollowupCase, Year from ViewNewFollowGraph group by Year order by Year", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    'Reset the series
                    ChartRegistration.Series.Clear()
                    'Add the series in the chart
                    ChartRegistration.Series.Add("NewCase")
                    ChartRegistration.Series.Add("FollowupCase")

                    'NewCase Chart Properties
                    ChartRegistration.Series("NewCase").IsValueShownAsLabel = True
                    ChartRegistration.Series("NewCase").Color = Color.Orange
                    ChartRegistration.Series("NewCase").IsVisibleInLegend = True

                    'FollowupCase Chart Properties
                    ChartRegistration.Series("FollowupCase").IsValueShownAsLabel = True
                    ChartRegistration.Series("FollowupCase").Color = Color.CornflowerBlue
                    ChartRegistration.Series("FollowupCase").IsVisibleInLegend = True

                    intSubTotalNewCase = 0
                    intSubTotalFollowupCase = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalNewCase = intSubTotalNewCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("NewCase"))
                        intSubTotalFollowupCase = intSubTotalFollowupCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("FollowupCase"))
                    Next

                    ' Adding the per-year sums gives all-time figures, because the Yearwise query
                    ' has no date filter.
                    Label2.Text = "Total OPD " & intSubTotalNewCase + intSubTotalFollowupCase & "   Total NewCase : " & intSubTotalNewCase & " and Total FollowupCase : " & intSubTotalFollowupCase

                    ChartRegistration.Series("NewCase").XValueMember = "Year"
                    ' In this branch both series take their X values from Year.
                    ChartRegistration.Series("FollowupCase").XValueMember = "Year"
                    ChartRegistration.Series("NewCase").YValueMembers = "NewCase"
                    ChartRegistration.Series("FollowupCase").YValueMembers = "FollowupCase"
                    ChartRegistration.Titles.Add("OPD New/Followup Yearwise " & intSubTotalNewCase + intSubTotalFollowupCase & "   Total NewCase : " & intSubTotalNewCase & " and Total FollowupCase : " & intSubTotalFollowupCase)

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If
            End If

            ' PaidUnpaid views split ViewPaidUnpaidGraph.paidreceipt by sign into Paid and
            ' OutStandingPaid, and draw the two as separate series across the same four periods.
            If Label1.Text = "PaidUnpaid" Then
                If ComboBoxPeriod.Text = "This Week" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    ' Both running sums are Double, so amounts with fractions are kept exact to
                    ' the cent as far as Double allows.
                    Dim intSubTotalPaid As Double
                    Dim intSubTotalOutStandingPaid As Double

                    ' Positive paidreceipt values are summed as Paid. Negative ones are summed and
                    ' then negated, so OutStandingPaid comes out positive. For rows 500, -200, 300
                    ' and -50 on one day, Paid is 800 and OutStandingPaid is 250. A row of exactly
                    ' zero adds to neither.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(case when paidreceipt>0 then paidreceipt else 0 end) as Paid,sum(case when paidreceipt<0 then paidreceipt else 0 end) * -1 as OutStandingPaid,VisitDate, LEFT(Datename(weekday, convert(datetime,VisitDate,105)), 10) Day FROM ViewPaidUnpaidGraph WHERE convert(datetime,VisitDate,105) >= dateadd(week, datediff(d, -1, getdate()-2)/7, -1) GROUP BY VisitDate ORDER BY convert(datetime,VisitDate,105) asc", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    'Reset the series
                    ChartRegistration.Series.Clear()
                    'Add the series in the chart
                    ChartRegistration.Series.Add("Paid")
                    ChartRegistration.Series.Add("OutStandingPaid")

                    'Paid Chart Properties
                    ChartRegistration.Series("Paid").IsValueShownAsLabel = True
                    ' Paid takes the first colour and OutStandingPaid the second, the same pairing
                    ' as NewCase and FollowupCase.
                    ChartRegistration.Series("Paid").Color = Color.Orange
                    ChartRegistration.Series("Paid").IsVisibleInLegend = True

                    'OutStandingPaid Chart Properties
                    ChartRegistration.Series("OutStandingPaid").IsValueShownAsLabel = True
                    ChartRegistration.Series("OutStandingPaid").Color = Color.CornflowerBlue
                    ChartRegistration.Series("OutStandingPaid").IsVisibleInLegend = True

                    intSubTotalPaid = 0
                    intSubTotalOutStandingPaid = 0

                    ' Both columns come back non-negative from the query, so the running totals
                    ' only grow. A single day holding the 800 and 250 example leaves them at 800
                    ' and 250.
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalPaid = intSubTotalPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Paid"))
                        intSubTotalOutStandingPaid = intSubTotalOutStandingPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("OutStandingPaid"))
                    Next

                    ' The collection figure is Paid plus OutStandingPaid, which is the sum of the
                    ' absolute paidreceipt values. With the 800 and 250 above it is 1050. As in
                    ' the New/Followup label, the + is evaluated before the &.
                    Label2.Text = "This Week Collection : " & intSubTotalPaid + intSubTotalOutStandingPaid & "   Paid : " & intSubTotalPaid & "   OutStandingPaid : " & intSubTotalOutStandingPaid

                    ' Paid carries the X member. OutStandingPaid gets only its Y member, as in the
                    ' NewFollow week view.
                    ChartRegistration.Series("Paid").XValueMember = "VisitDate"
                    ChartRegistration.Series("Paid").YValueMembers = "Paid"
                    ChartRegistration.Series("OutStandingPaid").YValueMembers = "OutStandingPaid"
                    ChartRegistration.Titles.Add("This Week Collection : " & intSubTotalPaid + intSubTotalOutStandingPaid & "   Paid : " & intSubTotalPaid & " OutStandingPaid : " & intSubTotalOutStandingPaid)

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                If ComboBoxPeriod.Text = "This Month" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotalPaid As Double
                    Dim intSubTotalOutStandingPaid As Double

                    ' Same Paid and OutStandingPaid split as the week query, limited to the
                    ' current month and year and ordered by the converted date.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(case when paidreceipt>0 then paidreceipt else 0 end) as Paid,sum(case when paidreceipt<0 then paidreceipt else 0 end) * -1 as OutStandingPaid,VisitDate from ViewPaidUnpaidGraph where datepart(month,convert(datetime,VisitDate,105)) = datepart(month,getdate()) and datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by VisitDate order by convert(datetime,VisitDate,105)", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet

                    'Reset the series
                    ChartRegistration.Series.Clear()
                    'Add the series in the chart
                    ChartRegistration.Series.Add("Paid")
                    ChartRegistration.Series.Add("OutStandingPaid")

                    'Paid Chart Properties
                    ChartRegistration.Series("Paid").IsValueShownAsLabel = True
                    ChartRegistration.Series("Paid").Color = Color.Orange
                    ChartRegistration.Series("Paid").IsVisibleInLegend = True

                    'OutStandingPaid Chart Properties
                    ChartRegistration.Series("OutStandingPaid").IsValueShownAsLabel = True
                    ChartRegistration.Series("OutStandingPaid").Color = Color.CornflowerBlue
                    ChartRegistration.Series("OutStandingPaid").IsVisibleInLegend = True

                    intSubTotalPaid = 0
                    intSubTotalOutStandingPaid = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalPaid = intSubTotalPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Paid"))
                        intSubTotalOutStandingPaid = intSubTotalOutStandingPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("OutStandingPaid"))
                    Next

                    ' As in the week view, the first figure is Paid plus OutStandingPaid, added
                    ' before the text is joined.
                    Label2.Text = "This Month Total Collection : " & intSubTotalPaid + intSubTotalOutStandingPaid & "   Paid : " & intSubTotalPaid & "   OutStadningPaid : " & intSubTotalOutStandingPaid

                    ChartRegistration.Series("Paid").XValueMember = "VisitDate"
                    ChartRegistration.Series("Paid").YValueMembers = "Paid"
                    ChartRegistration.Series("OutStandingPaid").YValueMembers = "OutStandingPaid"
                    ChartRegistration.Titles.Add("This Month Collection : " & intSubTotalPaid + intSubTotalOutStandingPaid & " Paid : " & intSubTotalPaid & " OutStandingPaid : " & intSubTotalOutStandingPaid)

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                If ComboBoxPeriod.Text = "This Year" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotalPaid As Double
                    Dim intSubTotalOutStandingPaid As Double

                    ' Same split again, grouped by month. The month number orders the rows, and
                    ' the name labels the X axis.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(case when paidreceipt>0 then paidreceipt else 0 end) as Paid,sum(case when paidreceipt<0 then paidreceipt else 0 end) * -1 as OutStandingPaid,datename(month,convert(datetime,VisitDate,105)) as Month, month(convert(datetime,VisitDate,105)) as M from viewpaidunpaidgraph where datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by datename(month,convert(datetime,VisitDate,105)), month(convert(datetime,VisitDate,105)) order by month(convert(datetime,VisitDate,105)) asc", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet

                    'Reset the series
                    ChartRegistration.Series.Clear()
                    'Add the series in the chart
                    ChartRegistration.Series.Add("Paid")
                    ChartRegistration.Series.Add("OutStandingPaid")

                    'Paid Chart Properties
                    ChartRegistration.Series("Paid").IsValueShownAsLabel = True
                    ChartRegistration.Series("Paid").Color = Color.Orange
                    ChartRegistration.Series("Paid").IsVisibleInLegend = True

                    'OutStandingPaid Chart Properties
                    ChartRegistration.Series("OutStandingPaid").IsValueShownAsLabel = True
                    ChartRegistration.Series("OutStandingPaid").Color = Color.CornflowerBlue
                    ChartRegistration.Series("OutStandingPaid").IsVisibleInLegend = True

                    intSubTotalPaid = 0
                    intSubTotalOutStandingPaid = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalPaid = intSubTotalPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Paid"))
                        intSubTotalOutStandingPaid = intSubTotalOutStandingPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("OutStandingPaid"))
                    Next

                    Label2.Text = "This Year Collection " & intSubTotalPaid + intSubTotalOutStandingPaid & "   Paid : " & intSubTotalPaid & "   OutStandingPaid : " & intSubTotalOutStandingPaid

                    ' Month names label the X axis. M only orders the rows in the query.
                    ChartRegistration.Series("Paid").XValueMember = "Month"
                    ChartRegistration.Series("Paid").YValueMembers = "Paid"
                    ChartRegistration.Series("OutStandingPaid").YValueMembers = "OutStandingPaid"
                    ' This title lists Paid and OutStandingPaid separately. Their sum appears only
                    ' in Label2 for this period.
                    ChartRegistration.Titles.Add("Year " & Date.Now.Year & " Total Collection   Paid : " & intSubTotalPaid & " OutStandingPaid : " & intSubTotalOutStandingPaid)

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                If ComboBoxPeriod.Text = "Yearwise" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotalPaid As Double
                    Dim intSubTotalOutStandingPaid As Double

                    ' Grouped by the Year column that ViewPaidUnpaidGraph supplies. The Paid and
                    ' OutStandingPaid rule is the same as in the other periods.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(case when paidreceipt>0 then paidreceipt else 0 end) as Paid,sum(case when paidreceipt<0 then paidreceipt else 0 end) * -1 as OutStandingPaid,Year from ViewPaidUnpaidGraph group by Year order by Year", objsqlhelper.con)

                    dstDataSet.Clear()

                    sdaSqlAdapter.Fill(dstDataSet)
                    ChartRegistration.DataSource = Nothing
                    ChartRegistration.Titles.Clear()

                    ChartRegistration.DataSource = dstDataSet
                    'Reset the series
                    ChartRegistration.Series.Clear()
                    'Add the series in the chart
                    ChartRegistration.Series.Add("Paid")
                    ChartRegistration.Series.Add("OutStandingPaid")

                    'Paid Chart Properties
                    ChartRegistration.Series("Paid").IsValueShownAsLabel = True
                    ChartRegistration.Series("Paid").Color = Color.Orange
                    ChartRegistration.Series("Paid").IsVisibleInLegend = True

                    'OutStandingPaid Chart Properties
                    ChartRegistration.Series("OutStandingPaid").IsValueShownAsLabel = True
                    ChartRegistration.Series("OutStandingPaid").Color = Color.CornflowerBlue
                    ChartRegistration.Series("OutStandingPaid").IsVisibleInLegend = True

                    intSubTotalPaid = 0
                    intSubTotalOutStandingPaid = 0

                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalPaid = intSubTotalPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Paid"))
                        intSubTotalOutStandingPaid = intSubTotalOutStandingPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("OutStandingPaid"))
                    Next

                    Label2.Text = "Total Collection Yearwise" & intSubTotalPaid + intSubTotalOutStandingPaid & "   Total Paid : " & intSubTotalPaid & " and Total OutStandingPaid : " & intSubTotalOutStandingPaid

                    ' Both series take Year as X here, so their bars line up year by year.
                    ChartRegistration.Series("Paid").XValueMember = "Year"
                    ChartRegistration.Series("OutStandingPaid").XValueMember = "Year"
                    ChartRegistration.Series("Paid").YValueMembers = "Paid"
                    ChartRegistration.Series("OutStandingPaid").YValueMembers = "OutStandingPaid"
                    ChartRegistration.Titles.Add("Collection Yearwise " & intSubTotalPaid + intSubTotalOutStandingPaid & "   Total Paid : " & intSubTotalPaid & " and Total OutStandingPaid : " & intSubTotalOutStandingPaid)

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If
            End If

            ' The Home view fills the six tiles one query after another, using the same SQL as the
            ' chart views for the same period. Nothing is bound to the chart here.
            If Label1.Text = "Home" Then
                ' Each of the five steps below builds a new adapter, clears the one DataSet and
                ' fills it again, then writes one or more tiles from the fresh rows.
                If ComboBoxPeriod.Text = "This Week" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    ' intSubTotal is a Double here, unlike the Integer counters of the count
                    ' charts, so the count tiles are not bound by the Integer limit.
                    Dim intSubTotal As Double

                    'Patient Registration
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("SELECT count(*) as Total, RegDate, LEFT(Datename(weekday, convert(datetime,RegDate,105)), 10) Day FROM PatientMast WHERE convert(datetime,RegDate,105) >= dateadd(week, datediff(d, -1, getdate()-2)/7, -1) GROUP BY RegDate ORDER BY RegDate", objsqlhelper.con)
                    ' DataSet.Clear empties the rows but keeps the columns made by earlier Fills,
                    ' since every Fill here lands in the same first table. Clearing before each
                    ' Fill means the loop sums only rows from the query just run. Each loop reads
                    ' only the columns of its own query.
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    ' The sum is reset before every step, so each tile shows only its own query's
                    ' result.
                    intSubTotal = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next
                    ' A Double assigned to Text becomes its plain digits, with no
                    ' grouping separators.
                    LabelRegistration.Text = intSubTotal
                    'End Patient Registration
                    'Receipt
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("SELECT sum(totalamount) as Total, VisitDate, LEFT(Datename(weekday, convert(datetime,VisitDate,105)), 10) Day FROM ReceiptDetails WHERE convert(datetime,VisitDate,105) >= dateadd(week, datediff(d, -1, getdate()-2)/7, -1) GROUP BY VisitDate ORDER BY VisitDate", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next
                    ' The receipt tile shows the summed totalamount with any fraction, since
                    ' intSubTotal is a Double.
                    LabelReceipt.Text = intSubTotal
                    'End Receipt
                    'OPD
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("SELECT count(*) as Total, VisitDate, LEFT(Datename(weekday, convert(datetime,VisitDate,105)), 10) Day FROM VisitDetails WHERE convert(datetime,VisitDate,105) >= dateadd(week, datediff(d, -1, getdate()-2)/7, -1) GROUP BY VisitDate ORDER BY VisitDate", objsqlhelper.con)
                    ' OPD counts are summed in the same Double. Counts have no fraction, so the
                    ' tile shows a whole number.
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next
                    LabelOPD.Text = intSubTotal
                    'End OPD
                    'New/Followup OPD
                    Dim intSubTotalNewCase As Integer
                    Dim intSubTotalFollowupCase As Integer
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("SELECT sum(NewCase) as NewCase, sum(FollowupCase) as FollowupCase, VisitDate, LEFT(Datename(weekday, convert(datetime,VisitDate,105)), 10) Day FROM ViewNewFollowGraph WHERE convert(datetime,VisitDate,105) >= dateadd(week, datediff(d, -1, getdate()-2)/7, -1) GROUP BY VisitDate ORDER BY convert(datetime,VisitDate,105) asc", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    intSubTotalNewCase = 0
                    intSubTotalFollowupCase = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalNewCase = intSubTotalNewCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("NewCase"))
                        intSubTotalFollowupCase = intSubTotalFollowupCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("FollowupCase"))
                    Next
                    ' intSubTotal was set to zero just above, so this tile shows the NewCase sum
                    ' alone, and the next tile the FollowupCase sum alone.
                    LabelNewOPD.Text = intSubTotal + intSubTotalNewCase
                    LabelFollowupOPD.Text = intSubTotal + intSubTotalFollowupCase
                    'End New/Followup OPD
                    'Paid Unpaid
                    Dim intSubTotalPaid As Double
                    Dim intSubTotalOutStandingPaid As Double
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(case when paidreceipt>0 then paidreceipt else 0 end) as Paid,sum(case when paidreceipt<0 then paidreceipt else 0 end) * -1 as OutStandingPaid,VisitDate, LEFT(Datename(weekday, convert(datetime,VisitDate,105)), 10) Day FROM ViewPaidUnpaidGraph WHERE convert(datetime,VisitDate,105) >= dateadd(week, datediff(d, -1, getdate()-2)/7, -1) GROUP BY VisitDate ORDER BY convert(datetime,VisitDate,105) asc", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    ' intSubTotalPaid and intSubTotalOutStandingPaid are never reset inside this
                    ' block. They start at zero because the block runs at most once per Show
                    ' click; the counters reset here belong to the New/Followup step.
                    intSubTotal = 0
                    intSubTotalNewCase = 0
                    intSubTotalFollowupCase = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalPaid = intSubTotalPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Paid"))
                        intSubTotalOutStandingPaid = intSubTotalOutStandingPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("OutStandingPaid"))
                    Next
                    ' Each of these tiles shows one sign's share of paidreceipt. With the 800 and
                    ' 250 example the three tiles read 800, 250 and 1050.
                    LabelPaidCollection.Text = intSubTotalPaid
                    LabelOutStandingCollection.Text = intSubTotalOutStandingPaid
                    ' The total tile is paid plus outstanding, the same figure Label2 shows in the
                    ' Paid/Outstanding chart view.
                    LabelTotalCollection.Text = intSubTotalPaid + intSubTotalOutStandingPaid
                    'End Paid Unpaid


                    sdaSqlAdapter.Dispose()
                    ' The connection stays open after these calls and is ready for the next Show.
                    dstDataSet.Dispose()
                End If

                ' The month tiles use the same month-and-year filter as the chart views. Here OPD
                ' is filled before Receipt, which does not change any figure because each step
                ' resets its own sum.
                If ComboBoxPeriod.Text = "This Month" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotal As Double

                    'Patient Registration
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select count(*) as Total, RegDate from PatientMast where datepart(month,convert(datetime,RegDate,105)) = datepart(month,getdate()) and datepart(year,convert(datetime,RegDate,105)) = datepart(year,getdate()) group by RegDate", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next
                    LabelRegistration.Text = intSubTotal
                    'End Patient Registration
                    'OPD
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select count(*) as Total, VisitDate from VisitDetails where datepart(month,convert(datetime,VisitDate,105)) = datepart(month,getdate()) and datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by VisitDate", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next
                    LabelOPD.Text = intSubTotal
                    'End OPD
                    'Receipt
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(totalamount) as Total, VisitDate from ReceiptDetails where datepart(month,convert(datetime,VisitDate,105)) = datepart(month,getdate()) and datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by VisitDate", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next
                    LabelReceipt.Text = intSubTotal
                    'End Receipt
                    'New/Followup OPD
                    Dim intSubTotalNewCase As Integer
                    Dim intSubTotalFollowupCase As Integer
                    ' Both sums come from one query, so the new and follow-up tiles always cover
                    ' the same days.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(NewCase) as NewCase, sum(FollowupCase) as FollowupCase, VisitDate from ViewNewFollowGraph where datepart(month,convert(datetime,VisitDate,105)) = datepart(month,getdate()) and datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by VisitDate order by convert(datetime,VisitDate,105)", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    ' This intSubTotal reset only keeps the two additions below at the bare case
                    ' sums.
                    intSubTotal = 0
                    intSubTotalNewCase = 0
                    intSubTotalFollowupCase = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalNewCase = intSubTotalNewCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("NewCase"))
                        intSubTotalFollowupCase = intSubTotalFollowupCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("FollowupCase"))
                    Next
                    LabelNewOPD.Text = intSubTotal + intSubTotalNewCase
                    LabelFollowupOPD.Text = intSubTotal + intSubTotalFollowupCase
                    'End New/Followup OPD
                    'Paid Unpaid
                    Dim intSubTotalPaid As Double
                    Dim intSubTotalOutStandingPaid As Double
                    ' Same sign split as the PaidUnpaid month chart. The rows are ordered by date,
                    ' but only their sums are used.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(case when paidreceipt>0 then paidreceipt else 0 end) as Paid,sum(case when paidreceipt<0 then paidreceipt else 0 end) * -1 as OutStandingPaid,VisitDate from ViewPaidUnpaidGraph where datepart(month,convert(datetime,VisitDate,105)) = datepart(month,getdate()) and datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by VisitDate order by convert(datetime,VisitDate,105)", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    intSubTotalNewCase = 0
                    intSubTotalFollowupCase = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalPaid = intSubTotalPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Paid"))
                        intSubTotalOutStandingPaid = intSubTotalOutStandingPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("OutStandingPaid"))
                    Next
                    LabelPaidCollection.Text = intSubTotalPaid
                    LabelOutStandingCollection.Text = intSubTotalOutStandingPaid
                    ' The total tile is the paid and outstanding sums added as Doubles, so 800.5
                    ' and 250 show as 1050.5.
                    LabelTotalCollection.Text = intSubTotalPaid + intSubTotalOutStandingPaid
                    'End Paid Unpaid

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                ' The year tiles reuse the monthly queries of the This Year charts. Summing the
                ' month rows gives the year's figure: months of 40, 55 and 30 registrations give
                ' 115.
                If ComboBoxPeriod.Text = "This Year" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotal As Double

                    'Patient Registration
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select count(*) as Total, datename(month,convert(datetime,RegDate,105)) as Month, month(convert(datetime,RegDate,105)) from PatientMast where datepart(year,convert(datetime,RegDate,105)) = datepart(year,getdate()) group by datename(month,convert(datetime,RegDate,105)), month(convert(datetime,RegDate,105)) order by month(convert(datetime,RegDate,105)) asc", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next
                    LabelRegistration.Text = intSubTotal
                    'End Patient Registration
                    'OPD
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select count(*) as Total, datename(month,convert(datetime,VisitDate,105)) as Month, month(convert(datetime,VisitDate,105)) as M from VisitDetails where datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by datename(month,convert(datetime,VisitDate,105)), month(convert(datetime,VisitDate,105)) order by month(convert(datetime,VisitDate,105)) asc", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next
                    LabelOPD.Text = intSubTotal
                    'End OPD
                    'Receipt
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(totalamount) as Total, datename(month,convert(datetime,VisitDate,105)) as Month, month(convert(datetime,VisitDate,105)) as M from ReceiptDetails where datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by datename(month,convert(datetime,VisitDate,105)), month(convert(datetime,VisitDate,105)) order by month(convert(datetime,VisitDate,105)) asc", objsqlhelper.con)
                    ' The monthly receipt sums are added into one yearly amount for the tile.
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next
                    LabelReceipt.Text = intSubTotal
                    'End Receipt
                    'New/Followup OPD
                    Dim intSubTotalNewCase As Integer
                    Dim intSubTotalFollowupCase As Integer
                    ' Month and M come from the view, but only the two case sums are read here.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(NewCase) as NewCase, sum(FollowupCase) as FollowupCase, [Month], M from ViewNewFollowGraph where datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by [Month],[M] order by M", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    intSubTotalNewCase = 0
                    intSubTotalFollowupCase = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalNewCase = intSubTotalNewCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("NewCase"))
                        intSubTotalFollowupCase = intSubTotalFollowupCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("FollowupCase"))
                    Next
                    LabelNewOPD.Text = intSubTotal + intSubTotalNewCase
                    LabelFollowupOPD.Text = intSubTotal + intSubTotalFollowupCase
                    'End New/Followup OPD
                    'Paid Unpaid
                    Dim intSubTotalPaid As Double
                    Dim intSubTotalOutStandingPaid As Double
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(case when paidreceipt>0 then paidreceipt else 0 end) as Paid,sum(case when paidreceipt<0 then paidreceipt else 0 end) * -1 as OutStandingPaid,datename(month,convert(datetime,VisitDate,105)) as Month, month(convert(datetime,VisitDate,105)) as M from viewpaidunpaidgraph where datepart(year,convert(datetime,VisitDate,105)) = datepart(year,getdate()) group by datename(month,convert(datetime,VisitDate,105)), month(convert(datetime,VisitDate,105)) order by month(convert(datetime,VisitDate,105)) asc", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    intSubTotalNewCase = 0
                    intSubTotalFollowupCase = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalPaid = intSubTotalPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Paid"))
                        intSubTotalOutStandingPaid = intSubTotalOutStandingPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("OutStandingPaid"))
                    Next
                    LabelPaidCollection.Text = intSubTotalPaid
                    LabelOutStandingCollection.Text = intSubTotalOutStandingPaid
                    LabelTotalCollection.Text = intSubTotalPaid + intSubTotalOutStandingPaid
                    'End Paid Unpaid

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If

                ' The Yearwise tiles cover every row of each source, since these queries have no
                ' date filter. Summing the yearly rows gives all-time figures.
                If ComboBoxPeriod.Text = "Yearwise" Then
                    Dim sdaSqlAdapter As New SqlClient.SqlDataAdapter
                    Dim dstDataSet As New DataSet
                    Dim intIndex2 As Integer
                    Dim intSubTotal As Double

                    'Patient Registration
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select count(*) as Total, datename(year,convert(datetime,RegDate,105)) as Year from PatientMast group by datename(year,convert(datetime,RegDate,105)) order by datename(year,convert(datetime,RegDate,105)) asc", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next
                    LabelRegistration.Text = intSubTotal
                    'End Patient Registration
                    'OPD
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select count(*) as Total, datename(year,convert(datetime,VisitDate,105)) as Year from VisitDetails group by datename(year,convert(datetime,VisitDate,105)) order by datename(year,convert(datetime,VisitDate,105)) asc", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next
                    LabelOPD.Text = intSubTotal
                    'End OPD
                    'Receipt
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(totalamount) as Total, datename(year,convert(datetime,VisitDate,105)) as Year from ReceiptDetails group by datename(year,convert(datetime,VisitDate,105)) order by datename(year,convert(datetime,VisitDate,105)) asc", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotal = intSubTotal + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Total"))
                    Next
                    LabelReceipt.Text = intSubTotal
                    'End Receipt
                    'New/Followup OPD
                    Dim intSubTotalNewCase As Integer
                    Dim intSubTotalFollowupCase As Integer
                    ' Grouping by the view's Year column only splits the sums. Adding them back
                    ' gives the all-time new and follow-up counts.
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(NewCase) as NewCase, sum(FollowupCase) as FollowupCase, Year from ViewNewFollowGraph group by Year order by Year", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    intSubTotalNewCase = 0
                    intSubTotalFollowupCase = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalNewCase = intSubTotalNewCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("NewCase"))
                        intSubTotalFollowupCase = intSubTotalFollowupCase + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("FollowupCase"))
                    Next
                    LabelNewOPD.Text = intSubTotal + intSubTotalNewCase
                    LabelFollowupOPD.Text = intSubTotal + intSubTotalFollowupCase
                    'End New/Followup OPD
                    'Paid Unpaid
                    Dim intSubTotalPaid As Double
                    Dim intSubTotalOutStandingPaid As Double
                    sdaSqlAdapter = New SqlClient.SqlDataAdapter("select sum(case when paidreceipt>0 then paidreceipt else 0 end) as Paid,sum(case when paidreceipt<0 then paidreceipt else 0 end) * -1 as OutStandingPaid,Year from ViewPaidUnpaidGraph group by Year order by Year", objsqlhelper.con)
                    dstDataSet.Clear()
                    sdaSqlAdapter.Fill(dstDataSet)
                    intSubTotal = 0
                    intSubTotalNewCase = 0
                    intSubTotalFollowupCase = 0
                    For intIndex2 = 0 To dstDataSet.Tables(0).Rows.Count - 1
                        intSubTotalPaid = intSubTotalPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("Paid"))
                        intSubTotalOutStandingPaid = intSubTotalOutStandingPaid + Val(dstDataSet.Tables(0).Rows(intIndex2).Item("OutStandingPaid"))
                    Next
                    LabelPaidCollection.Text = intSubTotalPaid
                    LabelOutStandingCollection.Text = intSubTotalOutStandingPaid
                    ' As in the other periods, the total tile is paid plus outstanding, so yearly
                    ' sums of 800 and 250 show 1050.
                    LabelTotalCollection.Text = intSubTotalPaid + intSubTotalOutStandingPaid
                    'End Paid Unpaid

                    sdaSqlAdapter.Dispose()
                    dstDataSet.Dispose()
                End If
            End If
        Catch ex As Exception
            ' Any SQL, parsing or overflow error ends the whole handler here. On the Home view,
            ' tiles already filled keep their new values and the rest keep the old ones.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The form and its controls are released once it closes. This instance cannot be shown again
    ''' afterwards.
    ''' </summary>
    Private Sub FormDashboard_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The Catch is empty, so a failure while closing the connection is ignored, and the form
        ' has already closed by the time this event runs.
        Try
            ' Any state other than Closed, including Broken, leads to a Close call. A connection
            ' that is already closed is left alone.
            If objsqlhelper.con.State <> ConnectionState.Closed Then
                objsqlhelper.con.Close()
            End If
            ' objsqlhelper is a plain field, not one of the form's components, so its connection
            ' is closed by hand above before the form disposes itself.
            Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The form sets KeyPreview, so Escape reaches this handler even while a child control has
    ''' focus.
    ''' </summary>
    Private Sub FormDashboard_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Only Escape is acted on. Every other key goes on to the focused control, since
            ' Handled is not set.
            If e.KeyCode = Windows.Forms.Keys.Escape Then
                ' Close raises FormClosed, whose handler closes the connection and disposes the
                ' form.
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs once before the form is first shown. It opens the shared connection and starts in the
    ''' Home view with Label2 blank.
    ''' </summary>
    Private Sub FormDashboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The connection is opened once and stays in use for the life of the form. Fill uses
            ' an open connection as it is and opens and closes a closed one itself. If this open
            ' fails, Show can still run its queries.
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            ' These steps run only if the open succeeded or was not needed. A failed Open jumps to
            ' the Catch and leaves both views and Label1 as the designer set them.
            ChartRegistration.Visible = False
            PanelHome.Visible = True
            ' "Home" selects the tile branch in Show. ComboBoxPeriod starts with no period chosen,
            ' so the tiles stay empty until a period is picked and Show is clicked.
            Label1.Text = "Home"
            ' Label2 carries the chart summary line only, so it is blanked whenever the tiles are
            ' shown.
            Label2.Text = ""
        Catch ex As Exception
            ' Unlike the button handlers, Load reports its error, so a failed connection shows up
            ' at start-up.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Switches to the chart view in OPD mode. The chart keeps its last content until Show runs.
    ''' </summary>
    Private Sub ButtonOPD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOPD.Click
        Try
            ChartRegistration.Visible = True
            PanelHome.Visible = False
            Label1.Text = "OPD"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same switch for Receipt mode. Label2 and the chart keep the previous result until Show is
    ''' clicked.
    ''' </summary>
    Private Sub ButtonReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReceipt.Click
        Try
            ChartRegistration.Visible = True
            PanelHome.Visible = False
            Label1.Text = "Receipt"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Chooses the two-series New/Followup mode. No query runs until Show.
    ''' </summary>
    Private Sub ButtonNewFollow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewFollow.Click
        Try
            ChartRegistration.Visible = True
            PanelHome.Visible = False
            ' "NewFollow" must match the test in Show exactly. The label text is never shown,
            ' since Label1 is hidden.
            Label1.Text = "NewFollow"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Chooses the two-series Paid/Outstanding mode. As with the other buttons, nothing is fetched
    ''' here.
    ''' </summary>
    Private Sub ButtonPaidUnpaid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPaidUnpaid.Click
        Try
            ChartRegistration.Visible = True
            PanelHome.Visible = False
            ' "PaidUnpaid" must match the test in Show exactly, just as the other modes do.
            Label1.Text = "PaidUnpaid"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns to the tiles. They still hold the figures from the last Home Show, if any, and are
    ''' refreshed only when Show runs in Home mode.
    ''' </summary>
    Private Sub ButtonHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHome.Click
        Try
            ' Hiding the chart does not unbind it, so going back to a chart mode shows the last
            ' chart until Show replaces it.
            ChartRegistration.Visible = False
            PanelHome.Visible = True
            Label1.Text = "Home"
            ' Blanking Label2 keeps the last chart's summary from staying above the tiles.
            Label2.Text = ""
        Catch ex As Exception

        End Try

    End Sub

End Class
End Namespace
