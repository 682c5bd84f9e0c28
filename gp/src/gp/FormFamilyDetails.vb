' Shows a family's visit receipts, or every family's when the family label reads "All", between
' two dates in a grid, and then prints or exports that grid. On load, the form opens the helper's
' connection and calls summary. summary queries the familysummary view, fills the grid row by row
' and writes column totals into the grid's last row. The print and Excel export handlers both read
' the grid as it stands, so they show whatever summary last produced, including its total row.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Drawing
Imports Microsoft.Office.Interop

Namespace gp
Public Class FormFamilyDetails
    ''' <summary>
    ''' Supplies the SqlConnection (con) that every query on this form uses; Load opens it only when
    ''' it is Closed, so an already open connection is reused.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormFamilyDetails_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Disposing here releases the form's controls once it has closed, so this instance
            ' cannot be shown again afterwards.
            Me.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub FormFamilyDetails_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' This handler receives Escape only when the form itself gets the key event, for
            ' example with KeyPreview on or when no child control takes the key.
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormFamilyDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If objshelper.con.State = ConnectionState.Closed Then objshelper.con.Open()
            ' Runs after the connection is open because summary's adapters use objshelper.con
            ' directly.
            Call summary()
        Catch ex As Exception

        End Try
    End Sub
    Sub summary()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim i, j As Integer
            Dim total, paidamount, unpaidamount As Double
            ' The literal "All" selects every family, ordered by family name; any other label text
            ' is passed as the @familyid parameter and rows are ordered by patient name only.
            If LabelFamilyID.Text = "All" Then
                ' The dates are bound as text and converted with style 105 (dd-mm-yyyy) on the
                ' server, so lbldate1 and lbldate2 must hold dates in that form, e.g.
                ' "05-03-2024", or CONVERT raises an error.
                da = New SqlDataAdapter("select * FROM familysummary where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) order by familyname, patientname, receiptno asc", objshelper.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                ds.Clear()
                da.Fill(ds)
            Else
                da = New SqlDataAdapter("select * FROM familysummary where CONVERT(datetime, visitdate,105) between CONVERT(datetime, @date1,105) and CONVERT(datetime, @date2,105) and familyid=@familyid order by PatientName, receiptno asc", objshelper.con)
                da.SelectCommand.Parameters.AddWithValue("@date1", lbldate1.Text)
                da.SelectCommand.Parameters.AddWithValue("@date2", lbldate2.Text)
                da.SelectCommand.Parameters.AddWithValue("@familyid", LabelFamilyID.Text)
                ds.Clear()
                da.Fill(ds)
            End If
            ' Grid row i is addressed right after Rows.Add, which lines up with data row i only
            ' while the grid held no data rows before this loop, as on first load.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                dgvopdsummary.Rows.Add()
                dgvopdsummary.Rows(i).Cells("srno").Value = i + 1
                dgvopdsummary.Rows(i).Cells("familyid").Value = ds.Tables(0).Rows(i).Item("familyid")
                dgvopdsummary.Rows(i).Cells("familyname").Value = ds.Tables(0).Rows(i).Item("familyname")
                dgvopdsummary.Rows(i).Cells("patientname").Value = ds.Tables(0).Rows(i).Item("patientname")
                dgvopdsummary.Rows(i).Cells("visitno").Value = ds.Tables(0).Rows(i).Item("visitid")
                dgvopdsummary.Rows(i).Cells("receiptno").Value = ds.Tables(0).Rows(i).Item("receiptno")
                dgvopdsummary.Rows(i).Cells("receiptdate").Value = ds.Tables(0).Rows(i).Item("visitdate")
                dgvopdsummary.Rows(i).Cells("totalamount").Value = ds.Tables(0).Rows(i).Item("totalamount")
                dgvopdsummary.Rows(i).Cells("paid").Value = ds.Tables(0).Rows(i).Item("paid")
                dgvopdsummary.Rows(i).Cells("unpaid").Value = ds.Tables(0).Rows(i).Item("unpaid")
            Next
            total = 0
            paidamount = 0
            unpaidamount = 0

            ' Val reads the leading number in each cell's text and gives 0 for empty or
            ' non-numeric cells, so blank amounts add nothing. For example, cells 500, 300 and
            ' empty give total 800.
            For j = 0 To dgvopdsummary.Rows.Count - 1
                total += Val(dgvopdsummary.Rows(j).Cells("totalamount").Value)
                paidamount += Val(dgvopdsummary.Rows(j).Cells("paid").Value)
                unpaidamount += Val(dgvopdsummary.Rows(j).Cells("unpaid").Value)
            Next
            Dim last As Integer = 0
            ' The total row is whatever row is last in the grid. If the grid has no rows, last is
            ' -1, the indexer throws, and the Catch below shows the message.
            last = dgvopdsummary.Rows.Count - 1
            lbltotal.Text = total
            ' Putting "Total" in the date column marks the summary row, and the export copies it
            ' together with the data rows.
            dgvopdsummary.Rows(last).Cells("receiptdate").Value = "Total"
            dgvopdsummary.Rows(last).Cells("totalamount").Value = total
            dgvopdsummary.Rows(last).Cells("paid").Value = paidamount
            dgvopdsummary.Rows(last).Cells("unpaid").Value = unpaidamount
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The bitmap is the size of the grid control, so only the rows visible on screen are
        ' printed, on a single page drawn at the top-left corner.
        Dim bmp As New Bitmap(Me.dgvopdsummary.Width, Me.dgvopdsummary.Height)

        dgvopdsummary.DrawToBitmap(bmp, New Drawing.Rectangle(0, 0, dgvopdsummary.Width, dgvopdsummary.Height))
        e.Graphics.DrawImage(bmp, 0, 0)
        bmp.Dispose()

    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        Dim oexcel As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        Try
            ' With no columns or rows there is nothing to export, so Excel is never started.
            If (dgvopdsummary.Columns.Count = 0 Or dgvopdsummary.Rows.Count = 0) Then Exit Sub
            Dim ds As DataSet = New DataSet

            ds.Tables.Add()

            For i As Integer = 0 To (dgvopdsummary.ColumnCount - 1)
                ' DataTable columns are named from the grid header text, and those names become
                ' the worksheet's header row.
                ds.Tables(0).Columns.Add(dgvopdsummary.Columns(i).HeaderText)
            Next

            Dim dr As DataRow
            For r As Integer = 0 To (dgvopdsummary.RowCount - 1)
                dr = ds.Tables(0).NewRow()
                For j As Integer = 0 To (dgvopdsummary.Columns.Count - 1)
                    dr(j) = dgvopdsummary.Rows(r).Cells(j).Value
                Next
                ds.Tables(0).Rows.Add(dr)

            Next

            oexcel = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim obook As Microsoft.Office.Interop.Excel.Workbook
            Dim osheet As Microsoft.Office.Interop.Excel.Worksheet
            obook = oexcel.Workbooks.Add

            osheet = obook.ActiveSheet()

            Dim dt As New DataTable
            dt = ds.Tables(0)
            Dim columncount As Integer = 0
            Dim rowcount As Integer = 0

            For Each c As DataColumn In dt.Columns
                columncount = columncount + 1
                oexcel.Cells(1, columncount) = c.ColumnName

            Next

            For Each dtr As DataRow In dt.Rows
                rowcount = rowcount + 1
                columncount = 0
                For Each dtc As DataColumn In dt.Columns
                    columncount = columncount + 1
                    ' Sheet row 1 holds the headers, so data row n goes to sheet row n+1. Each
                    ' cell is set through a separate COM call.
                    oexcel.Cells(rowcount + 1, columncount) = dtr(dtc.ColumnName)
                Next

            Next

            osheet.Columns.AutoFit()

            Const secondColumn As String = "G:G"
            ' Applies a day-month-year display format to column G, the seventh sheet column,
            ' whatever grid column ends up there.
            osheet.Range(secondColumn).NumberFormat = "DD-MM-YYYY"

            Dim doc As String
            doc = IO.Path.Combine(oexcel.DefaultFilePath, "familyaccountdetaildata.xls")


            Dim valid As Boolean = False
            Try
                ' OpenWrite creates or opens the target file, which shows whether the path can be
                ' written before anything else happens. A locked or read-only file fails here and
                ' turns into the IOException below.
                Dim fs As IO.FileStream = IO.File.OpenWrite(doc)
                fs.Close()
                valid = True
            Catch ex As Exception
                valid = False
            End Try
            If Not valid Then Throw New IOException("The export file " & doc & " cannot be written.")
            If IO.File.Exists(doc) Then
                ' Removing the earlier file before SaveAs keeps Excel from asking whether to
                ' replace it.
                IO.File.Delete(doc)
            End If

            obook.SaveAs(doc, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing)

            ' Opens the saved file as a second workbook alongside the unsaved-name one and then
            ' shows Excel to the user, who takes over both.
            oexcel.Workbooks.Open(doc, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing)

            oexcel.Visible = True

        Catch ex As Exception
            If oexcel IsNot Nothing Then
                Try
                    ' Excel is quit and released only when it was never made visible; once shown,
                    ' it is left open for the user.
                    If Not oexcel.Visible Then
                        oexcel.DisplayAlerts = False
                        oexcel.Quit()
                        System.Runtime.InteropServices.Marshal.ReleaseComObject(oexcel)
                    End If
                Catch
                End Try
            End If
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
