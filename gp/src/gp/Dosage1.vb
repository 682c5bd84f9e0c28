' A pop-up picker fills one grid with choices for a single cell of the prescription grid on the
' active OPD window, then writes the clicked value back into that row. The caller invokes filldose
' with a row number and a field code, and it stores both. It then loads dosage remarks in one of
' four languages, medicines matching the row's drug, a table of quantities, or special notes. A
' click in the grid uses the stored field code to pick the prescription cells to set; for the
' total field it also looks up purchase prices. A click that completes closes the form, and
' closing the form closes the connection.
Imports gp.vellenix.Data

Namespace gp
Public Class dosage1
    ''' <summary>
    ''' Connection owner for filldose; its connection stays open between filling and closing and is
    ''' closed in dosage1_FormClosed.
    ''' </summary>
    Dim sqlhe As New SqlHelper
    ''' <summary>
    ''' Prescription row index saved by filldose; every write in grd1_CellClick targets this row, so
    ''' filldose must run before the grid is clicked.
    ''' </summary>
    Dim rno As Integer
    ''' <summary>
    ''' Field code saved by filldose (1 medicine, 2 dosage, 3 duration, 4 total, 5 notes);
    ''' grd1_CellClick branches on it to choose the target cells.
    ''' </summary>
    Dim field As Integer
    ''' <summary>
    ''' Second helper used only for the price lookup in grd1_CellClick; its connection is never
    ''' opened here, so each Fill opens and closes it itself.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper
    ''' <summary>
    ''' Callers get no value back; the result is the grid contents. A wfield outside 1 to 5, or an
    ''' lng outside 1 to 4 for fields 2 and 5, leaves the grid as it was.
    ''' </summary>
    Public Function filldose(ByVal tp As String, ByVal lng As Integer, ByVal rnumber As Integer, ByVal wfield As Integer)
        Try
            Dim rs As SqlClient.SqlDataAdapter
            Dim rs1 As DataSet
            Try
                rno = rnumber
                field = wfield
            Catch ex As Exception
            End Try

            ' Opened here and closed when the form closes. Fill does not close a connection that
            ' was already open.
            If sqlhe.con.State = ConnectionState.Closed Then
                sqlhe.con.Open()
            End If
            rs = New SqlClient.SqlDataAdapter
            rs1 = New DataSet
            ' Dosage branch: lng picks which language column of dosageremark fills Remarks. The
            ' type filter is a prefix match, so a null tp becomes an empty string and matches
            ' every type.
            If wfield = 2 Then
                If lng = 1 Then
                    rs = New SqlClient.SqlDataAdapter("select dose as Dosage,english as Remarks from dosageremark where type like @tp + '%' order by dose", sqlhe.con)
                    rs.SelectCommand.Parameters.AddWithValue("@tp", If(tp, ""))
                    rs1.Clear()
                    rs.Fill(rs1)
                    grd1.Rows.Clear()
                    grd1.DataSource = rs1.Tables(0)
                    rs.Dispose()
                    rs1.Dispose()
                ElseIf lng = 2 Then
                    rs = New SqlClient.SqlDataAdapter("select dose as Dosage,gujarati  as Remarks from dosageremark where type like @tp + '%' order by dose", sqlhe.con)
                    rs.SelectCommand.Parameters.AddWithValue("@tp", If(tp, ""))
                    rs1.Clear()
                    rs.Fill(rs1)
                    grd1.DataSource = Nothing
                    grd1.DataSource = rs1.Tables(0)
                    ' Column 1 is Remarks; the font is set on the column's cell template after
                    ' binding, so the new columns already exist when it is applied.
                    grd1.Columns(1).CellTemplate.Style.Font = New Font("Gujrati Saral-4", 9.5, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    grd1.Refresh()
                    rs.Dispose()
                    rs1.Dispose()
                ElseIf lng = 3 Then
                    rs = New SqlClient.SqlDataAdapter("select dose as Dosage,hindi  as Remarks from dosageremark where type like @tp + '%' order by dose", sqlhe.con)
                    rs.SelectCommand.Parameters.AddWithValue("@tp", If(tp, ""))
                    rs1.Clear()
                    rs.Fill(rs1)
                    grd1.Rows.Clear()
                    grd1.DataSource = rs1.Tables(0)
                    grd1.Columns(1).CellTemplate.Style.Font = New Font("Hindi Saral-4", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    grd1.Refresh()
                    rs.Dispose()
                    rs1.Dispose()
                ElseIf lng = 4 Then
                    rs = New SqlClient.SqlDataAdapter("select dose as Dosage,Marathi as Remarks from dosageremark where type like @tp + '%' order by dose", sqlhe.con)
                    rs.SelectCommand.Parameters.AddWithValue("@tp", If(tp, ""))
                    rs1.Clear()
                    rs.Fill(rs1)
                    grd1.Rows.Clear()
                    grd1.DataSource = rs1.Tables(0)
                    grd1.Columns(1).CellTemplate.Style.Font = New Font("Marathi-Saras", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    grd1.Refresh()
                    rs.Dispose()
                    rs1.Dispose()
                End If
            ElseIf wfield = 1 Then
                ' Medicine branch: drug is a contains match and type a prefix match. An empty drug
                ' cell converts to an empty string, so every medicine of the type is listed.
                rs = New SqlClient.SqlDataAdapter("select Name as Medicine from MedicineMast where drug like '%' + @drug + '%' and Medicinetype like @tp + '%' order by Name", sqlhe.con)
                ' Reads the drug from the same row that grd1_CellClick will later write to; this
                ' cast needs the active MDI child to be an OPD form.
                rs.SelectCommand.Parameters.AddWithValue("@drug", Convert.ToString(CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("drug").Value))
                rs.SelectCommand.Parameters.AddWithValue("@tp", If(tp, ""))
                rs1.Clear()
                rs.Fill(rs1)
                grd1.Rows.Clear()
                grd1.DataSource = rs1.Tables(0)
                rs.Dispose()
                rs1.Dispose()
            ElseIf wfield = 3 Or wfield = 4 Then
                ' Cell selection lets grd1_CellClick read the single clicked number through
                ' SelectedCells(0) instead of a whole row.
                grd1.SelectionMode = DataGridViewSelectionMode.CellSelect
                Dim dt As New DataTable
                dt.Columns.Add("A")
                dt.Columns.Add("B")
                dt.Columns.Add("C")
                dt.Columns.Add("D")
                dt.Columns.Add("E")
                dt.Columns.Add("F")
                dt.Columns.Add("G")
                dt.Columns.Add("H")
                dt.Columns.Add("I")
                dt.Columns.Add("J")
                dt.Columns.Add("K")
                Dim i As Integer
                ' Fifty rows where column k holds i times a step from 0 to 5 in halves; for
                ' example, row i = 3 reads 0, 1.5, 3, 4.5, 6 and so on up to 15. Column A is i
                ' times 0, so it is 0 in every row.
                For i = 1 To 50
                    ' The columns are created without a type, so they are string columns and each
                    ' number is stored as text; the total branch of grd1_CellClick converts the
                    ' clicked value back with CDbl.
                    dt.Rows.Add(New Object() {((i * 0)), ((i * 0.5)), ((i * 1)), ((i * 1.5)), ((i * 2)), ((i * 2.5)), ((i * 3)), ((i * 3.5)), ((i * 4)), ((i * 4.5)), ((i * 5))})
                Next
                grd1.Rows.Clear()
                grd1.DataSource = dt
                rs.Dispose()
                rs1.Dispose()
            ElseIf wfield = 5 Then
                If lng = 1 Then
                    rs = New SqlClient.SqlDataAdapter("select spenglish as Notes from specialnotes order by spenglish", sqlhe.con)
                    rs1.Clear()
                    rs.Fill(rs1)
                    grd1.Rows.Clear()
                    grd1.DataSource = rs1.Tables(0)
                    rs.Dispose()
                    rs1.Dispose()
                ElseIf lng = 2 Then
                    rs = New SqlClient.SqlDataAdapter("select spgujarati as Notes from specialnotes", sqlhe.con)
                    rs1.Clear()
                    rs.Fill(rs1)
                    grd1.Rows.Clear()
                    grd1.DataSource = rs1.Tables(0)
                    ' Notes have a single column, so the language font goes on column 0 here
                    ' rather than column 1.
                    grd1.Columns(0).CellTemplate.Style.Font = New Font("Gujrati Saral-4", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    grd1.Refresh()
                    rs.Dispose()
                    rs1.Dispose()
                ElseIf lng = 3 Then
                    rs = New SqlClient.SqlDataAdapter("select sphindi as Notes from specialnotes", sqlhe.con)
                    rs1.Clear()
                    rs.Fill(rs1)
                    grd1.Rows.Clear()
                    grd1.DataSource = rs1.Tables(0)
                    grd1.Columns(0).CellTemplate.Style.Font = New Font("Hindi Saral-4", 12, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    grd1.Refresh()
                    rs.Dispose()
                    rs1.Dispose()
                ElseIf lng = 4 Then
                    rs = New SqlClient.SqlDataAdapter("select spmarathi as Notes from specialnotes", sqlhe.con)
                    rs1.Clear()
                    rs.Fill(rs1)
                    grd1.Rows.Clear()
                    grd1.DataSource = rs1.Tables(0)
                    grd1.Columns(0).CellTemplate.Style.Font = New Font("Marathi-Saras", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    grd1.Refresh()
                    rs.Dispose()
                    rs1.Dispose()
                End If
            End If
        Catch ex As Exception
            ' Any failure while loading, such as a missing active OPD window, is only shown to the
            ' user, and the grid stays as it was.
            MsgBox(ex.Message)
        End Try
    End Function
    Private Sub dosage1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closes the connection that filldose left open.
        sqlhe.con.Close()
        Me.Dispose()
    End Sub

    Private Sub grd1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd1.CellClick
        Try
            ' Dosage copies both cells of the clicked row, the dosage and its remark, into the
            ' prescription row.
            If field = 2 Then
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("dosage").Value = grd1.CurrentRow.Cells(0).Value
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("DosageRemarks").Value = grd1.CurrentRow.Cells(1).Value
                CType(MDIMain.ActiveMdiChild, OPD).rowdosem(rno)
            ElseIf field = 1 Then
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("MedicineName").Value = grd1.CurrentRow.Cells(0).Value
            ElseIf field = 3 Then
                ' Duration and total read SelectedCells(0) because filldose put the grid in cell
                ' selection for those codes; clearing the prescription grid's selection follows
                ' each write.
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("Duration").Value = grd1.SelectedCells(0).Value
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.ClearSelection()
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.CurrentCell = Nothing
                CType(MDIMain.ActiveMdiChild, OPD).rowdosem(rno)
            ElseIf field = 4 Then
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("Total").Value = grd1.SelectedCells(0).Value
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.ClearSelection()
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.CurrentCell = Nothing
                Try
                    Dim rs As SqlClient.SqlDataAdapter
                    Dim rs1 As DataSet
                    Dim medpid As Integer
                    rs = New SqlClient.SqlDataAdapter
                    rs1 = New DataSet
                    ' MAX over the id picks the purchase row with the highest id for this medicine
                    ' name and type. No match gives NULL, CInt then throws, and the empty Catch
                    ' skips all price fields, yet the form still closes.
                    rs = New SqlClient.SqlDataAdapter("select max(medpurchaseid) as medpurchaseid from purchasemedicine where medicinename=@medicinename and type=@type", objsqlhelper.con)
                    rs.SelectCommand.Parameters.AddWithValue("@medicinename", Convert.ToString(CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("MedicineName").Value))
                    rs.SelectCommand.Parameters.AddWithValue("@type", Convert.ToString(CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("type").Value))
                    rs1.Clear()
                    rs.Fill(rs1)
                    medpid = CInt(rs1.Tables(0).Rows(0).Item("medpurchaseid"))
                    ' Reuses rs1 after Clear, so Tables(0) now holds the MRP and purchase rate of
                    ' the row found above.
                    rs = New SqlClient.SqlDataAdapter("select medmrp,purchaserate from purchasemedicine where medpurchaseid=" & medpid & "", objsqlhelper.con)
                    rs1.Clear()
                    rs.Fill(rs1)
                    Dim mrp As Double
                    Dim pprice As Double
                    mrp = CDbl(rs1.Tables(0).Rows(0).Item("medmrp"))
                    pprice = CDbl(rs1.Tables(0).Rows(0).Item("purchaserate"))
                    ' Price is MRP times the chosen quantity and purchase amount is purchase rate
                    ' times it. For example, MRP 12.5, rate 10 and a pick of 3 give 37.5 and 30.
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("price").Value = mrp * CDbl(grd1.SelectedCells(0).Value)
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("purchaseamount").Value = pprice * CDbl(grd1.SelectedCells(0).Value)
                    ' Difference is price minus purchase amount, 7.5 in the example above, then
                    ' rounded to two places on the next line before the row totals are refreshed.
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("diff").Value = CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("price").Value - CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("purchaseamount").Value
                    CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("diff").Value = Math.Round(CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("diff").Value, 2)
                    CType(MDIMain.ActiveMdiChild, OPD).totalamount()
                    rs1.Dispose()
                    rs.Dispose()
                Catch ex As Exception
                End Try
            ElseIf field = 5 Then
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.Rows(rno).Cells("Notes").Value = grd1.SelectedCells(0).Value
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.ClearSelection()
                CType(MDIMain.ActiveMdiChild, OPD).dgvprescription.CurrentCell = Nothing
            End If
            ' Reached after any field code, including a failed price lookup, so one click always
            ' ends the picker unless a cast or write above throws first.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the form as it closes; dosage1_FormClosed then closes the connection.
    ''' </summary>
    Private Sub dosage1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dosage1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the picker without writing anything back to the prescription row.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Nothing is set up on load; the grid is filled only by a call to filldose.
    ''' </summary>
    Private Sub dosage1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub
End Class
End Namespace
