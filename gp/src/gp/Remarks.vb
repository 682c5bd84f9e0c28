' Builds a comma-separated remark from stored remark details and appends it to the visit-remarks
' box of the active OPD child window. On load, ListBox2 is filled with the distinct details from
' the remarks table. Double-click, Enter or the menu items append entries to TextBox1, and OK
' copies that text to the OPD form and closes. Add and Edit open the Visit dialog aimed at the
' remarks table, and Delete removes rows by detail. The form's gradient background takes its
' colour from a settings row.
Imports System.Drawing
Imports System.Data
Imports System.Data.SqlClient
Imports EnhancedGlassButton
Imports WinMessage
Imports System.Windows.Forms


Namespace gp
Public Class Remarks
    Dim mn As Integer
    Dim i As New multilist
    ''' <summary>
    ''' Handed to Visit.gr only when editing; adding leaves Visit.gr as it was.
    ''' </summary>
    Dim s As String = "yes"
    ''' <summary>
    ''' This one helper connection is shared by the detail load, the delete and the background
    ''' painting.
    ''' </summary>
    Dim OBJSHELPER As New vellenix.Data.SqlHelper
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Disposing on close means the next use of the form's default instance gets a fresh form.
    ''' </summary>
    Private Sub Remarks_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Remarks_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub History_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Clearing first makes each opening start with an empty remark.
            TextBox1.Text = ""
            loaddetail()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub loaddetail()
        Try

            Dim da3 As New SqlDataAdapter
            Dim ds As New DataSet
            ' DISTINCT lists each detail text once even if several rows share it; an empty table
            ' leaves the list empty.
            da3 = New SqlDataAdapter("select distinct detail from remarks", OBJSHELPER.con)
            ds.Clear()
            da3.Fill(ds)
            ListBox2.Items.Clear()
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ListBox2.Items.Add(ds.Tables(0).Rows(i).Item("detail"))
            Next i
            da3.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub ListBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick
        Try

            ' Entries are joined with comma and space, e.g. "Fever" then "Cough" gives "Fever,
            ' Cough".
            If TextBox1.Text <> "" Then
                TextBox1.Text = TextBox1.Text + ", " + ListBox2.SelectedItem
            Else
                TextBox1.Text = ListBox2.SelectedItem
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same joining as the double-click, but any error is ignored silently.
    ''' </summary>
    Private Sub SelectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectToolStripMenuItem.Click
        Try

            If TextBox1.Text <> "" Then
                TextBox1.Text = TextBox1.Text + ", " + ListBox2.SelectedItem
            Else
                TextBox1.Text = ListBox2.SelectedItem
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        Try
            ' Appends every listed detail in list order to whatever is already typed, e.g. empty
            ' box with A and B gives "A, B".
            For i As Integer = 0 To ListBox2.Items.Count - 1
                If TextBox1.Text = "" Then
                    TextBox1.Text = ListBox2.Items(i)
                Else
                    TextBox1.Text = TextBox1.Text + ", " + ListBox2.Items(i)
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
            ' The active MDI child must be an OPD form; otherwise the cast throws, the empty catch
            ' ignores it and this form stays open. Existing remarks get a bare comma, e.g. "Fever"
            ' plus "Cough, Cold" gives "Fever,Cough, Cold".
            If CType(My.Forms.MDIMain.ActiveMdiChild, OPD).txtvisitremarks.Text <> "" Then
                CType(My.Forms.MDIMain.ActiveMdiChild, OPD).txtvisitremarks.Text = CType(My.Forms.MDIMain.ActiveMdiChild, OPD).txtvisitremarks.Text & "," & TextBox1.Text
            Else
                CType(My.Forms.MDIMain.ActiveMdiChild, OPD).txtvisitremarks.Text = TextBox1.Text
            End If
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ListBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter reuses the double-click handler, which ignores its arguments.
            ListBox2_DoubleClick(e, e)
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged

    End Sub

    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        Try
            ' Visit reads table to know which table it adds to.
            Visit.table = "remarks"
            Visit.ShowDialog()
        Catch ex As Exception

        End Try
        
    End Sub

    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        Try
            Dim del As String = "delete from remarks where detail=@detail"
            Dim cmd As New SqlCommand
            ' The shared connection is opened only if closed and is left open afterwards.
            If OBJSHELPER.con.State = ConnectionState.Closed Then
                OBJSHELPER.con.Open()
            End If
            ' AndAlso means the confirmation appears only when an item is selected; no selection
            ' or answering No returns without deleting.
            If ListBox2.SelectedItem IsNot Nothing AndAlso MsgBox("Are you sure want to delete this information", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                cmd = New SqlCommand(del, OBJSHELPER.con)
                ' Every row with this detail is deleted, matching the single entry shown by the
                ' DISTINCT load.
                cmd.Parameters.AddWithValue("@detail", If(ListBox2.SelectedItem, ""))
                cmd.ExecuteNonQuery()
                ' The list is updated in place rather than reloaded.
                ListBox2.Items.Remove(ListBox2.SelectedItem)
            Else
                Return
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        
    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try

            Visit.table = "remarks"
            Visit.gr = s
            ' Prefills the dialog with the selected detail so it can be changed.
            Visit.txtdetail.Text = ListBox2.SelectedItem
            Visit.ShowDialog()
        Catch ex As Exception

        End Try
        
    End Sub
    ''' <summary>
    ''' Adds news under the first root node if no child already has that text, then refills both
    ''' lists for the selected node and ListBox1 subgroup, restoring the earlier selections when
    ''' their indices still fit. Any error, such as no selected node, is ignored, and no value is
    ''' returned.
    ''' </summary>
    Public Function refresh1(ByVal news As String)
        Try
            Dim pres As Boolean = False
            Dim j As Integer
            Dim k As Integer
            For mn As Integer = 0 To TreeView1.Nodes(0).Nodes.Count - 1
                If news = TreeView1.Nodes(0).Nodes(mn).Text Then
                    pres = True
                    Exit For
                End If
            Next
            If Not pres = True Then
                TreeView1.Nodes(0).Nodes.Add(news)
            End If
            j = ListBox1.SelectedIndex
            k = ListBox2.SelectedIndex
            ' Single quotes are doubled for the SQL literal, e.g. "men's" becomes "men''s".
            i.FILLLIST1(ListBox1, "select * from remarks where groupname='" & Replace(TreeView1.SelectedNode.Text, "'", "''") & "'", "subgroup", TreeView1.SelectedNode.Text)
            i.FILLLIST2(ListBox2, "select * from remarks where groupname='" & Replace(TreeView1.SelectedNode.Text, "'", "''") & "' and subgroup='" & Replace(CStr(ListBox1.SelectedItem), "'", "''") & "'", "Detail", TreeView1.SelectedNode.Text)
            If j >= 0 AndAlso j < ListBox1.Items.Count Then ListBox1.SetSelected(j, True)
            If k >= 0 AndAlso k < ListBox2.Items.Count Then ListBox2.SetSelected(k, True)
        Catch ex As Exception
        End Try
    End Function

    Private Sub Remarks_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Try
            Dim r As New System.Drawing.Rectangle(0, 0, Me.Width, Me.Height)
            ' The stored language value is read as an integer ARGB colour on every paint; any
            ' failure skips the gradient.
            Using a As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(r, Color.Beige, Color.FromArgb(CType(OBJSHELPER.getdata("Select language from setting where id=2", "language", 0, 0), Integer)), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
                e.Graphics.FillRectangle(a, r)
            End Using
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
