' Lets the user choose echo detail phrases kept in the echomaster table and append them to the
' echo field of the active OPD window. On load, ListBox2 is filled with the distinct detail
' values. Double-click, Enter and the menu items add the chosen phrases to a comma-separated text
' in TextBox1. OK copies that text into TextBox2DEcho of the MDI parent's active child and then
' closes the form. Add and Edit open the Visit dialog against the same table, Delete removes rows
' by detail, and refresh1 reloads both lists through the multilist helper.
Namespace gp
Public Class FormEchoMaster
    Dim MN As Integer
    Dim i As New multilist
    Dim s As String = "yes"
    ''' <summary>
    ''' Used only by the delete handler, which opens and closes its connection explicitly.
    ''' </summary>
    Dim OBJSHELPER As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Used for the read in loaddetail, where the data adapter manages opening its connection.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    Private Sub FormEchoMaster_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dispose()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormEchoMaster_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FormEchoMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            TextBox1.Text = ""
            loaddetail()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub loaddetail()
        Try
            Dim adp3 As New SqlClient.SqlDataAdapter
            Dim ds3 As New DataSet
            ' DISTINCT shows each detail once even when several rows share it, so the delete
            ' handler can remove more than one row.
            adp3 = New SqlClient.SqlDataAdapter("select distinct detail from echomaster", objsqlhelper.con)
            ds3.Clear()
            adp3.Fill(ds3)
            ListBox2.Items.Clear()
            Dim s As Integer
            For s = 0 To ds3.Tables(0).Rows.Count - 1
                ListBox2.Items.Add(ds3.Tables(0).Rows(s)("detail"))
            Next
            adp3.Dispose()
            ds3.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub ListBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick
        Try
            ' Joins with comma plus space, whereas the menu and select-all handlers join with a
            ' bare comma.
            If Not TextBox1.Text = "" Then
                TextBox1.Text = TextBox1.Text + ", " + ListBox2.SelectedItem
            Else
                TextBox1.Text = ListBox2.SelectedItem
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SelectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectToolStripMenuItem.Click
        Try
            If Not TextBox1.Text = "" Then
                TextBox1.Text = TextBox1.Text + "," + ListBox2.SelectedItem
            Else
                TextBox1.Text = ListBox2.SelectedItem
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        Try
            Dim a As Integer
            ' Appends every item in list order: with items A and B and an empty box the result is
            ' "A,B", and with existing text X it is "X,A,B".
            For a = 0 To ListBox2.Items.Count - 1
                If TextBox1.Text = "" Then
                    TextBox1.Text = ListBox2.Items(a)
                Else
                    TextBox1.Text = TextBox1.Text + "," + ListBox2.Items(a)

                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclear.Click
        Try
            TextBox1.Clear()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btncanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncanel.Click
        Try
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            ' If the active child is not an OPD form, the cast throws and the empty Catch leaves
            ' this dialog open with nothing copied.
            If Not CType(My.Forms.MDIMain.ActiveMdiChild, OPD).TextBox2DEcho.Text = "" Then
                ' Existing echo text is kept and the new selection is appended after a comma.
                CType(My.Forms.MDIMain.ActiveMdiChild, OPD).TextBox2DEcho.Text = CType(My.Forms.MDIMain.ActiveMdiChild, OPD).TextBox2DEcho.Text & "," & Me.TextBox1.Text
            Else
                CType(My.Forms.MDIMain.ActiveMdiChild, OPD).TextBox2DEcho.Text = Me.TextBox1.Text
            End If
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub ListBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox2.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Reuses the double-click logic, so Enter appends with the same ", " separator.
                ListBox2_DoubleClick(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        Try
            ' Tells the shared Visit dialog which table to write to before it is shown modally.
            Visit.table = "echomaster"
            Visit.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        Dim cdel As SqlClient.SqlCommand = Nothing
        Try
            Dim delr As String
            delr = "delete from echomaster where detail=@detail"
            ' Exits before the connection is opened, so nothing needs closing when there is no
            ' selection.
            If ListBox2.SelectedItem Is Nothing Then Exit Sub
            If OBJSHELPER.con.State = ConnectionState.Closed Then OBJSHELPER.con.Open()
            If MsgBox("Are you sure want to delete this information", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                cdel = New SqlClient.SqlCommand(delr, OBJSHELPER.con)
                ' Every row whose detail equals the selected text is deleted, not just one.
                cdel.Parameters.AddWithValue("@detail", If(ListBox2.SelectedItem, ""))
                cdel.ExecuteNonQuery()
                ' Only the list entry is removed, without reloading from the database.
                ListBox2.Items.Remove(ListBox2.SelectedItem)
            Else

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cdel IsNot Nothing Then cdel.Dispose()
            ' Runs on success, on cancel and on error, so the connection is always left closed.
            If OBJSHELPER.con.State <> ConnectionState.Closed Then OBJSHELPER.con.Close()
        End Try
    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            Visit.table = "echomaster"
            ' Passes the field s, which is always "yes" in this class, before loading the selected
            ' detail into Visit.
            Visit.gr = s
            Visit.txtdetail.Text = ListBox2.SelectedItem
            Visit.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds news as a child of the first root node if no child already has that text, then reloads
    ''' both lists for the selected node and restores the previous list selections. It does not
    ''' assign a return value.
    ''' </summary>
    Public Function refresh1(ByVal news As String)
        Try
            Dim q As Integer
            Dim flg As Boolean = False
            Dim k As Integer
            For q = 0 To TreeView1.Nodes(0).Nodes.Count - 1
                If news = TreeView1.Nodes(0).Nodes(q).Text Then
                    flg = True
                    Exit For
                End If

            Next
            If flg = False Then
                TreeView1.Nodes(0).Nodes.Add(news)
            End If
            ' Indexes are captured before refilling, because reloading the lists would lose the
            ' selection.
            k = ListBox1.SelectedIndex
            Dim z As Integer = ListBox2.SelectedIndex
            ' Node text is quoted with SqlLiteral before being placed into the query string.
            i.FILLLIST1(Me.ListBox1, "select * from echomaster where groupname=" & SqlLiteral(TreeView1.SelectedNode.Text), "subgroup", TreeView1.SelectedNode.Text)
            i.FILLLIST2(Me.ListBox2, "select * from echomaster where groupname=" & SqlLiteral(TreeView1.SelectedNode.Text) & " and subgroup=" & SqlLiteral(Convert.ToString(ListBox1.SelectedItem)), "Detail", TreeView1.SelectedNode.Text)
            If k >= 0 Then ListBox1.SetSelected(k, True)
            ListBox2.SetSelected(z, True)
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Wraps a value as a single-quoted SQL literal with embedded quotes doubled, so O'Brien
    ''' becomes 'O''Brien' and Nothing becomes an empty quoted literal.
    ''' </summary>
    Private Shared Function SqlLiteral(ByVal value As String) As String
        If value Is Nothing Then value = ""
        Return "'" & value.Replace("'", "''") & "'"
    End Function
End Class
End Namespace
