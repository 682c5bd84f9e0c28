' Maintains the dosageremark table, where each remark holds English, Gujarati, Hindi and Marathi
' text plus a type, a dose, a numeric value and an isone flag. The grid is filled by fillgrd, or
' by fillgrdsearch when filtering by type. Clicking or keying in the grid copies the current row
' into the editors, and the Add, Edit, Save, Cancel and Delete buttons move the form between
' browsing and editing. Every command runs on the connection held by objshelper, which Load opens,
' so Load must run before any save, update or delete. After a save, the medicine master form's
' type and dose lists are reloaded, and its type list is reloaded again when this form closes.
Imports gp.vellenix.Data
Imports System.Data.SqlClient
Imports System.Data
Namespace gp
Public Class Dosageremark_Master
    ''' <summary>
    ''' Provides the connection (con) and the fillcombobox and getdata helpers; every query and
    ''' command on this form goes through this one instance.
    ''' </summary>
    Dim objshelper As New SqlHelper
    ''' <summary>
    ''' Holds the text that save and update write to isone. It starts as the string form of False,
    ''' and only CheckBox1_CheckedChanged changes it, to "true" or "false". It therefore follows the
    ''' checkbox, not the grid row.
    ''' </summary>
    Dim takeone As String = CStr(False)
    Public which As String
    ''' <summary>
    ''' Reloads the grid with every dosageremark row, copying each column as text; the table's value
    ''' column goes into the grid column value1. The grid is cleared before the query runs, so a
    ''' failed query leaves it empty, and the error is swallowed.
    ''' </summary>
    Public Function fillgrd()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer
            ' A data adapter opens a closed connection for the fill and closes it afterwards, so
            ' this works even before Load opens the connection.
            da = New SqlDataAdapter("select * from dosageremark", objshelper.con)
            ds.Clear()
            grddosage.Rows.Clear()
            da.Fill(ds)
            ' One grid row is added per record, so grid row i and table row i stay aligned;
            ' Rows.Add inserts above the new-row placeholder when there is one.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                grddosage.Rows.Add()
                grddosage.Rows(i).Cells("id").Value = ds.Tables(0).Rows(i).Item("id").ToString()
                grddosage.Rows(i).Cells("english").Value = ds.Tables(0).Rows(i).Item("english").ToString()
                grddosage.Rows(i).Cells("gujarati").Value = ds.Tables(0).Rows(i).Item("gujarati").ToString()
                grddosage.Rows(i).Cells("hindi").Value = ds.Tables(0).Rows(i).Item("hindi").ToString()
                grddosage.Rows(i).Cells("marathi").Value = ds.Tables(0).Rows(i).Item("marathi").ToString()
                grddosage.Rows(i).Cells("Type").Value = ds.Tables(0).Rows(i).Item("Type").ToString()
                grddosage.Rows(i).Cells("dose").Value = ds.Tables(0).Rows(i).Item("dose").ToString()
                grddosage.Rows(i).Cells("value1").Value = ds.Tables(0).Rows(i).Item("value").ToString()
                grddosage.Rows(i).Cells("isone").Value = ds.Tables(0).Rows(i).Item("isone").ToString()
            Next
            ' After the loop, i equals the record count; for example, 3 records leave i at 3,
            ' which is the placeholder row when adding is allowed. The IsNewRow test keeps that
            ' placeholder, and turning off AllowUserToAddRows on the next line removes it.
            If i < grddosage.Rows.Count AndAlso Not grddosage.Rows(i).IsNewRow Then grddosage.Rows.RemoveAt(i)
            grddosage.AllowUserToAddRows = False
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Works like fillgrd but keeps only rows whose type equals cmbsearch's text, passed as a
    ''' parameter; an empty search text matches only rows whose type is an empty string. Errors are
    ''' rethrown so btnsearch_Click can show them.
    ''' </summary>
    Public Function fillgrdsearch()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer
            da = New SqlDataAdapter("select * from dosageremark where type=@type", objshelper.con)
            da.SelectCommand.Parameters.AddWithValue("@type", cmbsearch.Text)
            ds.Clear()
            grddosage.Rows.Clear()
            da.Fill(ds)
            For i = 0 To ds.Tables(0).Rows.Count - 1
                grddosage.Rows.Add()
                grddosage.Rows(i).Cells("id").Value = ds.Tables(0).Rows(i).Item("id").ToString()
                grddosage.Rows(i).Cells("english").Value = ds.Tables(0).Rows(i).Item("english").ToString()
                grddosage.Rows(i).Cells("gujarati").Value = ds.Tables(0).Rows(i).Item("gujarati").ToString()
                grddosage.Rows(i).Cells("hindi").Value = ds.Tables(0).Rows(i).Item("hindi").ToString()
                grddosage.Rows(i).Cells("marathi").Value = ds.Tables(0).Rows(i).Item("marathi").ToString()
                grddosage.Rows(i).Cells("Type").Value = ds.Tables(0).Rows(i).Item("Type").ToString()
                grddosage.Rows(i).Cells("dose").Value = ds.Tables(0).Rows(i).Item("dose").ToString()
                grddosage.Rows(i).Cells("value1").Value = ds.Tables(0).Rows(i).Item("value").ToString()
                grddosage.Rows(i).Cells("isone").Value = ds.Tables(0).Rows(i).Item("isone").ToString()
            Next
            If i < grddosage.Rows.Count AndAlso Not grddosage.Rows(i).IsNewRow Then grddosage.Rows.RemoveAt(i)
            grddosage.AllowUserToAddRows = False
        Catch ex As Exception
            Throw
        End Try
    End Function

    Private Sub Dosageremark_Master_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads the medicine master form's type list as this form closes, so types added or changed
    ''' here appear there.
    ''' </summary>
    Private Sub Dosageremark_Master_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            frmmedicinemaster.filltype()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Dosageremark_Master_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Dosageremark_Master_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The saves and the delete run their commands on this connection, which nothing else opens.
            If objshelper.con.State = ConnectionState.Closed Then objshelper.con.Open()
            ' The dose and type combos are seeded with the distinct values already in the table,
            ' and cmbsearch gets the same type list for filtering; they are not reloaded after
            ' later saves.
            objshelper.fillcombobox("Select distinct dose from dosageremark", "dose", "dose", cmbdosage)
            objshelper.fillcombobox("Select distinct type from dosageremark", "type", "type", cmbtype)
            objshelper.fillcombobox("Select distinct type from dosageremark", "type", "type", cmbsearch)
            cmbsearch.Enabled = True

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the clicked row into the editors. CDbl on value1 throws for an empty or non-numeric
    ''' cell; the catch then skips the checkone step, so the checkbox and takeone keep the previous
    ''' row's flag.
    ''' </summary>
    Private Sub grddosage_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grddosage.CellClick
        Try
            id1.Text = grddosage.CurrentRow.Cells("id").Value.ToString()
            txtenglish.Text = grddosage.CurrentRow.Cells("english").Value.ToString()
            txtgujarati.Text = grddosage.CurrentRow.Cells("gujarati").Value.ToString()
            txthindi.Text = grddosage.CurrentRow.Cells("hindi").Value.ToString()
            txtmarathi.Text = grddosage.CurrentRow.Cells("marathi").Value.ToString()
            cmbtype.Text = grddosage.CurrentRow.Cells("type").Value.ToString()
            cmbdosage.Text = grddosage.CurrentRow.Cells("dose").Value.ToString()
            qtperday.Value = CDbl(grddosage.CurrentRow.Cells("value1").Value)
            ' When checkone changes the checkbox state, CheckedChanged updates takeone, so a later
            ' save writes this row's flag.
            checkone(grddosage.CurrentRow.Cells("isone").Value.ToString())

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does the same copy as CellClick, but for keys. PreviewKeyDown runs before the grid handles
    ''' the key, so it loads the row that is current when the key is pressed, not the row the key
    ''' moves to.
    ''' </summary>
    Private Sub grddosage_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles grddosage.PreviewKeyDown
        Try
            id1.Text = grddosage.CurrentRow.Cells("id").Value.ToString()
            txtenglish.Text = grddosage.CurrentRow.Cells("english").Value.ToString()
            txtgujarati.Text = grddosage.CurrentRow.Cells("gujarati").Value.ToString()
            txthindi.Text = grddosage.CurrentRow.Cells("hindi").Value.ToString()
            txtmarathi.Text = grddosage.CurrentRow.Cells("marathi").Value.ToString()
            cmbtype.Text = grddosage.CurrentRow.Cells("type").Value.ToString()
            cmbdosage.Text = grddosage.CurrentRow.Cells("dose").Value.ToString()
            qtperday.Value = CDbl(grddosage.CurrentRow.Cells("value1").Value)
            checkone(grddosage.CurrentRow.Cells("isone").Value.ToString())
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' After a Yes answer, deletes the row whose id is in id1, then reloads the full grid, which
    ''' drops any search filter. The editors still show the deleted row's values afterwards.
    ''' </summary>
    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        Try
            If MsgBox("Are you sure want to delete this record", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                Dim cmd As New SqlCommand
                cmd = New SqlCommand("Delete from dosageremark where id=@id", objshelper.con)
                cmd.Parameters.AddWithValue("@id", id1.Text)
                cmd.ExecuteNonQuery()
                fillgrd()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Paints a diagonal gradient from beige to a colour read from the setting table, with the
    ''' value passed to Color.FromArgb as a packed ARGB integer. The query runs on every repaint,
    ''' and any failure, such as a non-numeric value, leaves the default background.
    ''' </summary>
    Private Sub Dosageremark_Master_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Try
            Dim region As New Rectangle(0, 0, Me.Width, Me.Height)
            Dim brush As Brush

            brush = New System.Drawing.Drawing2D.LinearGradientBrush(region, Color.Beige, Color.FromArgb(objshelper.getdata("Select language from setting where id=2", "language", 0, 0)), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(brush, region)
            brush.Dispose()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Prepares a new record. It clears the editors and id1, which btnsave_Click looks up to choose
    ''' between insert and update. It unlocks the inputs and disables the grid so a click cannot
    ''' reload the editors during entry. CheckBox1 is not reset, so takeone keeps the last shown
    ''' flag.
    ''' </summary>
    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        Try
            txtgujarati.Text = ""
            txtenglish.Text = ""
            txthindi.Text = ""
            txtmarathi.Text = ""
            id1.Text = ""
            cmbdosage.Text = ""
            cmbtype.Text = ""
            qtperday.Value = 0
            txtgujarati.ReadOnly = False
            txtenglish.ReadOnly = False
            txthindi.ReadOnly = False
            txtmarathi.ReadOnly = False
            btnedit.Visible = False
            btnsave.Visible = True
            button1.Visible = True
            PictureBox1.Visible = True
            PictureBox2.Visible = True
            grddosage.Enabled = False
            btnclose.Visible = False
            btncacel.Visible = True
            cmbtype.Enabled = True
            cmbdosage.Enabled = True
            qtperday.Enabled = True
            CheckBox1.Enabled = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rewrites every field of the row whose id is in id1. Returns False on any error, and the
    ''' caller then says the record was not updated.
    ''' </summary>
    Public Function update() As Boolean
        Try
            Dim cmd As New SqlCommand
            Dim qry As String
            qry = "update dosageremark set gujarati=@gujarati,hindi=@hindi,english=@english,marathi=@marathi,dose=@dose, value=@value, type=@type, isone=@isone where id=@id"
            cmd = New SqlCommand(qry, objshelper.con)
            cmd.Parameters.AddWithValue("@gujarati", txtgujarati.Text)
            cmd.Parameters.AddWithValue("@hindi", txthindi.Text)
            cmd.Parameters.AddWithValue("@english", txtenglish.Text)
            cmd.Parameters.AddWithValue("@marathi", txtmarathi.Text)
            ' Dose and type are trimmed so that values differing only in leading or trailing
            ' spaces do not become separate entries in the distinct lists; qtperday.Value is
            ' passed as a number.
            cmd.Parameters.AddWithValue("@dose", cmbdosage.Text.Trim())
            cmd.Parameters.AddWithValue("@value", qtperday.Value)
            cmd.Parameters.AddWithValue("@type", cmbtype.Text.Trim())
            cmd.Parameters.AddWithValue("@isone", takeone)
            cmd.Parameters.AddWithValue("@id", id1.Text)
            cmd.ExecuteNonQuery()

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Enters edit mode only when a row has been loaded into id1. btnadd is disabled while editing,
    ''' and btncacel enables it again.
    ''' </summary>
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            If id1.Text <> "" Then
                txtenglish.ReadOnly = False
                txtgujarati.ReadOnly = False
                txthindi.ReadOnly = False
                txtmarathi.ReadOnly = False
                btnsave.Visible = True
                btnedit.Visible = False
                grddosage.Enabled = False
                btncacel.Visible = True
                btnclose.Visible = False
                btnadd.Enabled = False
                button1.Visible = True
                PictureBox1.Visible = True
                PictureBox2.Visible = True
                cmbdosage.Enabled = True
                cmbtype.Enabled = True
                qtperday.Enabled = True
                CheckBox1.Enabled = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns to browse mode without reloading the grid or clearing the editors, so unsaved edits
    ''' stay visible until another row is selected.
    ''' </summary>
    Private Sub btncacel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncacel.Click
        Try
            txtenglish.ReadOnly = True
            txtgujarati.ReadOnly = True
            txthindi.ReadOnly = True
            txtmarathi.ReadOnly = True
            btnsave.Visible = False
            btnedit.Visible = True
            grddosage.Enabled = True
            btncacel.Visible = False
            btnclose.Visible = True
            btnadd.Enabled = True
            button1.Visible = False
            PictureBox1.Visible = False
            PictureBox2.Visible = False
            cmbdosage.Enabled = True
            cmbtype.Enabled = True
            qtperday.Enabled = True

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a new row from the editors without supplying an id. It returns False on any error,
    ''' which btnsave_Click reports as not saved.
    ''' </summary>
    Public Function save() As Boolean
        Try
            Dim cmd As New SqlCommand
            Dim qry As String
            cmd = New SqlCommand
            qry = "insert into dosageremark (gujarati,hindi,english,marathi,dose,value,type,isone) values(@gujarati,@hindi,@english,@marathi,@dose,@value,@type,@isone)"
            ' The connection must already be open, because ExecuteNonQuery does not open it the
            ' way the adapter's Fill does.
            cmd = New SqlCommand(qry, objshelper.con)
            cmd.Parameters.AddWithValue("@gujarati", txtgujarati.Text)
            cmd.Parameters.AddWithValue("@hindi", txthindi.Text)
            cmd.Parameters.AddWithValue("@english", txtenglish.Text)
            cmd.Parameters.AddWithValue("@marathi", txtmarathi.Text)
            cmd.Parameters.AddWithValue("@dose", cmbdosage.Text.Trim())
            cmd.Parameters.AddWithValue("@value", qtperday.Value)
            cmd.Parameters.AddWithValue("@type", cmbtype.Text.Trim())
            cmd.Parameters.AddWithValue("@isone", takeone)
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Chooses insert or update by looking up id1 through getdata: an empty result calls save(),
    ''' and any other result calls update(). id1 is placed directly into the query text, so it has
    ''' to be numeric text; for example, "12" gives where id=12.
    ''' </summary>
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            If objshelper.getdata("Select * from dosageremark where id=" & id1.Text, "id", 0, 0) = "" Then
                If save() Then
                    MsgBox("Record Saved Successfully")
                Else
                    MsgBox("Record Not Saved")
                End If
            Else
                If update() Then
                    MsgBox("Record Updated Successfully")
                Else
                    MsgBox("Record Not Updated")
                End If
            End If
            ' The medicine master form's type and dose lists are refreshed next. This form's own
            ' grid and combos are not reloaded, and the form stays in edit mode.
            filltype()
            frmmedicinemaster.filldosag()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click


        Try
            ' Each of the three picture buttons opens Form1 modally with its own whichfrm code and
            ' a single radio button shown; each shows its own again, as an earlier call may have
            ' hidden it.
            Form1.whichfrm = "dosg"
            Form1.RadioButton1.Visible = True
            Form1.RadioButton1.Checked = True
            Form1.RadioButton2.Visible = False
            Form1.RadioButton3.Visible = False
            Form1.ShowDialog()


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Works like button1_Click, but with code dosh and only RadioButton2 shown and checked.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        Try
            Form1.whichfrm = "dosh"
            Form1.RadioButton2.Visible = True
            Form1.RadioButton2.Checked = True
            Form1.RadioButton1.Visible = False
            Form1.RadioButton3.Visible = False
            Form1.ShowDialog()


        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Maps the checkbox to the text saved in isone; the Indeterminate state matches neither branch
    ''' and leaves takeone unchanged.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try
            If CheckBox1.CheckState = CheckState.Checked Then
                takeone = "true"
            ElseIf CheckBox1.CheckState = CheckState.Unchecked Then
                takeone = "false"
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sets CheckBox1 from a stored isone string. CBool accepts "true" or "false" in any letter
    ''' case and numeric strings, so "1" gives True and "0" gives False. An empty or other string
    ''' throws, and the catch leaves the checkbox unchanged.
    ''' </summary>
    Public Function checkone(Optional ByVal is1 As String = "false")
        Try
            If CBool(is1) Then
                CheckBox1.CheckState = CheckState.Checked
            ElseIf Not CBool(is1) Then
                CheckBox1.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Function

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
    ''' <summary>
    ''' Rebuilds the medicine master form's type combo from the distinct types in dosageremark. Only
    ''' that form's list changes; cmbtype and cmbsearch here keep the values loaded in Load.
    ''' </summary>
    Public Function filltype()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            da = New SqlDataAdapter("Select distinct type from dosageremark", objshelper.con)

            ds.Clear()
            da.Fill(ds)
            frmmedicinemaster.cmbmedicinetype.Items.Clear()
            For i1 As Integer = 0 To ds.Tables(0).Rows.Count - 1
                frmmedicinemaster.cmbmedicinetype.Items.Add(ds.Tables(0).Rows(i1).Item("type"))
            Next
        Catch ex As Exception

        End Try
    End Function

    Private Sub cmbtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtype.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Shows an error message because fillgrdsearch rethrows its errors instead of swallowing them.
    ''' </summary>
    Private Sub btnsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsearch.Click
        Try
            fillgrdsearch()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the unfiltered grid and clears any search result; GlassButtonLoad does the same.
    ''' </summary>
    Private Sub btnrefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrefresh.Click
        Try
            fillgrd()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Works like button1_Click, but with code dosmh and only RadioButton3 shown and checked.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        Try
            Form1.whichfrm = "dosmh"
            Form1.RadioButton3.Visible = True
            Form1.RadioButton3.Checked = True
            Form1.RadioButton2.Visible = False
            Form1.RadioButton1.Visible = False
            Form1.ShowDialog()


        Catch ex As Exception

        End Try
    End Sub

    Private Sub GlassButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlassButtonLoad.Click
        Try
            fillgrd()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
