' Lets the user build a complaints string from a group tree and two lists, hand it to the
' complaints box of the active OPD window, and delete or edit rows of the complaints table.
' Selecting a tree node stores its text in s and its sibling index in MN. The select, delete and
' edit handlers read those two values together with the current items of ListBox1 and ListBox2.
' Text builds up in TextBox1 until OK adds it to the OPD window. Add and edit set Visit's shared
' fields before showing it modally, and refresh1 lets other code add a group under the first root
' node.
Imports System.Data.SqlClient
Namespace gp
Public Class Complaints
    Dim i As New multilist
    ''' <summary>
    ''' Text of the last selected tree node; it is used as the group name in the composed text and
    ''' in the delete query.
    ''' </summary>
    Dim s As String
    Dim objshelper As New vellenix.Data.SqlHelper
    Public whois As String
    Private Sub Complaints_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub Complaints_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub Complaints_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        ' Passes the whole complaints table and its Groupname column to filltree, which fills
        ' TreeView1 with group nodes.
        i.filltree(TreeView1, "select * from complaints", "Groupname")
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        s = TreeView1.SelectedNode.Text
        ' MN holds the node's index among its siblings, not its position in the whole tree; btndel
        ' uses it to remove the node.
        MN = TreeView1.SelectedNode.Index
    End Sub

    Private Sub SelectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectToolStripMenuItem.Click
        Try
            ' The combined text is written only when this Find check passes. Parts are joined by
            ' two spaces, and an earlier entry is separated from the new one by " , ".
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
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        Try
            Dim i As Integer
            ' Adds one entry per ListBox2 item, each with the same group and subgroup. For
            ' example, with s "G", subgroup "S" and items "a" and "b", an empty box becomes "G  S
            ' a,G  S  b".
            For i = 0 To (ListBox2.Items.Count - 1)
                If TextBox1.Text = "" Then
                    TextBox1.Text = s + "  " + ListBox1.SelectedItem + "  " + ListBox2.Items(i)
                Else
                    TextBox1.Text = TextBox1.Text + "," + s + "  " + ListBox1.SelectedItem + "  " + ListBox2.Items(i)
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
            ' If the active MDI child is not an OPD window, the cast throws and the empty Catch
            ' swallows it, so this form stays open and nothing is copied.
            If CType(MDIMain.ActiveMdiChild, OPD).txtcomplaints.Text <> "" Then
                CType(MDIMain.ActiveMdiChild, OPD).txtcomplaints.Text = CType(MDIMain.ActiveMdiChild, OPD).txtcomplaints.Text + "," + TextBox1.Text
            Else
                CType(MDIMain.ActiveMdiChild, OPD).txtcomplaints.Text = TextBox1.Text
            End If
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        ' Visit reads the target table from this shared field, so it must be set before
        ' ShowDialog.
        Visit.table = "complaints"
        Visit.ShowDialog()
    End Sub

    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        Try
            Dim str As String
            ' Rows match on detail, group and subgroup, so only the selected entry is deleted.
            str = "delete from complaints where detail=@detail and groupname=@groupname and subgroup=@subgroup"
            If ListBox2.SelectedItem Is Nothing Then Exit Sub
            Dim Cmd As New SqlCommand() 'sql command of database
            ' The connection is opened before the confirmation prompt, so it is also opened when
            ' the user answers No.
            If objshelper.con.State = ConnectionState.Closed Then 'if database is not open then it open databse
                objshelper.con.Open()
            End If
            If MsgBox("Are you sure want to delete this information", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                Cmd = New SqlCommand(str, objshelper.con)
                Cmd.Parameters.AddWithValue("@detail", CStr(ListBox2.SelectedItem & ""))
                Cmd.Parameters.AddWithValue("@groupname", s & "")
                Cmd.Parameters.AddWithValue("@subgroup", CStr(ListBox1.SelectedItem & ""))
                Cmd.ExecuteNonQuery()
                ' The list updates cascade: remove the detail, then the subgroup once it has no
                ' details left, then the tree node once no subgroups remain. Each step has its own
                ' empty Catch so that a failure does not show a message after the row has been
                ' deleted.
                ListBox2.Items.Remove(ListBox2.SelectedItem)
                Try
                    If ListBox2.Items.Count <= 0 Then
                        ListBox1.Items.Remove(ListBox1.SelectedItem)
                    End If
                Catch ex As Exception

                End Try
                Try
                    ' MN is a node's index among its siblings, so it is removed only when the
                    ' selected node is a child of the first root node.
                    If ListBox1.Items.Count <= 0 AndAlso TreeView1.SelectedNode IsNot Nothing AndAlso TreeView1.SelectedNode.Parent Is TreeView1.Nodes(0) Then
                        TreeView1.Nodes(0).Nodes.RemoveAt(MN)
                    End If
                Catch ex As Exception
                End Try
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Set in TreeView1_AfterSelect and read only in btndel_Click.
    ''' </summary>
    Dim MN As Integer
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            Visit.table = "complaints"
            ' Passes the current group, subgroup and detail to Visit; any value may be Nothing if
            ' nothing is selected.
            Visit.gr = s
            Visit.sgr = ListBox1.SelectedItem
            Visit.detaili = ListBox2.SelectedItem
            Visit.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Adds news under the first root node only if no child of that node has the same text. With
    ''' children "Fever" and "Cough", passing "Cough" changes nothing and passing "Pain" adds a
    ''' node. If the tree has no root node, the error is swallowed.
    ''' </summary>
    Public Function refresh1(ByVal news As String)
        Try
            Dim fmid As Boolean = False
            Dim i As Integer
            For i = 0 To TreeView1.Nodes(0).Nodes.Count - 1
                If news = TreeView1.Nodes(0).Nodes(i).Text Then
                    fmid = True
                    Exit For
                End If
            Next
            If fmid = False Then
                TreeView1.Nodes(0).Nodes.Add(news)
            End If
        Catch ex As Exception

        End Try
    End Function
    Private Sub Complaints_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Dim rect As New Rectangle(0, 0, Me.Width, Me.Height)
            ' The end colour is the language column of the setting row with id 2, read as an ARGB
            ' integer. If the lookup or conversion fails, the Catch skips painting.
            Using lgBrush As Brush = New Drawing2D.LinearGradientBrush(rect, Color.Beige, Color.FromArgb(objshelper.getdata("Select language from setting where id=2", "language", 0, 0)), Drawing2D.LinearGradientMode.ForwardDiagonal)
                e.Graphics.FillRectangle(lgBrush, rect)
            End Using
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ListBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in ListBox2 reuses the Select menu logic; the handler ignores sender, so
            ' passing e is harmless.
            SelectToolStripMenuItem_Click(e, e)
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        Try
            If TextBox1.Text = "" Then
                ' In VB string comparison, an unselected item (Nothing) equals "", so this branch
                ' covers both empty lists and no selection.
                If ListBox1.SelectedItem = "" And ListBox2.SelectedItem = "" Then
                    TextBox1.Text = TreeView1.SelectedNode.Text
                Else
                    ' For example, node "Fever" with "3" and "days" selected gives "Fever since 3
                    ' days".
                    TextBox1.Text = TreeView1.SelectedNode.Text + " since " + ListBox1.SelectedItem + " " + ListBox2.SelectedItem
                End If
                Exit Sub
            End If
            ' If the node's text already appears in the box, only ", 3 weeks"-style subgroup and
            ' detail text is appended, so the node name is not repeated.
            If TextBox1.Text.Contains(TreeView1.SelectedNode.Text.ToString) Then
                TextBox1.Text = TextBox1.Text + ", " + ListBox1.SelectedItem + " " + ListBox2.SelectedItem
            Else
                If ListBox1.SelectedItem = "" And ListBox2.SelectedItem = "" Then
                    TextBox1.Text = TextBox1.Text + ", " + TreeView1.SelectedNode.Text
                Else
                    TextBox1.Text = TextBox1.Text + ", " + TreeView1.SelectedNode.Text + " since " + ListBox1.SelectedItem + " " + ListBox2.SelectedItem
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub TreeView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView1.DoubleClick
        Try
            If TextBox1.Text = "" Then
                ' A double-click adds the bare node text with no "since" part, using the same
                ' comma-space separator as the list handler.
                TextBox1.Text = TreeView1.SelectedNode.Text
            Else
                TextBox1.Text = TextBox1.Text + ", " + TreeView1.SelectedNode.Text
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
