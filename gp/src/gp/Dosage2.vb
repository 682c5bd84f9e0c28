' Fills a pick-list grid for one cell of the active OPD window's prescription grid, then writes
' the clicked choice back into that cell. A caller invokes filldose with a search prefix, a
' language choice, the target row and a field code. filldose stores the row and field in the
' form's fields, opens the shared connection if it is closed, and binds grd1 to dosage remarks,
' medicine names, a multiplication table or special notes. A later CellClick reads the same stored
' row and field to decide which prescription columns to set, then closes the form, so filldose
' must run before the user clicks.
Imports gp.vellenix.Data
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports Microsoft
Imports System.Runtime.CompilerServices
Namespace gp
Public Class Dosage2

    ''' <summary>
    ''' Two separate helpers each hold a connection: sqlhe serves the list queries in filldose, and
    ''' objsqlhelper serves the price lookups in CellClick.
    ''' </summary>
    Dim sqlhe As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' rno is the prescription row index and field is the list kind (1 medicine, 2 dosage, 3
    ''' duration, 4 total, 5 notes). Both stay 0 until filldose runs, and with field 0 a click only
    ''' closes the form.
    ''' </summary>
    Dim rno, field As Integer

    Dim objsqlhelper As New vellenix.Data.SqlHelper

    ''' <summary>
    ''' tp is matched as a prefix, lng picks the text column (1 english, 2 gujarati, any other value
    ''' hindi), and wfield picks the list. The function declares no return type and assigns none,
    ''' and any error is shown in a message box rather than thrown to the caller.
    ''' </summary>
    Public Function filldose(ByVal tp As String, ByVal lng As Integer, ByVal rnumber As Integer, ByVal wfield As Integer)
        Try
            Try
                rno = rnumber
                field = wfield

            Catch ex As Exception

            End Try

            ' The connection is opened only when it is closed and is left open for later fills.
            If sqlhe.con.State = ConnectionState.Closed Then sqlhe.con.Open()

            Dim adp As New SqlDataAdapter
            Dim ds As New DataSet

            If wfield = 2 Then

                If lng = 1 Then
                    adp = New SqlDataAdapter("select dose as Dosage,english as Remarks from dosageremark where type like @tp", sqlhe.con)
                    ' Appending % makes a prefix match, so a tp of "Tab" matches types such as
                    ' "Tablet", and an empty tp matches every row.
                    adp.SelectCommand.Parameters.AddWithValue("@tp", tp & "%")
                    ds.Clear()
                    adp.Fill(ds)
                    grd1.Rows.Clear()
                    grd1.DataSource = ds.Tables(0)
                    adp.Dispose()
                    ds.Dispose()

                ElseIf lng = 2 Then
                    adp = New SqlDataAdapter("select dose as Dosage,gujarati  as Remarks from dosageremark where type like @tp", sqlhe.con)
                    adp.SelectCommand.Parameters.AddWithValue("@tp", tp & "%")
                    ds.Clear()
                    adp.Fill(ds)

                    grd1.DataSource = Nothing
                    grd1.DataSource = ds.Tables(0)

                    ' Index 1 is Remarks, the second column the query selects, so only the remark
                    ' text gets the script-specific font and Dosage keeps the grid's default font.
                    grd1.Columns(1).DefaultCellStyle.Font = New Font("Gujrati Saral-3", 9.5, FontStyle.Regular, GraphicsUnit.Point, 0)
                    grd1.Refresh()
                    adp.Dispose()
                    ds.Dispose()

                Else
                    adp = New SqlDataAdapter("select dose as Dosage,hindi  as Remarks from dosageremark where type like @tp", sqlhe.con)
                    adp.SelectCommand.Parameters.AddWithValue("@tp", tp & "%")
                    ds.Clear()
                    adp.Fill(ds)
                    grd1.Rows.Clear()
                    grd1.DataSource = ds.Tables(0)
                    ' Here the font goes on the column's cell template style rather than on
                    ' DefaultCellStyle as in the gujarati branch.
                    grd1.Columns(1).CellTemplate.Style.Font = New Font("Hindi Saral-3", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                    grd1.Refresh()
                    adp.Dispose()
                    ds.Dispose()

                End If

            ElseIf wfield = 1 Then
                adp = New SqlDataAdapter("select Name as Medicine from MedicineMast where drug like @drug and Medicinetype like @tp", sqlhe.con)
                ' The drug filter reads the drug cell of row rno in the active child's
                ' prescription grid and wraps it in % on both sides, so any medicine whose drug
                ' contains that text matches. The cast requires the active MDI child to be an OPD
                ' form.
                adp.SelectCommand.Parameters.AddWithValue("@drug", "%" & CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("drug").Value & "%")
                adp.SelectCommand.Parameters.AddWithValue("@tp", tp & "%")
                ds.Clear()
                adp.Fill(ds)
                grd1.Rows.Clear()
                grd1.DataSource = ds.Tables(0)
                adp.Dispose()
                ds.Dispose()

            ElseIf wfield = 3 Or wfield = 4 Then
                ' Cell selection lets the click handler take the single clicked cell through
                ' SelectedCells(0) instead of a whole row.
                grd1.SelectionMode = DataGridViewSelectionMode.CellSelect
                Dim amtlines As DataTable
                amtlines = New DataTable
                amtlines.Columns.Add("A")
                amtlines.Columns.Add("B")
                amtlines.Columns.Add("C")
                amtlines.Columns.Add("D")
                amtlines.Columns.Add("E")
                amtlines.Columns.Add("F")
                amtlines.Columns.Add("G")
                amtlines.Columns.Add("H")
                amtlines.Columns.Add("I")
                amtlines.Columns.Add("J")
                ' Row i, column k holds i times k, with columns A to J standing for k = 1 to 10.
                ' For example, row 7, column C holds 21, and the largest value is 500 in row 50,
                ' column J.
                For i As Integer = 1 To 50
                    amtlines.Rows.Add((i * 1), (i * 2), (i * 3), (i * 4), (i * 5), (i * 6), (i * 7), (i * 8), (i * 9), (i * 10))
                Next

                grd1.Rows.Clear()
                grd1.DataSource = amtlines

                ' No query runs in this branch, so these dispose the unused adapter and data set
                ' created above.
                adp.Dispose()
                ds.Dispose()
            ElseIf wfield = 5 Then
                If lng = 1 Then
                    ' Special notes are not filtered by tp; the whole table is listed in the
                    ' chosen language.
                    adp = New SqlDataAdapter("select spenglish as Notes from specialnotes", sqlhe.con)
                    ds.Clear()
                    adp.Fill(ds)
                    grd1.Rows.Clear()
                    grd1.DataSource = ds.Tables(0)
                    adp.Dispose()
                    ds.Dispose()

                ElseIf lng = 2 Then
                    adp = New SqlDataAdapter("select spgujarati as Notes from specialnotes", sqlhe.con)
                    ds.Clear()
                    adp.Fill(ds)
                    grd1.Rows.Clear()
                    grd1.DataSource = ds.Tables(0)
                    ' Notes is the only selected column, hence index 0.
                    grd1.Columns(0).DefaultCellStyle.Font = New Font("Gujrati Saral-3", 9.5, FontStyle.Regular, GraphicsUnit.Point, 0)
                    grd1.Refresh()
                    adp.Dispose()
                    ds.Dispose()

                Else
                    adp = New SqlDataAdapter("select sphindi as Notes from specialnotes", sqlhe.con)
                    ds.Clear()
                    adp.Fill(ds)
                    grd1.Rows.Clear()
                    grd1.DataSource = ds.Tables(0)
                    grd1.Columns(0).CellTemplate.Style.Font = New Font("Hindi Saral-3", 12, FontStyle.Regular, GraphicsUnit.Point, 0)
                    grd1.Refresh()
                    adp.Dispose()
                    ds.Dispose()

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub dosage1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub grd1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd1.CellClick
        ' Clicks on the header row give a negative row index and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        Try
            If field = 2 Then
                ' Cells 0 and 1 of the clicked row are Dosage and Remarks, in the order the dosage
                ' query selects them.
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("dosage").Value = grd1.CurrentRow.Cells(0).Value
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("DosageRemarks").Value = grd1.CurrentRow.Cells(1).Value
                CType(MDIMain.ActiveMdiChild, OPD).rowdosem(rno)

            ElseIf field = 1 Then
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("MedicineName").Value = grd1.CurrentRow.Cells(0).Value
            ElseIf field = 3 Then
                ' Duration takes the one clicked number from the multiplication table, which is
                ' why this branch reads SelectedCells rather than CurrentRow.
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("Duration").Value = grd1.SelectedCells(0).Value
                ' Clearing the selection and the current cell leaves no prescription cell focused
                ' after the value is written.
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.ClearSelection()
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.CurrentCell = Nothing
                CType(MDIMain.ActiveMdiChild, OPD).rowdosem(rno)
            ElseIf field = 4 Then
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("Total").Value = grd1.SelectedCells(0).Value
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.ClearSelection()
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.CurrentCell = Nothing
                'Medicine Price Calculation
                Try
                    Dim adp As New SqlDataAdapter
                    Dim ds As New DataSet
                    Dim mpurchaseid As Integer
                    Dim price As Double
                    ' The latest purchase of the medicine is taken to be the one with the highest
                    ' medpurchaseid, and its medmrp becomes the unit price.
                    adp = New SqlDataAdapter("select max(medpurchaseid) as medpurchaseid from purchasemedicine where medicinename=@medicinename", objsqlhelper.con)
                    adp.SelectCommand.Parameters.AddWithValue("@medicinename", CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("MedicineName").Value)
                    ds.Clear()
                    adp.Fill(ds)
                    ' When the medicine has no purchase row, MAX returns NULL and the conversion
                    ' to Integer throws. The inner Catch then skips the price step, so Total is
                    ' set but price keeps its old value.
                    mpurchaseid = ds.Tables(0).Rows(0).Item("medpurchaseid")
                    adp = New SqlDataAdapter("select medmrp from purchasemedicine where medpurchaseid=" & mpurchaseid, objsqlhelper.con)
                    ds.Clear()
                    adp.Fill(ds)
                    price = ds.Tables(0).Rows(0).Item("medmrp")
                    ' Price is the unit price times the clicked quantity; for example, a medmrp of
                    ' 2.5 and a clicked cell of 12 give 30.
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("price").Value = price * CDbl(grd1.SelectedCells(0).Value)
                    ds.Dispose()
                    adp.Dispose()
                Catch ex As Exception

                End Try

            ElseIf field = 5 Then
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("Notes").Value = grd1.SelectedCells(0).Value
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.ClearSelection()
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.CurrentCell = Nothing
            End If
            ' The form closes after any click on a data row, whatever field holds, so one pick
            ' ends the lookup.
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dosage1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Closing also disposes the form, so each lookup needs a new Dosage2 instance.
            Me.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dosage1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the form without writing anything back to the prescription.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dosage1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
