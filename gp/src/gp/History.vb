' Runs a dialog for picking past-medical-history entries, stored as group, subgroup and detail
' rows in the history table. On load the tree gets the group names. Choosing a group fills
' ListBox1 with its subgroups and ListBox2 with details. Picked details build up as text in
' TextBox1, and OK appends that text to the past-medical-history box of the active OPD child
' window. The shared fields s and mn are captured when a group is selected. Delete, edit and
' refresh1 depend on that capture, so a group must be chosen before they act on the right rows.
Imports System.Data
Imports System.Data.SqlClient
Namespace gp
Public Class History
    ''' <summary>
    ''' Index of the selected group node among its siblings, used by delete to remove that node from
    ''' under the root.
    ''' </summary>
    Dim mn As Integer
    ''' <summary>
    ''' Helper that fills the tree and both list boxes from SQL queries.
    ''' </summary>
    Dim i As New multilist
    ''' <summary>
    ''' Group name captured on tree selection, used as the first part of every entry and as the
    ''' delete and edit group.
    ''' </summary>
    Dim s As String ' text of tree node
#Region "public functions"
    Dim OBJSHELPER As New vellenix.Data.SqlHelper
#End Region
    ''' <summary>
    ''' Disposing on close releases the form and its controls once it is shut.
    ''' </summary>
    Private Sub History_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub History_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub History_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any load failure is swallowed, leaving the tree empty and the form still open.
        Try
            TextBox1.Text = ""
            i.filltree(TreeView1, "select * from history", "Groupname")
            TreeView1.ExpandAll()

        Catch ex As Exception

        End Try
      
    End Sub
    
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Subgroups are loaded first, because the detail query then reads ListBox1's selected
        ' subgroup.
        i.FILLLIST1(ListBox1, "select * from history where groupname='" + EscapeLiteral(TreeView1.SelectedNode.Text) + "'", "subgroup", TreeView1.SelectedNode.Text)
        i.FILLLIST2(ListBox2, "select * from history where groupname='" + EscapeLiteral(TreeView1.SelectedNode.Text) & "' and subgroup='" & EscapeLiteral(ListBox1.SelectedItem) & "'", "Detail", TreeView1.SelectedNode.Text)
        s = TreeView1.SelectedNode.Text
        mn = TreeView1.SelectedNode.Index
    End Sub
    ''' <summary>
    ''' Doubles single quotes so values can sit inside a quoted SQL literal, e.g. O'Brien becomes
    ''' O''Brien; a Nothing item becomes an empty string.
    ''' </summary>
    Private Shared Function EscapeLiteral(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        i.FILLLIST2(ListBox2, "select * from history where groupname='" + EscapeLiteral(TreeView1.SelectedNode.Text) & "' and subgroup='" & EscapeLiteral(ListBox1.SelectedItem) & "'", "Detail", TreeView1.SelectedNode.Text)

    End Sub
    Private Sub ListBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick
        Try
            ' If Find returns an integer index, VB turns True into -1 for the comparison, so the
            ' branch runs only when the text is absent. This keeps an entry from being added
            ' twice.
            If TextBox1.Find(s + " " + ListBox1.SelectedItem + " " + ListBox2.SelectedItem) = True Then
                ' Entries build on each other. Picking Bypass then Stent under group Cardiac,
                ' subgroup Surgery gives "Cardiac Surgery Bypass Stent". A new subgroup adds ",
                ' Subgroup Detail", and a new group adds ", Group Subgroup Detail".
                If TextBox1.Text = "" Then
                    TextBox1.Text = s + " " + ListBox1.SelectedItem + " " + ListBox2.SelectedItem
                ElseIf TextBox1.Text.Contains(s) Then


                    ' The Contains checks match substrings anywhere in the text, not only the last
                    ' entry.
                    If TextBox1.Text.Contains(ListBox1.SelectedItem) Then
                        TextBox1.Text = TextBox1.Text + " " + ListBox2.SelectedItem

                    ElseIf TextBox1.Text.Contains(s) Then
                        TextBox1.Text = TextBox1.Text + ", " + ListBox1.SelectedItem + " " + ListBox2.SelectedItem
                    End If
                Else
                    TextBox1.Text = TextBox1.Text + ", " + s + " " + ListBox1.SelectedItem + " " + ListBox2.SelectedItem
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub
    Private Sub SelectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectToolStripMenuItem.Click
        Try
            ' Menu entries use double spaces between parts and a bare comma as the separator,
            ' unlike double-click entries.
            If TextBox1.Find(s + "  " + ListBox1.SelectedItem + "  " + ListBox2.SelectedItem) = True Then
                If TextBox1.Text <> "" Then
                    TextBox1.Text = TextBox1.Text + "," + s + "  " + ListBox1.SelectedItem + "  " + ListBox2.SelectedItem
                Else
                    TextBox1.Text = s + "  " + ListBox1.SelectedItem + "  " + ListBox2.SelectedItem
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        Try
            Dim j As Integer
            ' Appends every detail in ListBox2 with no duplicate check. Details A and B into an
            ' empty box give "G  S  A,G  S  B".
            For j = 0 To ListBox2.Items.Count - 1
                If TextBox1.Text = "" Then
                    TextBox1.Text = s + "  " + ListBox1.SelectedItem + "  " + ListBox2.Items(j)
                Else
                    TextBox1.Text = TextBox1.Text + "," + s + "  " + ListBox1.SelectedItem + "  " + ListBox2.Items(j)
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
        Me.Close()
    End Sub
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            ' If the active MDI child is not an OPD form, or there is none, the cast throws. The
            ' catch then swallows it, and the form stays open because Close is skipped.
            If CType(MDIMain.ActiveMdiChild, OPD).txtpastmedicalhistory.Text <> "" Then
                CType(MDIMain.ActiveMdiChild, OPD).txtpastmedicalhistory.Text = CType(MDIMain.ActiveMdiChild, OPD).txtpastmedicalhistory.Text & "," & TextBox1.Text
            Else
                CType(MDIMain.ActiveMdiChild, OPD).txtpastmedicalhistory.Text = TextBox1.Text
            End If
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub ListBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on a detail acts like a double-click; the handler ignores its sender and
            ' arguments.
            ListBox2_DoubleClick(e, e)
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged

    End Sub
    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        Try
            ' Add and edit both point the Visit dialog at the history table before showing it
            ' modally.
            Visit.table = "history"
            Visit.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        Dim sqlcommand As SqlCommand
        Try

            ' Rows are matched on detail, subgroup and group, so the same detail under other
            ' subgroups of this group is kept.
            Dim query As String = "delete from HISTORY where detail=@detail and subgroup=@subgroup and groupname=@groupname"
            sqlcommand = New SqlCommand
            ' The shared helper connection is opened only if closed, and is reused rather than
            ' created per delete.
            If OBJSHELPER.con.State = ConnectionState.Closed Then
                OBJSHELPER.con.Open()
            End If
            If ListBox2.SelectedItem IsNot Nothing AndAlso (MsgBox("Are you sure want to delete this information", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes) Then
                sqlcommand = New SqlCommand(query, OBJSHELPER.con)
                sqlcommand.Parameters.AddWithValue("@detail", Convert.ToString(ListBox2.SelectedItem))
                sqlcommand.Parameters.AddWithValue("@subgroup", Convert.ToString(ListBox1.SelectedItem))
                ' If no group was ever selected, s is Nothing and an empty group name is sent
                ' instead.
                sqlcommand.Parameters.AddWithValue("@groupname", If(s, ""))
                sqlcommand.ExecuteNonQuery()
                ' The lists are pruned in place rather than reloaded. An emptied detail list drops
                ' its subgroup, and an emptied subgroup list drops the group node.
                ListBox2.Items.Remove(ListBox2.SelectedItem)
                Try
                    If ListBox2.Items.Count <= 0 Then
                        ListBox1.Items.Remove(ListBox1.SelectedItem)
                    End If
                Catch ex As Exception

                End Try
                Try
                    ' The node is removed only when it is a direct child of the first root, so mn
                    ' is a valid index into that root's children.
                    If ListBox1.Items.Count <= 0 AndAlso TreeView1.SelectedNode IsNot Nothing AndAlso TreeView1.SelectedNode.Parent Is TreeView1.Nodes.Item(0) Then
                        TreeView1.Nodes.Item(0).Nodes.RemoveAt(mn)
                    End If
                Catch ex As Exception

                End Try

            Else

            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            Visit.table = "history"
            ' Passes the currently selected group, subgroup and detail to the dialog so it can act
            ' on that row.
            Visit.gr = s
            Visit.sgr = ListBox1.SelectedItem
            Visit.detaili = ListBox2.SelectedItem
            Visit.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Reloads the lists after an add or edit, adding the group node under the first root if no
    ''' child already has that text.
    ''' </summary>
    Public Function refresh1(ByVal news As String) As Object

        Try
            Dim flag As Boolean = False
            Dim k As Integer
            For k = 0 To TreeView1.Nodes(0).Nodes.Count - 1
                If news = TreeView1.Nodes(0).Nodes(k).Text Then
                    flag = True
                    Exit For
                End If
            Next
            If flag = False Then TreeView1.Nodes(0).Nodes.Add(news)
            ' Selections are saved before the reload, then restored by index. If nothing was
            ' selected the index is -1, SetSelected throws, and the catch ends the restore
            ' silently.
            Dim a1 As Integer = ListBox1.SelectedIndex
            Dim a2 As Integer = ListBox2.SelectedIndex
            i.FILLLIST1(ListBox1, "select * from history where groupname='" + EscapeLiteral(TreeView1.SelectedNode.Text) + "'", "subgroup", TreeView1.SelectedNode.Text)
            i.FILLLIST2(ListBox2, "select * from history where groupname='" + EscapeLiteral(TreeView1.SelectedNode.Text) & "' and subgroup='" & EscapeLiteral(ListBox1.SelectedItem) & "'", "Detail", TreeView1.SelectedNode.Text)
            ListBox1.SetSelected(a1, True)
            ListBox2.SetSelected(a2, True)
        Catch ex As Exception

        End Try
    End Function
    Private Sub History_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Try
            Dim r As New Rectangle(0, 0, Me.Width, Me.Height)
            Dim br As System.Drawing.Brush
            ' Paints a diagonal gradient from beige to a colour read as an ARGB integer from the
            ' setting row with id 2. If the read or conversion fails, nothing is painted.
            br = New System.Drawing.Drawing2D.LinearGradientBrush(r, Color.Beige, Color.FromArgb(OBJSHELPER.getdata("Select language from setting where id=2", "language", 0, 0)), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(br, r)
            br.Dispose()
        Catch ex As Exception

        End Try
        
    End Sub
End Class
End Namespace
