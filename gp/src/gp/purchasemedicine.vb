' A Windows Forms screen records medicine purchases in the purchasemedicine table, taking medicine
' names, types and ids from MedicineMast. On load it fills the medicine combo and the next
' purchase id, then binds the grid. Entering a grid row copies that row into the panel controls
' and disables them. Edit re-enables them and sets editflag, and save then runs an UPDATE instead
' of an INSERT. When one name matches several MedicineMast rows, typelist is shown, and the chosen
' type fixes lblmedid and lblmedtype, which the save reads.
Imports System.Data.SqlClient

Namespace gp
Public Class purchasemedicine
    ''' <summary>
    ''' Declared As Object, so calls on it are late-bound; several methods create a fresh
    ''' clscommonfun, use it on Panel1, then set this back to Nothing.
    ''' </summary>
    Dim objclscommonfun As Object
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Decides what a save does: False inserts a new row, True updates the row whose medpurchaseid
    ''' is in txtmed_purchaseid. The edit handlers set it, and AddDocmastRec clears it.
    ''' </summary>
    Dim editflag As Boolean = False
    ''' <summary>
    ''' When empty, a successful save shows a message, resets the form through AddDocmastRec and
    ''' rebinds the grid; any other value skips all three.
    ''' </summary>
    Public whichfrm As String

    Private Sub pboxdownarrow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pboxdownarrow.Click
        Chamgeimg()
    End Sub

    Private Sub pboxrightarrow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pboxrightarrow.Click
        Chamgeimg()
    End Sub

    ''' <summary>
    ''' Flips which arrow is visible, then sizes the form from the result. With the down arrow
    ''' showing, the form is 711x760 and Panel1 is 707x655; otherwise they are 711x432 and 707x327.
    ''' The panel stays 105 pixels shorter than the form in both cases.
    ''' </summary>
    Public Sub Chamgeimg()
        If pboxrightarrow.Visible = False Then
            pboxrightarrow.Visible = True
            pboxdownarrow.Visible = False
        Else
            pboxrightarrow.Visible = False
            pboxdownarrow.Visible = True
        End If
        If pboxrightarrow.Visible = False Then
            Dim s2 As New Size(711, 760)
            Dim ss2 As New Size(707, 655)
            Panel1.Size = ss2
            Me.Size = s2
        Else
            Dim s2 As New Size(711, 432)
            Dim ss2 As New Size(707, 327)
            Panel1.Size = ss2
            Me.Size = s2
        End If
    End Sub

    Private Sub pboxclose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pboxclose.Click
        Me.Close()
    End Sub

    Private Sub purchasemedicine_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim iPk As Object
        iPk = objsqlhelper.ExecuteScalarValue(objsqlhelper.strCon, "Select max(medpurchaseid) from purchasemedicine")
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub purchasemedicine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any failure to open is ignored here; Validatefun reopens the shared connection if it
            ' finds it closed.
            objsqlhelper.con.Open()
        Catch ex As Exception
        End Try
        ' The combo and the next purchase id are filled before the grid is bound.
        checkaddednew()
        dgvviewall.ColumnHeadersDefaultCellStyle.BackColor = Color.Peru
        dgvviewall.ColumnHeadersDefaultCellStyle.ForeColor = Color.White
        dgvviewall.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        bindgrid()
        typelist.Visible = False
        lblmedtype.Text = ""
    End Sub

    ''' <summary>
    ''' Loads the distinct medicine names into the combo and puts the next purchase id into
    ''' txtmed_purchaseid. An error is swallowed, which can leave the combo empty.
    ''' </summary>
    Function checkaddednew()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlClient.SqlDataAdapter("Select distinct name from MedicineMast", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ' Getid returns max plus one, so a highest stored id of 41 shows 42, and an empty
            ' result shows 1.
            txtmed_purchaseid.Text = Getid("select max(medpurchaseid) from purchasemedicine")
            Dim i As Integer
            cmbmed_purchase.Items.Clear()
            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbmed_purchase.Items.Add(ds.Tables(0).Rows(i).Item("Name").ToString())
            Next
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' With several matches, it lists their types in typelist, focuses it and returns True; the
    ''' user's pick then sets the id. With one match, it fills the type and id labels directly and
    ''' ends without a Return, so the result is False. With no match, it returns False and leaves
    ''' the earlier labels as they were. An error is shown in a message box.
    ''' </summary>
    Function checkmultiplemedicine(ByVal s As String) As Boolean
        Try
            Dim ds As New DataSet
            Dim da As New SqlClient.SqlDataAdapter
            da = New SqlClient.SqlDataAdapter("Select ID,medicinetype from medicinemast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", s)
            ds.Clear()
            da.Fill(ds)
            If ds.Tables(0).Rows.Count > 1 Then
                Dim i As Integer
                typelist.Items.Clear()
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    typelist.Items.Add(ds.Tables(0).Rows(i).Item("medicinetype"))
                Next
                typelist.Visible = True
                typelist.Focus()
                Return True
            ElseIf ds.Tables(0).Rows.Count = 1 Then
                lblmedtype.Text = ds.Tables(0).Rows(0).Item("medicinetype")
                lblmedid.Text = ds.Tables(0).Rows(0).Item("ID").ToString()
            Else
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function


    'To bind all data to the grid
    Sub bindgrid(Optional ByVal strname As String = "")
        ' With no text, it shows every purchase newest id first and renames the headers. Otherwise
        ' it shows the rows whose medicinename starts with the text, leaving the header text as it
        ' is. Errors are swallowed.
        Dim ds As New DataSet
        Try
            If strname = "" Then
                ds = objsqlhelper.funselectstatement("Select * from purchasemedicine order by id desc", "pur_med")
                dgvviewall.DataSource = ds.Tables("pur_med").DefaultView
                ' Headers are set by position, so they assume the table's columns come in this
                ' order; FillRecToCtl reads cells in the same order.
                dgvviewall.Columns(0).HeaderText = "PurchaseID"
                dgvviewall.Columns(1).HeaderText = "MedicineID"
                dgvviewall.Columns(2).HeaderText = "Medicine Name"
                dgvviewall.Columns(3).HeaderText = "Type"
                dgvviewall.Columns(4).HeaderText = "Purchase Date"
                dgvviewall.Columns(5).HeaderText = "Purchase Quantity"
                dgvviewall.Columns(6).HeaderText = "M.R.P"
                dgvviewall.Columns(7).HeaderText = "P.O.No"
                dgvviewall.Columns(8).HeaderText = "Batch No"
            Else
                ' Single quotes are doubled before being placed in the literal, so the input O'Ne
                ' becomes 'O''Ne%'.
                ds = objsqlhelper.funselectstatement("Select * from purchasemedicine where medicinename like '" & strname.Replace("'", "''") & "%'", "pur_med")
                dgvviewall.DataSource = ds.Tables("pur_med").DefaultView
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub pboxadd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pboxadd.Click
        ' Same reset as lbladd_Click, but this also turns Timer1 on.
        AddDocmastRec()
        lblmedtype.Text = ""
        typelist.Visible = False
        dtmed_purchase.Value = Date.Today
        txtmed_qnt.Text = ""
        txtmed_mrp.Text = ""
        txtpono.Text = ""
        txtbatchno.Text = ""
        If Not Timer1.Enabled Then
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub lbladd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbladd.Click
        AddDocmastRec()
        lblmedtype.Text = ""
        typelist.Visible = False
        dtmed_purchase.Value = Date.Today
        txtmed_qnt.Text = ""
        txtmed_mrp.Text = ""
        txtpono.Text = ""
        txtbatchno.Text = ""

    End Sub

    ''' <summary>
    ''' Makes the id read-only, passes Panel1 to clscommonfun.AddRecords, sets the id to the current
    ''' max plus one, returns to insert mode and re-enables the panel controls. Unlike Getid, it has
    ''' no branch for an empty max result, and a failure silently skips the remaining steps.
    ''' </summary>
    Public Sub AddDocmastRec()
        Try
            txtmed_purchaseid.ReadOnly = True
            objclscommonfun = New clscommonfun
            objclscommonfun.AddRecords(Panel1)
            Dim iPk As Object
            iPk = objsqlhelper.ExecuteScalarValue(objsqlhelper.strCon, "Select max(medpurchaseid) from purchasemedicine")
            ' Clearing the flag here means the next save inserts, even if a record was being
            ' edited.
            If editflag = True Then
                editflag = False
            End If
            txtmed_purchaseid.Text = CInt(iPk) + 1
            objclscommonfun.MakectlEnable(Panel1)
        Catch ex As Exception
        Finally
            ' Runs even when a step above fails, so the helper is always released.
            objclscommonfun = Nothing
        End Try

    End Sub

    Private Sub cmbmed_purchase_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbmed_purchase.KeyDown
        ' Pressing Enter runs the same name lookup as picking an item from the list.
        If e.KeyCode = Keys.Enter Then
            Try
                checkmultiplemedicine(cmbmed_purchase.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub pboxsave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pboxsave.Click
        ' After saving, the medicine list is reloaded and the id is reset to max plus one; the
        ' label save does neither.
        Validatefun()
        checkaddednew()
    End Sub

    ''' <summary>
    ''' Opens the connection if it is closed and rejects a blank or "0" rate. Otherwise it runs a
    ''' parameterised INSERT or UPDATE chosen by editflag. All values are passed as the controls'
    ''' text, so the database converts them to the column types. Any error is shown in a message
    ''' box.
    ''' </summary>
    Public Sub Validatefun()
        Try

            Dim str As String
            Dim cmd As New SqlClient.SqlCommand

            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            ' The check compares exact text, so "0.00" or a space passes it.
            If txtmed_mrp.Text = "" Or txtmed_mrp.Text = "0" Then
                MessageBox.Show("Rate can not be blank or 0")
            Else
                If editflag = False Then
                    str = "INSERT INTO [purchasemedicine]([medpurchaseid],[medid],[medicinename],[type],[purchasedate],[purchaseqnt],[medmrp],[pono],[batch])" & _
                    "VALUES(@medpurchaseid,@medid,@medicinename,@type,@purchasedate,@purchaseqnt,@medmrp,@pono,@batch)"
                    cmd = New SqlClient.SqlCommand(str, objsqlhelper.con)
                    cmd.Parameters.AddWithValue("@medpurchaseid", txtmed_purchaseid.Text)
                    cmd.Parameters.AddWithValue("@medid", lblmedid.Text)
                    ' An insert takes the name from SelectedItem; if no list item is selected,
                    ' this throws and the catch shows the message. An update uses the typed Text
                    ' instead.
                    cmd.Parameters.AddWithValue("@medicinename", cmbmed_purchase.SelectedItem.ToString)
                    cmd.Parameters.AddWithValue("@type", lblmedtype.Text)
                    ' The date goes in as the picker's display text, not as a Date value.
                    cmd.Parameters.AddWithValue("@purchasedate", dtmed_purchase.Text)
                    cmd.Parameters.AddWithValue("@purchaseqnt", txtmed_qnt.Text)
                    cmd.Parameters.AddWithValue("@medmrp", txtmed_mrp.Text)
                    cmd.Parameters.AddWithValue("@pono", txtpono.Text)
                    cmd.Parameters.AddWithValue("@batch", txtbatchno.Text)
                    cmd.ExecuteNonQuery()
                    If whichfrm = "" Then
                        MsgBox("Data added Sucessfully", MsgBoxStyle.Information)
                        AddDocmastRec()
                        bindgrid()
                    End If
                    If editflag = True Then
                        editflag = False
                    End If
                Else
                    str = "UPDATE [purchasemedicine] SET  [medid] = @medid" & _
                    ",[medicinename] = @medicinename,[type] = @type,[purchasedate] = @purchasedate" & _
                    ",[purchaseqnt] = @purchaseqnt,[medmrp] = @medmrp,[pono] = @pono" & _
                    ",[batch] = @batch WHERE medpurchaseid = @medpurchaseid"

                    cmd = New SqlClient.SqlCommand(str, objsqlhelper.con)
                    cmd.Parameters.AddWithValue("@medid", lblmedid.Text)
                    cmd.Parameters.AddWithValue("@medicinename", cmbmed_purchase.Text)
                    cmd.Parameters.AddWithValue("@type", lblmedtype.Text)
                    cmd.Parameters.AddWithValue("@purchasedate", dtmed_purchase.Text)
                    cmd.Parameters.AddWithValue("@purchaseqnt", txtmed_qnt.Text)
                    cmd.Parameters.AddWithValue("@medmrp", txtmed_mrp.Text)
                    cmd.Parameters.AddWithValue("@pono", txtpono.Text)
                    cmd.Parameters.AddWithValue("@batch", txtbatchno.Text)
                    ' SqlClient matches parameters by name, so adding this one last still binds it
                    ' to the WHERE clause.
                    cmd.Parameters.AddWithValue("@medpurchaseid", txtmed_purchaseid.Text)
                    cmd.ExecuteNonQuery()
                    If whichfrm = "" Then
                        MsgBox("Data Updated Sucessfully", MsgBoxStyle.Information)
                        AddDocmastRec()
                        bindgrid()
                    End If
                    If editflag = True Then
                        editflag = False
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub lblsave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblsave.Click
        Validatefun()
    End Sub

    Private Sub txtsearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtsearch.TextChanged
        ' Runs on every keystroke, re-querying the grid each time.
        SearchRecord()
    End Sub

    Public Sub SearchRecord()
        Try
            bindgrid(txtsearch.Text)
        Catch ex As Exception
            ' bindgrid catches its own errors, so this log line is reached only by exceptions
            ' thrown outside it.
            objsqlhelper.SaveTextToFile("Error In SearchRecord Of  frmfamilymaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub


    ''' <summary>
    ''' Copies cells 0 to 8 by position into the panel controls. A DBNull cell becomes an empty
    ''' string. A Nothing value throws, which is logged and leaves the later controls unchanged.
    ''' </summary>
    Public Sub FillRecToCtl(ByVal dgvselrow As DataGridViewRow)
        Try
            txtmed_purchaseid.Text = dgvselrow.Cells(0).Value.ToString
            lblmedid.Text = dgvselrow.Cells(1).Value.ToString
            cmbmed_purchase.Text = dgvselrow.Cells(2).Value.ToString
            lblmedtype.Text = dgvselrow.Cells(3).Value.ToString
            dtmed_purchase.Text = dgvselrow.Cells(4).Value.ToString
            txtmed_qnt.Text = dgvselrow.Cells(5).Value.ToString
            txtmed_mrp.Text = dgvselrow.Cells(6).Value.ToString
            txtpono.Text = dgvselrow.Cells(7).Value.ToString
            txtbatchno.Text = dgvselrow.Cells(8).Value.ToString
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In FillRecToCtl Of  frmfamilymaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub
    'To end the current editing transaction when combbox got the focus will solve invalid property value issue
    Private Sub dgvviewall_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvviewall.CurrentCellDirtyStateChanged
        ' Commits the cell edit as soon as it becomes dirty, instead of waiting for the cell to
        ' lose focus.
        dgvviewall.EndEdit()
    End Sub

    Private Sub dgvviewall_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvviewall.RowEnter

        Dim iindx As Integer = e.RowIndex
        ' Headers and the new-row state can report a negative index; only real rows with a
        ' selection are copied.
        If iindx >= 0 Then
            If dgvviewall.SelectedRows.Count <> 0 Then
                FillRecToCtl(dgvviewall.Rows(e.RowIndex))
                objclscommonfun = New clscommonfun
                ' After a row is shown, every panel control except txtsearch is disabled until
                ' edit re-enables them.
                objclscommonfun.MakectlDesable(Panel1, "txtsearch")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the label, this also stops Timer1. The medicine list is not reloaded here: that would
    ''' put the next purchase id in place of the chosen record's and clear its medicine.
    ''' </summary>
    Private Sub pboxedit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pboxedit.Click
        ' The flag is set before editrecrods, so it stays set even when editrecrods only shows the
        ' select-record message.
        editflag = True
        editrecrods()
        Timer1.Enabled = False
    End Sub

    Private Sub lbledit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbledit.Click
        editflag = True
        editrecrods()

    End Sub


    ''' <summary>
    ''' Needs a purchase id in the box; if one is present, it re-enables the panel controls for
    ''' changes. Errors go to the file named by the errorfile app setting.
    ''' </summary>
    Public Sub editrecrods()
        Try
            If txtmed_purchaseid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
            Else
                objclscommonfun = New clscommonfun
                objclscommonfun.MakectlEnable(Panel1)
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In editrecrods Of Purchaemedicine:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        Finally
            objclscommonfun = Nothing
        End Try
    End Sub


    Private Sub pboxdelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pboxdelete.Click
        ' After deleting, the medicine list and next id are reloaded; Label20_Click skips that
        ' reload.
        Deleterecords()
        checkaddednew()
    End Sub

    Private Sub Label20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.Click
        Deleterecords()
    End Sub

    Public Sub Deleterecords()
        Try
            If txtmed_purchaseid.Text.Trim = "" Then
                MsgBox("Please select record", MsgBoxStyle.Information, "Select Recrods")
                Exit Sub
            End If
            If MsgBox("Are you sure want to delete record ?", MsgBoxStyle.YesNo, "Delete Record") = MsgBoxResult.Yes Then
                ' CInt throws on non-numeric text, and the catch logs it. Every row sharing that
                ' medpurchaseid is removed.
                objsqlhelper.ExecuteNonQuery(objsqlhelper.strCon, "delete from purchasemedicine where medpurchaseid=" & CInt(txtmed_purchaseid.Text) & "", Nothing, Nothing)
                ' Puts the form back in insert mode with a fresh id before the grid is refreshed.
                AddDocmastRec()
                bindgrid()
                MsgBox("Record deleted successfully", MsgBoxStyle.Information, "Delete Recrods")
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Deleterecords Of  frmfamilymaster:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the given scalar query and returns its value plus one, for example "7" gives 8, or 1
    ''' when the result is an empty string. After logging an error it rethrows, so the caller
    ''' decides what happens next.
    ''' </summary>
    Public Function Getid(ByVal sql As String) As Integer
        Dim str As String = String.Empty
        Try
            str = objsqlhelper.ExecuteScalarValue(objsqlhelper.strCon, sql)
            If str = "" Then
                Return 1
            Else
                Return CInt(str) + 1
            End If
        Catch ex As Exception
            objsqlhelper.SaveTextToFile("Error In Getid Of Purchaemedicine:" & ex.Message, System.Configuration.ConfigurationManager.AppSettings("errorfile"), "")
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Sets the type from the chosen entry and looks up the id that matches both name and type.
    ''' Rows(0) requires such a row to exist. This handler has no catch, so a direct double-click
    ''' with a failing lookup is unhandled.
    ''' </summary>
    Private Sub typelist_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles typelist.DoubleClick
        lblmedtype.Text = typelist.SelectedItem.ToString()
        Dim da As New SqlClient.SqlDataAdapter
        Dim ds As New DataSet
        da = New SqlClient.SqlDataAdapter("Select id from MedicineMast where Name = @name and medicinetype=@medicinetype", objsqlhelper.con)
        da.SelectCommand.Parameters.AddWithValue("@name", cmbmed_purchase.Text)
        da.SelectCommand.Parameters.AddWithValue("@medicinetype", typelist.SelectedItem.ToString())
        ds.Clear()
        da.Fill(ds)
        lblmedid.Text = ds.Tables(0).Rows(0).Item("ID").ToString()
        typelist.Visible = False
        dtmed_purchase.Focus()
    End Sub


    Private Sub typelist_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles typelist.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' The event args are passed as sender too; the handler ignores both arguments.
                typelist_DoubleClick(e, e)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmbmed_purchase_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbmed_purchase.SelectedIndexChanged
        Try
            ' Each new selection re-runs the lookup, refreshing lblmedid and lblmedtype or showing
            ' typelist for the chosen name.
            checkmultiplemedicine(cmbmed_purchase.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
End Namespace
