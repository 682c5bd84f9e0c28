' Lets the user build a findings phrase from a group, subgroup and detail hierarchy kept in the
' findings table, then hand it to the active OPD child form. Loading fills the tree with groups;
' selecting a group fills the subgroup and detail lists and records the group text in s and its
' index in mn, which later handlers read. Double-click, Enter or the menu items append "group
' subgroup detail" text to TextBox1, and OK copies that text into the OPD findings box. Add and
' edit open the Visit dialog, delete removes one row, and refresh1 re-adds a group node and
' refills both lists while keeping their selections.
Imports System.Data.SqlClient
Namespace gp
Public Class Findings
    ''' <summary>
    ''' Index of the selected tree node among its siblings, set on each tree selection; delete uses
    ''' it to drop an emptied group node.
    ''' </summary>
    Dim mn As Integer
    ''' <summary>
    ''' Helper that loads the tree and both list boxes from SQL queries.
    ''' </summary>
    Dim i As New multilist
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Findings_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Findings_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' Starts with an empty phrase and shows every group from the findings table, fully expanded.
    ''' </summary>
    Private Sub History_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TextBox1.Text = ""
        i.filltree(TreeView1, "select * from findings", "Groupname")
        TreeView1.ExpandAll()


    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal, e.g. O'Brien
    ''' becomes O''Brien; Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlLiteral(ByVal value As Object) As String
        Return If(CStr(value), "").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Subgroups are loaded first, so the detail query uses whatever subgroup FILLLIST1 leaves
    ''' selected in ListBox1.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        i.FILLLIST1(ListBox1, "select * from findings where groupname='" & SqlLiteral(TreeView1.SelectedNode.Text) & "'", "subgroup", TreeView1.SelectedNode.Text)
        i.FILLLIST2(ListBox2, "select * from findings where groupname='" & SqlLiteral(TreeView1.SelectedNode.Text) & "' and subgroup='" & SqlLiteral(ListBox1.SelectedItem) & "'", "Detail", TreeView1.SelectedNode.Text)
        ' The group text and index are kept for the add, edit, delete and phrase handlers, which
        ' read s rather than the tree.
        s = TreeView1.SelectedNode.Text
        mn = TreeView1.SelectedNode.Index
    End Sub

    ''' <summary>
    ''' A new subgroup reloads the details for the current group and that subgroup.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        i.FILLLIST2(ListBox2, "select * from findings where groupname='" & SqlLiteral(TreeView1.SelectedNode.Text) & "' and subgroup='" & SqlLiteral(ListBox1.SelectedItem) & "'", "Detail", TreeView1.SelectedNode.Text)

    End Sub

    Private Sub ListBox2_DoubleClick(sender As Object, e As System.EventArgs) Handles ListBox2.DoubleClick
        Try
            ' Comparing Find's integer result with True, which converts to -1, passes only when
            ' Find returns -1, so an identical phrase is not added again.
            If TextBox1.Find(s + " " + ListBox1.SelectedItem + " " + ListBox2.SelectedItem) = True Then
                If TextBox1.Text = "" Then
                    TextBox1.Text = s + " " + ListBox1.SelectedItem + " " + ListBox2.SelectedItem
                Else
                    ' When the group is already in the text, the detail is merged into that
                    ' group's part instead of starting a new entry.
                    If TextBox1.Text.Contains(s) Then
                        If TextBox1.Text.Contains(ListBox1.SelectedItem) Then
                            ' Looks for the subgroup after the group's first position, then
                            ' inserts before the next comma; with "Eyes Pupil dilated, Skin Rash"
                            ' and detail "equal", p is 5 and q is 18, which gives "Eyes Pupil
                            ' dilated equal, Skin Rash".
                            Dim p As Integer = TextBox1.Text.IndexOf(CStr(ListBox1.SelectedItem), TextBox1.Text.IndexOf(s))
                            ' If the subgroup only occurs before the group, both positions fall
                            ' back to the end and the detail is appended there.
                            If p < 0 Then p = TextBox1.Text.Length
                            Dim q As Integer = TextBox1.Text.IndexOf(",", p)
                            If q < 0 Then q = TextBox1.Text.Length
                            TextBox1.Text = TextBox1.Text.Insert(q, " " + ListBox2.SelectedItem)
                        Else
                            If TextBox1.Text.Contains(s) Then
                                ' The group is already present, so only the subgroup and detail
                                ' are added as a new comma-separated part.
                                TextBox1.Text = TextBox1.Text + ", " + ListBox1.SelectedItem + " " + ListBox2.SelectedItem
                            End If
                        End If
                    Else
                        TextBox1.Text = TextBox1.Text + ", " + s + " " + ListBox1.SelectedItem + " " + ListBox2.SelectedItem
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the phrase with double spaces, so its Find check matches only text added the same way
    ''' and performs no merging.
    ''' </summary>
    Private Sub SelectToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles SelectToolStripMenuItem.Click
        Try
            If TextBox1.Find(s + "  " + ListBox1.SelectedItem + "  " + ListBox2.SelectedItem) = True Then
                If TextBox1.Text = "" Then
                    TextBox1.Text = s + "  " + ListBox1.SelectedItem + "  " + ListBox2.SelectedItem
                Else
                    TextBox1.Text = TextBox1.Text + " , " + s + "  " + ListBox1.SelectedItem + "  " + ListBox2.SelectedItem
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Appends every detail of the current subgroup, joined by commas, with no check for text that
    ''' is already present.
    ''' </summary>
    Private Sub SelectAllToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        Try
            For a As Integer = 0 To ListBox2.Items.Count - 1
                If TextBox1.Text = "" Then
                    TextBox1.Text = s + "  " + ListBox1.SelectedItem + "  " + ListBox2.Items.Item(a)
                Else
                    TextBox1.Text = TextBox1.Text + "," + s + "  " + ListBox1.SelectedItem + "  " + ListBox2.Items.Item(a)

                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Group text of the last selected tree node; it is empty until a node is selected.
    ''' </summary>
    Dim s As String
    ''' <summary>
    ''' Its connection is used for deletes, and its getdata call supplies the paint colour.
    ''' </summary>
    Private OBJSHELPER As New vellenix.Data.SqlHelper
    Private Sub btnclear_Click(sender As System.Object, e As System.EventArgs) Handles btnclear.Click
        Try
            TextBox1.Clear()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btncanel_Click(sender As System.Object, e As System.EventArgs) Handles btncanel.Click
        Me.Close()
    End Sub

    Private Sub btnok_Click(sender As System.Object, e As System.EventArgs) Handles btnok.Click
        Try
            ' The active MDI child must be an OPD form; if not, the error is shown and this
            ' form stays open.
            If CType(My.Forms.MDIMain.ActiveMdiChild, OPD).txtfindings.Text <> "" Then
                CType(My.Forms.MDIMain.ActiveMdiChild, OPD).txtfindings.Text = CType(My.Forms.MDIMain.ActiveMdiChild, OPD).txtfindings.Text & "," & TextBox1.Text
            Else
                CType(My.Forms.MDIMain.ActiveMdiChild, OPD).txtfindings.Text = TextBox1.Text
            End If
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ListBox2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ListBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Reuses the double-click logic; that handler ignores its sender, so passing e is
            ' harmless.
            ListBox2_DoubleClick(e, e)
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox2.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Visit is told which table to work on before it is shown modally.
    ''' </summary>
    Private Sub btnadd_Click(sender As System.Object, e As System.EventArgs) Handles btnadd.Click
        Try
            Visit.table = "findings"
            Visit.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btndel_Click(sender As System.Object, e As System.EventArgs) Handles btndel.Click
        Try
            ' Rows match on detail, group and subgroup, so only the selected entry is deleted.
            Dim delstr As String = "delete from findings where detail=@detail and groupname=@groupname and subgroup=@subgroup"
            Dim command As New SqlCommand
            ' Nothing is deleted, and the connection is not opened, without a selected detail.
            If ListBox2.SelectedItem Is Nothing Then Exit Sub
            If OBJSHELPER.con.State = ConnectionState.Closed Then
                OBJSHELPER.con.Open()
            End If
            If MsgBox("Are you sure want to delete this information", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                command = New SqlCommand(delstr, OBJSHELPER.con)
                ' Empty strings replace missing selections so that every parameter has a value.
                command.Parameters.AddWithValue("@detail", If(CStr(ListBox2.SelectedItem), ""))
                command.Parameters.AddWithValue("@groupname", If(s, ""))
                command.Parameters.AddWithValue("@subgroup", If(CStr(ListBox1.SelectedItem), ""))
                command.ExecuteNonQuery()
                ' The lists are trimmed locally instead of being reloaded: the detail first, then
                ' the subgroup once no details remain.
                ListBox2.Items.Remove(ListBox2.SelectedItem)
                Try
                    If ListBox2.Items.Count <= 0 Then
                        ListBox1.Items.Remove(ListBox1.SelectedItem)
                    End If

                Catch ex As Exception

                End Try
                Try
                    ' Removes the group at index mn under the first root node, the same layout
                    ' refresh1 relies on, only when the selected node is one of those groups.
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

    ''' <summary>
    ''' Passes the current group, subgroup and detail so that Visit can edit that row.
    ''' </summary>
    Private Sub btnedit_Click(sender As System.Object, e As System.EventArgs) Handles btnedit.Click
        Try
            Visit.table = "findings"
            Visit.gr = s
            Visit.sgr = ListBox1.SelectedItem
            Visit.detaili = ListBox2.SelectedItem
            Visit.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds news as a child of the first root node unless a child with that text exists, then
    ''' refills both lists for the selected node.
    ''' </summary>
    Function refresh1(ByVal news As String)
        Dim os As Integer
        Dim si As Integer
        Try
            Dim nh As Boolean = False
            For i As Integer = 0 To TreeView1.Nodes.Item(0).Nodes.Count - 1
                If news = TreeView1.Nodes.Item(0).Nodes.Item(i).Text Then

                    nh = True

                    Exit For

                End If
            Next
            If nh = False Then
                TreeView1.Nodes.Item(0).Nodes.Add(news)
            End If

            ' Selections are saved before the refill and restored afterwards; an index that no
            ' longer fits, or -1, throws and is swallowed by the empty Catch.
            os = ListBox1.SelectedIndex
            si = ListBox2.SelectedIndex
            ' After the loop, i again refers to the multilist field.
            i.FILLLIST1(ListBox1, "select * from findings where groupname='" & SqlLiteral(TreeView1.SelectedNode.Text) & "'", "subgroup", TreeView1.SelectedNode.Text)
            i.FILLLIST2(ListBox2, "select * from findings where groupname='" & SqlLiteral(TreeView1.SelectedNode.Text) & "' and subgroup='" & SqlLiteral(ListBox1.SelectedItem) & "'", "Detail", TreeView1.SelectedNode.Text)
            ListBox1.SetSelected(os, True)
            ListBox2.SetSelected(si, True)
        Catch ex As Exception

        End Try
    End Function

    Private Sub Findings_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim rec As New Rectangle(0, 0, Me.Width, Me.Height)
            Dim gradientBrush As Brush
            ' The end colour is an ARGB integer read from the setting row with id 2; if the read
            ' or the conversion fails, the catch leaves the form unpainted by this handler.
            gradientBrush = New Drawing2D.LinearGradientBrush(rec, Color.Beige, Color.FromArgb(CInt(OBJSHELPER.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(gradientBrush, rec)
            gradientBrush.Dispose()
        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
