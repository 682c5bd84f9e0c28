' Maintains the specialnotes table, whose rows each hold one note in English, Gujarati, Hindi and
' Marathi, through a grid and four text boxes. Load opens the helper's connection and fills the
' grid. Selecting a row by click or key copies its values, and its id into id1, to the text boxes.
' Add or Edit unlocks the boxes and locks the grid; Save then inserts or updates depending on
' whether a row with id1's id is found, refreshes the grid and returns to view mode through the
' Cancel handler. Delete removes the row named by id1 and refreshes.
Imports System.Data.SqlClient
Namespace gp
Public Class Specialnotes_Master
    ''' <summary>
    ''' Every query and command on this form goes through this helper: getdata for single-value
    ''' lookups, and con for the adapter and the commands. Load opens con, and nothing on this form
    ''' closes it.
    ''' </summary>
    Dim objshelper As New vellenix.Data.SqlHelper
    Private Sub Specialnotes_Master_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Disposing here releases the form's controls once it has closed; any error is
            ' ignored.
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Specialnotes_Master_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape does the same as the Close button.
            If e.KeyCode = Keys.Escape Then
                Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Specialnotes_Master_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The saves and the delete run their commands on this connection, which nothing else opens.
            If objshelper.con.State = ConnectionState.Closed Then objshelper.con.Open()
            fillgrid()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Specialnotes_Master_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Try
            Dim rec As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
            ' The gradient runs from Beige to a colour read on every repaint from the language
            ' column of the setting row with id 2. The value is converted with CInt and taken by
            ' Color.FromArgb as a packed ARGB integer. If the lookup or the conversion throws, the
            ' catch skips the fill.
            Dim bush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rec, Color.Beige, Color.FromArgb(CInt(objshelper.getdata("Select language from setting where id=2", "language", 0, 0))), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(bush, rec)
            ' The brush wraps a GDI+ object, so it is released right after use instead of waiting
            ' for finalization.
            bush.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdspnote_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdspnote.CellClick
        Try
            ' These are the grid's column names as fillgrid writes them, not the table's
            ' sp-prefixed names. id1 keeps the row's id, which delete and update use as their key.
            ' A DBNull cell makes the conversion to text throw, and the catch then leaves the
            ' later boxes unchanged.
            id1.Text = grdspnote.CurrentRow.Cells("id").Value
            txtenglish.Text = grdspnote.CurrentRow.Cells("english").Value
            txtgujarati.Text = grdspnote.CurrentRow.Cells("gujarati").Value
            txthindi.Text = grdspnote.CurrentRow.Cells("hindi").Value
            txtmarathi.Text = grdspnote.CurrentRow.Cells("marathi").Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub grdspnote_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdspnote.CellContentClick

    End Sub

    Private Sub grdspnote_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles grdspnote.PreviewKeyDown
        Try
            ' PreviewKeyDown fires before the key moves the selection, so this copies the row that
            ' was current when the key was pressed. The KeyUp handler then copies the row the key
            ' moved to.
            id1.Text = grdspnote.CurrentRow.Cells("id").Value
            txtenglish.Text = grdspnote.CurrentRow.Cells("english").Value
            txtgujarati.Text = grdspnote.CurrentRow.Cells("gujarati").Value
            txthindi.Text = grdspnote.CurrentRow.Cells("hindi").Value
            txtmarathi.Text = grdspnote.CurrentRow.Cells("marathi").Value
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>Once the key has moved the current row, its values are copied as a click does.</summary>
    Private Sub grdspnote_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdspnote.KeyUp
        ' CellClick reads only CurrentRow and never its event arguments, so passing Nothing for
        ' them has no effect.
        grdspnote_CellClick(sender, Nothing)
    End Sub
    Public Function fillgrid()
        Try
            ' The grid is emptied first so that Rows(i) below, with i counting from zero, is
            ' exactly the row just added for table row i.
            grdspnote.Rows.Clear()
            Dim adp As New SqlDataAdapter
            Dim ds As New DataSet
            Dim i As Integer
            adp = New SqlDataAdapter("select * from specialnotes", objshelper.con)
            ds.Clear()
            adp.Fill(ds)
            ' With an empty table the loop body never runs and the grid stays empty.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                grdspnote.Rows.Add()
                ' Each table column drops its sp prefix in the grid; for example, spgujarati goes
                ' to the gujarati column.
                grdspnote.Rows(i).Cells("id").Value = ds.Tables(0).Rows(i)("id")
                grdspnote.Rows(i).Cells("gujarati").Value = ds.Tables(0).Rows(i)("spgujarati")
                grdspnote.Rows(i).Cells("hindi").Value = ds.Tables(0).Rows(i)("sphindi")
                grdspnote.Rows(i).Cells("english").Value = ds.Tables(0).Rows(i)("spenglish")
                grdspnote.Rows(i).Cells("marathi").Value = ds.Tables(0).Rows(i)("spmarathi")
            Next
        Catch ex As Exception
            ' Unlike most handlers here, a load failure is shown to the user instead of being
            ' ignored.
            MsgBox(ex.Message)
        End Try
    End Function
    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        Try
            If MsgBox("Are you sure want to delete this record", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                Dim objgpd As New SqlCommand
                objgpd = New SqlCommand("Delete from specialnotes where id=@id", objshelper.con)
                ' id1 holds the id of the last selected row. Its text is sent as the parameter
                ' value, and SQL Server converts it to compare it with id.
                objgpd.Parameters.AddWithValue("@id", id1.Text)
                objgpd.ExecuteNonQuery()
                ' The grid is reloaded so the deleted row disappears, but the text boxes keep the
                ' deleted row's values.
                fillgrid()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            Dim ch As Boolean
            ' The insert-or-update choice rests on this lookup. When getdata gives back an empty
            ' string, no row with id1's id was found and save inserts a new one; otherwise update
            ' rewrites the existing row.
            If objshelper.getdata("Select * from specialnotes where id=" + id1.Text, "id", 0, 0) = "" Then
                ch = save()
                If ch = True Then
                    MsgBox("Record Saved Successfully")
                Else
                    MsgBox("Record Not Saved")
                End If
            Else
                ch = update()
                If ch = True Then
                    MsgBox("Record Updated Successfully")
                Else
                    MsgBox("Record Not Updated")
                End If
            End If
            ' Only a successful save or update reloads the grid and puts the form back into view
            ' mode through the Cancel handler. On failure the boxes stay editable, so the user can
            ' retry.
            If ch = True Then
                fillgrid()
                btncacel_Click(sender, e)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            txtenglish.ReadOnly = False
            txtgujarati.ReadOnly = False
            txthindi.ReadOnly = False
            txtmarathi.ReadOnly = False
            ' The grid is also disabled so that the selected row, and with it id1, cannot change
            ' while its values are being edited.
            grdspnote.ReadOnly = True
            btnsave.Visible = True
            btnedit.Visible = False
            grdspnote.Enabled = False
            btncacel.Visible = True
            btnclose.Visible = False
            btnadd.Enabled = False
            ' button1 and the two picture boxes, which open Form1, are shown only while editing or
            ' adding.
            button1.Visible = True
            PictureBox1.Visible = True
            PictureBox2.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Public Sub btncacel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncacel.Click
        Try
            ' Returns the form to view mode, reversing Edit and Add; the text boxes keep whatever
            ' was typed. The save handler also calls this after a successful save.
            txtenglish.ReadOnly = True
            txtgujarati.ReadOnly = True
            txthindi.ReadOnly = True
            txtmarathi.ReadOnly = True
            btnsave.Visible = False
            btnedit.Visible = True
            grdspnote.Enabled = True
            btncacel.Visible = False
            btnclose.Visible = True
            btnadd.Enabled = True
            button1.Visible = False
            PictureBox1.Visible = False
            PictureBox2.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns False on any failure, and the caller then says it was not saved. The new id is not
    ''' read back into id1.
    ''' </summary>
    Public Function save() As Boolean
        Try
            Dim objgpd As New SqlCommand
            ' id is not in the column list, so its value comes from the table.
            Dim sql As String = "insert into specialnotes (spgujarati,sphindi,spenglish,spmarathi) values(@spgujarati,@sphindi,@spenglish,@spmarathi)"
            objgpd = New SqlCommand(sql, objshelper.con)
            objgpd.Parameters.AddWithValue("@spgujarati", txtgujarati.Text)
            objgpd.Parameters.AddWithValue("@sphindi", txthindi.Text)
            objgpd.Parameters.AddWithValue("@spenglish", txtenglish.Text)
            objgpd.Parameters.AddWithValue("@spmarathi", txtmarathi.Text)
            objgpd.ExecuteNonQuery()
            save = True
        Catch ex As Exception
            save = False
        End Try
    End Function

    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        Try
            ' Clearing id1 as well detaches the form from the previously selected row.
            txtgujarati.Text = ""
            txtenglish.Text = ""
            txthindi.Text = ""
            txtmarathi.Text = ""
            id1.Text = ""
            txtgujarati.ReadOnly = False
            txtenglish.ReadOnly = False
            txthindi.ReadOnly = False
            txtmarathi.ReadOnly = False
            btnedit.Visible = False
            btnsave.Visible = True
            button1.Visible = True
            PictureBox1.Visible = True
            PictureBox2.Visible = True
            ' The grid is disabled so that a click cannot load another row into the boxes during
            ' the add.
            grdspnote.Enabled = False
            btnclose.Visible = False
            btncacel.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Try
            Close()
        Catch ex As Exception

        End Try
    End Sub

    Public Function update() As Boolean
        Try
            Dim sql As String = "update specialnotes set spgujarati=@spgujarati,sphindi=@sphindi,spenglish=@spenglish,spmarathi=@spmarathi where id=@id"
            Dim objgpd As New SqlCommand
            objgpd = New SqlCommand(sql, objshelper.con)
            objgpd.Parameters.AddWithValue("@spgujarati", txtgujarati.Text)
            objgpd.Parameters.AddWithValue("@sphindi", txthindi.Text)
            objgpd.Parameters.AddWithValue("@spenglish", txtenglish.Text)
            objgpd.Parameters.AddWithValue("@spmarathi", txtmarathi.Text)
            ' The row to change is the one whose id was last copied into id1 from the grid. If no
            ' row has that id, ExecuteNonQuery affects nothing and the function still returns
            ' True.
            objgpd.Parameters.AddWithValue("@id", id1.Text)
            objgpd.ExecuteNonQuery()
            update = True
        Catch ex As Exception
            update = False
        End Try
    End Function

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Try
            ' Form1 is used through its default instance. whichfrm is set to a tag, only the first
            ' of its three radio buttons is shown and checked, and ShowDialog blocks until Form1
            ' closes.
            Form1.whichfrm = "specialnotesg"
            Form1.RadioButton1.Visible = True
            Form1.RadioButton1.Checked = True
            Form1.RadioButton2.Visible = False
            Form1.RadioButton3.Visible = False
            Form1.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            ' Same pattern as button1, but with the second radio button and its own tag.
            Form1.whichfrm = "specialnoteh"
            Form1.RadioButton2.Visible = True
            Form1.RadioButton2.Checked = True
            Form1.RadioButton1.Visible = False
            Form1.RadioButton3.Visible = False
            Form1.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Try
            ' Same pattern again, with the third radio button and its own tag.
            Form1.whichfrm = "specialnotemh"
            Form1.RadioButton3.Visible = True
            Form1.RadioButton3.Checked = True
            Form1.RadioButton1.Visible = False
            Form1.RadioButton2.Visible = False
            Form1.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
