' Shows a referral commission (COP) report in a grid and can export it to Excel. Load opens the
' shared connection in objshelper and fills the referral combo with "All" plus each distinct
' referral. Button1 picks a view from ComboBoxDept: "All" uses viewreferredcop_opd filtered on
' visitdate, and "First" uses viewreferredcop_opd2 filtered on regdate. It then applies the
' referral filter, computes each row's commission, calls countcop to fill LabelCOP and appends a
' Total row. Button2 copies whatever the grid holds into a new Excel workbook, saves it in Excel's
' default folder and shows it.
Imports System.Data.SqlClient
Imports gp.vellenix.Data.SqlHelper
Imports Microsoft.Office.Interop
Imports System.IO

Namespace gp
Public Class copsummary
    ''' <summary>
    ''' Every query on the form uses this helper's con connection; Load opens it once and nothing
    ''' here closes it.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Disposing after close means the form instance cannot be shown again, so callers need a new
    ''' instance.
    ''' </summary>
    Private Sub copsummary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub copsummary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Closing raises FormClosed, which disposes the form.
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
    Private Sub copsummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Opening an already open SqlConnection throws, so Open is called only when the
            ' connection is closed.
            If objshelper.con.State = ConnectionState.Closed Then
                objshelper.con.Open()
            End If
            ' Both pickers default to today, so the first View covers a single day.
            ' Set as Value: Mono's picker takes Text only in its short date format, without a time.
            dtpfrom.Value = DateTime.Now
            dtpto.Value = DateTime.Now
            ' Button1 adds rows by hand with Rows.Add, which a DataGridView refuses while it is
            ' bound to a DataSource.
            dgvrefercop.DataSource = Nothing
            Dim SDA As New SqlClient.SqlDataAdapter
            Dim dbDataSet As New Data.DataSet
            Dim count As Integer
            SDA = New SqlDataAdapter("Select distinct referral from referralcop", objshelper.con)
            dbDataSet.Clear()
            SDA.Fill(dbDataSet)
            ComboBoxCOP.Items.Clear()
            ' "All" goes first, and Button1 reads it as no referral filter; the referrals are
            ' added as the raw cell objects.
            ComboBoxCOP.Items.Add("All")
            For count = 0 To dbDataSet.Tables(0).Rows.Count - 1
                ComboBoxCOP.Items.Add(dbDataSet.Tables(0).Rows(count)("referral"))
            Next
        Catch ex As Exception
            ' If the connection or query fails, the message is shown and the form stays open with
            ' the combo possibly empty.
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' If ComboBoxDept holds any text other than "All" or "First", no branch runs, the grid
            ' is not cleared, and the code below appends another Total row that sums the rows
            ' already shown.
            If ComboBoxDept.Text = "" Then
                MessageBox.Show("Please select visit")
            ElseIf ComboBoxDept.Text = "All" And ComboBoxCOP.Text <> "All" Then
                Dim sda4 As New SqlClient.SqlDataAdapter
                Dim Ds4 As New Data.DataSet

                ' Rows(0) throws when the referral is not in referralcop, and the Catch below
                ' shows that as a message; a type_cop other than "Percentage" or "Value" runs
                ' neither inner branch and leaves the grid unchanged.
                sda4 = New SqlDataAdapter("Select type_cop from referralcop where referral=@referral", objshelper.con)
                sda4.SelectCommand.Parameters.AddWithValue("@referral", ComboBoxCOP.Text)
                Ds4.Clear()
                sda4.Fill(Ds4)
                If Ds4.Tables(0).Rows(0).Item("type_cop").ToString = "Percentage" Then
                    Dim count As Integer
                    ' Only the referral is a parameter. The dates are joined in as dd-MM-yyyy text
                    ' and parsed back with style 105, so the time of day is dropped on both ends
                    ' and between includes the whole "to" day; visitdate must itself convert under
                    ' style 105.
                    sda4 = New SqlDataAdapter("Select * from viewreferredcop_opd where referral=@referral" _
                    & " and CONVERT(datetime, visitdate,105) between CONVERT(datetime, '" & dtpfrom.Value.ToString("dd-MM-yyyy") & "',105) and CONVERT(datetime, '" & dtpto.Value.ToString("dd-MM-yyyy") & "',105)", objshelper.con)
                    sda4.SelectCommand.Parameters.AddWithValue("@referral", ComboBoxCOP.Text)
                    ' Clear drops the lookup's rows but keeps Tables(0), and Fill adds the view's
                    ' columns to that same table.
                    Ds4.Clear()
                    sda4.Fill(Ds4)


                    ' Clearing removes the previous report, including its Total row.
                    dgvrefercop.Rows.Clear()
                    For count = 0 To Ds4.Tables(0).Rows.Count - 1
                        ' Because the grid was just cleared, the row Rows.Add inserts sits at
                        ' index count, which the following lines address.
                        dgvrefercop.Rows.Add()
                        dgvrefercop.Rows(count).Cells("ColumnReferral").Value = Ds4.Tables(0).Rows(count).Item("referral").ToString
                        dgvrefercop.Rows(count).Cells("ColumnPatient").Value = Ds4.Tables(0).Rows(count).Item("patientname").ToString
                        dgvrefercop.Rows(count).Cells("ColumnReg").Value = Ds4.Tables(0).Rows(count).Item("visitdate").ToString
                        ' Percentage commission is bill × 1% × rate, e.g. TotalAmount 1500,
                        ' value_cop 10 → 1500 × 0.01 × 10 = 150. CDbl throws on non-numeric text
                        ' and keeps any fractional part.
                        dgvrefercop.Rows(count).Cells("ColumnCOP").Value = (CDbl(Ds4.Tables(0).Rows(count).Item("TotalAmount").ToString) * 0.01) * CDbl(Ds4.Tables(0).Rows(count).Item("value_cop").ToString)
                    Next
                    ' countcop runs before the Total row is appended, so LabelCOP sums only the
                    ' commission rows.
                    countcop()
                ElseIf Ds4.Tables(0).Rows(0).Item("type_cop").ToString = "Value" Then
                    Dim count As Integer
                    sda4 = New SqlDataAdapter("Select * from viewreferredcop_opd where referral=@referral" _
                    & " and CONVERT(datetime, visitdate,105) between CONVERT(datetime, '" & dtpfrom.Value.ToString("dd-MM-yyyy") & "',105) and CONVERT(datetime, '" & dtpto.Value.ToString("dd-MM-yyyy") & "',105)", objshelper.con)
                    sda4.SelectCommand.Parameters.AddWithValue("@referral", ComboBoxCOP.Text)
                    Ds4.Clear()
                    sda4.Fill(Ds4)


                    dgvrefercop.Rows.Clear()
                    For count = 0 To Ds4.Tables(0).Rows.Count - 1
                        dgvrefercop.Rows.Add()
                        dgvrefercop.Rows(count).Cells("ColumnReferral").Value = Ds4.Tables(0).Rows(count).Item("referral").ToString
                        dgvrefercop.Rows(count).Cells("ColumnPatient").Value = Ds4.Tables(0).Rows(count).Item("patientname").ToString
                        dgvrefercop.Rows(count).Cells("ColumnReg").Value = Ds4.Tables(0).Rows(count).Item("visitdate").ToString
                        ' A "Value" referral earns its fixed value_cop per patient whatever the
                        ' bill, stored as text; countcop and Val turn it back into a number.
                        dgvrefercop.Rows(count).Cells("ColumnCOP").Value = Ds4.Tables(0).Rows(count).Item("value_cop").ToString
                    Next
                    countcop()

                End If
            ElseIf ComboBoxDept.Text = "First" And ComboBoxCOP.Text <> "All" Then
                Dim sda4 As New SqlClient.SqlDataAdapter
                Dim Ds4 As New Data.DataSet

                sda4 = New SqlDataAdapter("Select type_cop from referralcop where referral=@referral", objshelper.con)
                sda4.SelectCommand.Parameters.AddWithValue("@referral", ComboBoxCOP.Text)
                Ds4.Clear()
                sda4.Fill(Ds4)
                If Ds4.Tables(0).Rows(0).Item("type_cop").ToString = "Percentage" Then
                    Dim count As Integer
                    ' Same as the "All" branch, but reads viewreferredcop_opd2 and filters and
                    ' shows regdate instead of visitdate.
                    sda4 = New SqlDataAdapter("Select * from viewreferredcop_opd2 where referral=@referral" _
                    & " and CONVERT(datetime, regdate,105) between CONVERT(datetime, '" & dtpfrom.Value.ToString("dd-MM-yyyy") & "',105) and CONVERT(datetime, '" & dtpto.Value.ToString("dd-MM-yyyy") & "',105)", objshelper.con)
                    sda4.SelectCommand.Parameters.AddWithValue("@referral", ComboBoxCOP.Text)
                    Ds4.Clear()
                    sda4.Fill(Ds4)
                    dgvrefercop.Rows.Clear()
                    For count = 0 To Ds4.Tables(0).Rows.Count - 1
                        dgvrefercop.Rows.Add()
                        dgvrefercop.Rows(count).Cells("ColumnReferral").Value = Ds4.Tables(0).Rows(count).Item("referral").ToString
                        dgvrefercop.Rows(count).Cells("ColumnPatient").Value = Ds4.Tables(0).Rows(count).Item("patientname").ToString
                        dgvrefercop.Rows(count).Cells("ColumnReg").Value = Ds4.Tables(0).Rows(count).Item("regdate").ToString
                        ' Same bill × 1% × rate formula as the visitdate branch.
                        dgvrefercop.Rows(count).Cells("ColumnCOP").Value = (CDbl(Ds4.Tables(0).Rows(count).Item("TotalAmount").ToString) * 0.01) * CDbl(Ds4.Tables(0).Rows(count).Item("value_cop").ToString)
                    Next
                    countcop()
                ElseIf Ds4.Tables(0).Rows(0).Item("type_cop").ToString = "Value" Then
                    Dim count As Integer
                    sda4 = New SqlDataAdapter("Select * from viewreferredcop_opd2 where referral=@referral" _
                    & " and CONVERT(datetime, regdate,105) between CONVERT(datetime, '" & dtpfrom.Value.ToString("dd-MM-yyyy") & "',105) and CONVERT(datetime, '" & dtpto.Value.ToString("dd-MM-yyyy") & "',105)", objshelper.con)
                    sda4.SelectCommand.Parameters.AddWithValue("@referral", ComboBoxCOP.Text)
                    Ds4.Clear()
                    sda4.Fill(Ds4)
                    dgvrefercop.Rows.Clear()
                    For count = 0 To Ds4.Tables(0).Rows.Count - 1
                        dgvrefercop.Rows.Add()
                        dgvrefercop.Rows(count).Cells("ColumnReferral").Value = Ds4.Tables(0).Rows(count).Item("referral").ToString
                        dgvrefercop.Rows(count).Cells("ColumnPatient").Value = Ds4.Tables(0).Rows(count).Item("patientname").ToString
                        dgvrefercop.Rows(count).Cells("ColumnReg").Value = Ds4.Tables(0).Rows(count).Item("regdate").ToString
                        dgvrefercop.Rows(count).Cells("ColumnCOP").Value = Ds4.Tables(0).Rows(count).Item("value_cop").ToString
                    Next
                    countcop()
                End If
            ElseIf ComboBoxDept.Text = "All" And ComboBoxCOP.Text = "All" Then
                Dim sda3 As New SqlClient.SqlDataAdapter
                Dim Ds3 As New Data.DataSet

                ' No referral filter; the report runs when the first row returned by referralcop has
                ' a known type_cop, and CopFor applies each row's own type_cop.
                sda3 = New SqlDataAdapter("Select type_cop from referralcop", objshelper.con)
                Ds3.Clear()
                sda3.Fill(Ds3)
                ' On an empty referralcop table, Rows(0) throws and the Catch shows the message.
                Dim type As String = Ds3.Tables(0).Rows(0).Item("type_cop").ToString
                If type = "Percentage" OrElse type = "Value" Then
                    Dim count As Integer
                    ' Only the date range filters this query, so every referral's visits appear.
                    sda3 = New SqlDataAdapter("Select * from viewreferredcop_opd where CONVERT(datetime, visitdate,105) between CONVERT(datetime, '" & dtpfrom.Value.ToString("dd-MM-yyyy") & "',105) and CONVERT(datetime, '" & dtpto.Value.ToString("dd-MM-yyyy") & "',105)", objshelper.con)
                    Ds3.Clear()
                    sda3.Fill(Ds3)


                    dgvrefercop.Rows.Clear()
                    For count = 0 To Ds3.Tables(0).Rows.Count - 1
                        dgvrefercop.Rows.Add()
                        dgvrefercop.Rows(count).Cells("ColumnReferral").Value = Ds3.Tables(0).Rows(count).Item("referral").ToString
                        dgvrefercop.Rows(count).Cells("ColumnPatient").Value = Ds3.Tables(0).Rows(count).Item("patientname").ToString
                        dgvrefercop.Rows(count).Cells("ColumnReg").Value = Ds3.Tables(0).Rows(count).Item("visitdate").ToString
                        ' CopFor picks the formula from each row's own type_cop; any other type
                        ' gives Nothing, which shows as an empty cell.
                        dgvrefercop.Rows(count).Cells("ColumnCOP").Value = CopFor(Ds3.Tables(0).Rows(count))
                    Next
                    countcop()
                End If
            ElseIf ComboBoxDept.Text = "First" And ComboBoxCOP.Text = "All" Then
                Dim sda4 As New SqlClient.SqlDataAdapter
                Dim Ds4 As New Data.DataSet

                sda4 = New SqlDataAdapter("Select type_cop from referralcop ", objshelper.con)
                Ds4.Clear()
                sda4.Fill(Ds4)
                Dim type As String = Ds4.Tables(0).Rows(0).Item("type_cop").ToString
                If type = "Percentage" OrElse type = "Value" Then
                    Dim count As Integer
                    ' Regdate counterpart of the "All"-visit query above.
                    sda4 = New SqlDataAdapter("Select * from viewreferredcop_opd2 where CONVERT(datetime, regdate,105) between CONVERT(datetime, '" & dtpfrom.Value.ToString("dd-MM-yyyy") & "',105) and CONVERT(datetime, '" & dtpto.Value.ToString("dd-MM-yyyy") & "',105)", objshelper.con)
                    Ds4.Clear()
                    sda4.Fill(Ds4)


                    dgvrefercop.Rows.Clear()
                    For count = 0 To Ds4.Tables(0).Rows.Count - 1
                        dgvrefercop.Rows.Add()
                        dgvrefercop.Rows(count).Cells("ColumnReferral").Value = Ds4.Tables(0).Rows(count).Item("referral").ToString
                        dgvrefercop.Rows(count).Cells("ColumnPatient").Value = Ds4.Tables(0).Rows(count).Item("patientname").ToString
                        dgvrefercop.Rows(count).Cells("ColumnReg").Value = Ds4.Tables(0).Rows(count).Item("regdate").ToString
                        dgvrefercop.Rows(count).Cells("ColumnCOP").Value = CopFor(Ds4.Tables(0).Rows(count))
                    Next
                    countcop()
                End If
            End If
            ' This total is kept apart from countcop and uses Val, which reads leading numeric
            ' text and gives 0 for Nothing or non-numeric text; for example 150 and "200" add to
            ' 350.
            Dim total As Double
            For count2 = 0 To dgvrefercop.Rows.Count - 1
                total = total + Val(dgvrefercop.Rows(count2).Cells("ColumnCOP").Value)
            Next
            Dim rowindex As Integer = 0
            ' Mono keeps no values in the grid's empty new-row line, so the totals get a row of their own.
            rowindex = dgvrefercop.Rows.Add()
            dgvrefercop.Rows(rowindex).Cells("ColumnReg").Value = "Total"
            ' The Total row stores the Double sum; its ColumnReg cell holds the word "Total" in
            ' place of a date.
            dgvrefercop.Rows(rowindex).Cells("ColumnCOP").Value = total
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the COP column into LabelCOP. An empty cell adds 0.
    ''' </summary>
    Sub countcop()
        Try
            Dim TotlCop As Double = 0
            For rowcount = 0 To dgvrefercop.RowCount - 1
                ' Value is an Object, and late-bound += converts a Double or numeric text;
                ' non-numeric text throws into the Catch.
                TotlCop += dgvrefercop.Rows(rowcount).Cells("ColumnCOP").Value
            Next
            ' The Double is turned into text in the current culture.
            LabelCOP.Text = TotlCop
        Catch ex As Exception
            ' Blanking the label keeps a partial sum from being shown after a failure.
            LabelCOP.Text = ""
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Commission for one report row by that row's own type_cop: bill × 1% × rate for
    ''' "Percentage", value_cop as stored for "Value".
    ''' </summary>
    Private Function CopFor(ByVal row As DataRow) As Object
        ' type_cop is compared exactly, so differences in case or spacing fall through to Nothing.
        If row.Item("type_cop").ToString = "Percentage" Then
            ' For example, TotalAmount 2000 with value_cop 5 gives 2000 × 0.01 × 5 = 100; CDbl
            ' throws on empty text, and Button1's Catch receives it.
            Return (CDbl(row.Item("TotalAmount").ToString) * 0.01) * CDbl(row.Item("value_cop").ToString)
        ElseIf row.Item("type_cop").ToString = "Value" Then
            ' Returned as text so the grid shows the stored value unchanged.
            Return row.Item("value_cop").ToString
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Exports the grid through an intermediate DataTable into a new Excel instance and leaves the
    ''' workbook open for the user.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim oApp As Excel.ApplicationClass = Nothing
        Try
            ' An empty grid exports nothing and starts no Excel instance.
            If ((dgvrefercop.Columns.Count = 0) Or (dgvrefercop.Rows.Count = 0)) Then
                Exit Sub
            End If

            Dim ds As New DataSet
            ds.Tables.Add()
            For col As Integer = 0 To dgvrefercop.ColumnCount - 1
                ' Columns are named by header text, so two grid columns with the same header would
                ' make Columns.Add throw.
                ds.Tables(0).Columns.Add(dgvrefercop.Columns(col).HeaderText)
            Next

            Dim dr As DataRow

            ' Each grid row is copied, the Total row included, so the sheet ends with the same
            ' total line.
            For row As Integer = 0 To dgvrefercop.RowCount - 1
                dr = ds.Tables(0).NewRow
                For col As Integer = 0 To dgvrefercop.Columns.Count - 1
                    dr(col) = dgvrefercop.Rows(row).Cells(col).Value
                Next
                ds.Tables(0).Rows.Add(dr)
            Next

            Dim strdmis As String
            Dim oBook As Excel.Workbook
            Dim oSheet As Excel.Worksheet
            ' This starts a separate Excel process through COM; oApp is declared outside the Try
            ' so the Catch can shut it down.
            oApp = New Excel.ApplicationClass

            oBook = oApp.Workbooks.Add

            oSheet = oBook.ActiveSheet

            Dim tbl As Data.DataTable = ds.Tables(0)
            Dim ccount As Integer = 0
            Dim m As Integer = 0


            For Each dc As DataColumn In tbl.Columns
                ccount = ccount + 1
                ' Excel cells are 1-based, and oApp.Cells addresses the active sheet of the new
                ' workbook, that is oSheet; row 1 takes the headers.
                oApp.Cells(1, ccount) = dc.ColumnName
            Next


            For Each gvr As DataRow In tbl.Rows
                m = m + 1

                ccount = 0

                For Each cll As DataColumn In tbl.Columns
                    ccount = ccount + 1
                    ' m + 1 shifts each data row below the header row.
                    oApp.Cells(m + 1, ccount) = gvr(cll.ColumnName)

                Next

            Next

            oSheet.Columns.AutoFit()

            ' This formats the sheet's third column, which holds the date column only while that
            ' column stays third in the grid.
            oSheet.Range("C:C").NumberFormat = "DD-MM-YYYY"


            ' The name is joined to Excel's default folder, where SaveAs puts the file.
            strdmis = Path.Combine(oApp.DefaultFilePath, "ReferredCOPData.xls")

            Dim bCanWrite As Boolean = False
            Try
                Dim myStream As FileStream = File.OpenWrite(strdmis)
                myStream.Close()
            Catch excp As Exception
                bCanWrite = False

            End Try

            ' Deleting any existing file first lets SaveAs write without an overwrite prompt.
            If File.Exists(strdmis) = True Then File.Delete(strdmis)
            oBook.SaveAs(strdmis)
            oApp.Workbooks.Open(strdmis)


            ' Once Excel is visible, the user owns it, which is why the Catch only shuts down an
            ' instance that is not yet visible.
            oApp.Visible = True


        Catch ex As Exception
            MsgBox(ex.Message)
            Try
                ' After a failure, Excel is quit without save prompts and its COM reference
                ' released, so no hidden instance keeps running.
                If oApp IsNot Nothing AndAlso Not oApp.Visible Then
                    oApp.DisplayAlerts = False
                    oApp.Quit()
                    ' The empty inner Catch ignores cleanup errors, so the user sees only the
                    ' first message.
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(oApp)
                End If
            Catch
            End Try
        End Try
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            ' Close raises FormClosed, whose handler disposes the form.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
