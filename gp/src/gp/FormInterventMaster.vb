' A Windows form for choosing entries from the distinct detail values of the interventmaster table
' and joining them with commas in TextBox1. On OK, the result is appended to
' TextBoxIntervProcedure on the active OPD child window. The list is loaded through objsqlhelper's
' connection, while deletion opens and closes OBJSHELPER's connection itself. Add and edit open
' the Visit dialog with its table set to interventmaster. refresh1 adds a name to the tree if it
' is not there yet, then refills both lists for the selected node.
Imports System.Data.SqlClient
Namespace gp
Public Class FormInterventMaster

    Dim MN As Integer
    Dim i As New multilist
    Dim s As String = "yes"

    ''' <summary>
    ''' Disposing here releases the form, so the next showing of this form needs a new instance.
    ''' </summary>
    Private Sub FormInterventMaster_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormInterventMaster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' TextBox1 starts empty on every load, so a selection never carries over from an earlier
    ''' session.
    ''' </summary>
    Private Sub FormInterventMaster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            TextBox1.Text = ""
            loaddetail()


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' SqlDataAdapter.Fill opens a closed connection and closes it again afterwards, so no explicit
    ''' Open is needed here. Rebuilding ListBox2 from scratch keeps it in step with rows changed by
    ''' the Visit dialog.
    ''' </summary>
    Public Sub loaddetail()
        Try
            Dim da As SqlDataAdapter
            Dim ds As DataSet
            da = New SqlDataAdapter
            ds = New DataSet


            da = New SqlDataAdapter("select distinct detail from interventmaster", objsqlhelper.con)
            ds.Clear()
            da.Fill(ds)
            ListBox2.Items.Clear()
            For featureCounter = 0 To ds.Tables(0).Rows.Count - 1


                ListBox2.Items.Add(ds.Tables(0).Rows(featureCounter).Item("detail"))

            Next
            da.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' This joins with a comma and a space, unlike the menu commands. For example, "A" plus a
    ''' double-click on "B" gives "A, B".
    ''' </summary>
    Private Sub ListBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick
        Try

            If TextBox1.Text <> "" Then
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
            If TextBox1.Text <> "" Then
                TextBox1.Text = TextBox1.Text + "," + ListBox2.SelectedItem
            Else
                TextBox1.Text = ListBox2.SelectedItem
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Every item is appended in list order, after any text already present. For example, an empty
    ''' box and items X and Y give "X,Y".
    ''' </summary>
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        Try
            Dim a As Integer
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
    ''' <summary>
    ''' If the active MDI child is not an OPD, the cast throws. The empty Catch then swallows it and
    ''' the form stays open.
    ''' </summary>
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Try
            If CType(MDIMain.ActiveMdiChild, OPD).TextBoxIntervProcedure.Text <> "" Then
                CType(MDIMain.ActiveMdiChild, OPD).TextBoxIntervProcedure.Text = CType(MDIMain.ActiveMdiChild, OPD).TextBoxIntervProcedure.Text & "," & TextBox1.Text
            Else
                CType(MDIMain.ActiveMdiChild, OPD).TextBoxIntervProcedure.Text = TextBox1.Text
            End If
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ListBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox2.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' The Enter key reuses the double-click logic, which never reads its sender
                ' argument.
                Me.ListBox2_DoubleClick(e, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click

        Try
            Visit.table = "interventmaster"
            Visit.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The statement is parameterized, so quotes in a detail value need no escaping. Every row with
    ''' that detail is deleted, while only the selected list item is removed.
    ''' </summary>
    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        Try
            Dim sql As String
            Dim sel As SqlCommand

            sql = "delete from interventmaster where detail=@detail"
            sel = New SqlCommand
            ' Exit Sub inside Try still runs the Finally block, so the connection is closed on
            ' this path too.
            If ListBox2.SelectedItem Is Nothing Then Exit Sub
            If OBJSHELPER.con.State = ConnectionState.Closed Then
                OBJSHELPER.con.Open()
            End If
            If MsgBox("Are you sure want to delete this information", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                sel = New SqlCommand(sql, OBJSHELPER.con)
                sel.Parameters.AddWithValue("@detail", Convert.ToString(ListBox2.SelectedItem))
                sel.ExecuteNonQuery()
                ListBox2.Items.Remove(ListBox2.SelectedItem)
            Else
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If OBJSHELPER.con.State <> ConnectionState.Closed Then
                OBJSHELPER.con.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Unlike add, edit sets gr to s and pre-fills txtdetail with the selected item before showing
    ''' Visit.
    ''' </summary>
    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click

        Try
            Visit.table = "interventmaster"
            Visit.gr = s
            Visit.txtdetail.Text = ListBox2.SelectedItem
            Visit.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The function has no declared return type and never assigns one, so it returns Nothing.
    ''' </summary>
    Function refresh1(ByVal news As String)
        Try
            Dim b As Boolean
            b = False
            Dim idx As Integer
            ' Only the direct children of the first root node are searched, and the comparison is
            ' case-sensitive.
            For idx = 0 To TreeView1.Nodes(0).Nodes.Count - 1
                If news = TreeView1.Nodes(0).Nodes.Item(idx).Text Then
                    b = True
                    Exit For
                End If
            Next
            If b = False Then
                TreeView1.Nodes(0).Nodes.Add(news)
            End If
            Dim k, k1 As Integer
            k = ListBox1.SelectedIndex
            k1 = ListBox2.SelectedIndex
            i.FILLLIST1(ListBox1, "select * from interventmaster where groupname='" & QuoteSqlText(TreeView1.SelectedNode.Text) & "'", "subgroup", TreeView1.SelectedNode.Text)
            ' The subgroup filter comes from ListBox1's selection after ListBox1 has been refilled
            ' on the line above.
            i.FILLLIST2(ListBox2, "select * from interventmaster where groupname='" & QuoteSqlText(TreeView1.SelectedNode.Text) & "' and subgroup='" & QuoteSqlText(Convert.ToString(ListBox1.SelectedItem)) & "'", "Detail", TreeView1.SelectedNode.Text)
            ListBox1.SetSelected(k, True)
            ListBox2.SetSelected(k1, True)
        Catch ex As Exception
        End Try
    End Function


    ''' <summary>
    ''' This escapes text placed inside a single-quoted SQL literal. For example, O'Neil becomes
    ''' O''Neil, and Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function QuoteSqlText(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return value.Replace("'", "''")
    End Function

    Dim OBJSHELPER As New vellenix.Data.SqlHelper
    Dim objsqlhelper As New vellenix.Data.SqlHelper
End Class
End Namespace
