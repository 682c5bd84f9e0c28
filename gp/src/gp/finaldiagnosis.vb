' Runs a picker dialog for final-diagnosis phrases. On load it fills ListBox2 with the distinct
' detail values from the finaldiagnosis table. The user builds a comma-joined string in TextBox1
' by double-click, Enter or the context menu. OK appends that string to txtfinaldiagnosis on the
' active OPD MDI child. Add and edit open the Visit form; delete removes the selected detail from
' both the database and the list. refresh1 reloads both list boxes through the multilist helper
' and keeps their selections, and Paint draws a gradient whose second colour comes from the
' setting table.
Imports System.Data.SqlClient

Namespace gp
Public Class finaldiagnosis
    Dim MN As Integer
    Dim i As New multilist()
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Holds "yes", which the edit button passes as Visit.gr; the delete handler declares a local s
    ''' that hides this field.
    ''' </summary>
    Dim s As String = "yes"
    Private Sub finaldiagnosis_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub finaldiagnosis_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape closes the dialog, which behaves like Cancel because nothing is copied back.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Starts with an empty selection string and then loads the list; a load failure only shows its
    ''' message and the form still opens.
    ''' </summary>
    Private Sub History_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            TextBox1.Text = ""


            Call loaddetail()


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Replaces ListBox2's items with one entry per distinct detail. DISTINCT means a phrase stored
    ''' on several rows is listed once.
    ''' </summary>
    Sub loaddetail()
        Try
            Dim adp As New SqlDataAdapter
            Dim ds As New DataSet
            adp = New SqlDataAdapter("select distinct detail from finaldiagnosis", objsqlhelper.con)
            ds.Clear()
            adp.Fill(ds)
            ListBox2.Items.Clear()
            For i1 As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ListBox2.Items.Add(ds.Tables(0).Rows(i1)("detail"))
            Next
            adp.Dispose()
            ds.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Two separate helper instances are used: OBJSHELPER serves delete and Paint, and objsqlhelper
    ''' serves loaddetail.
    ''' </summary>
    Dim OBJSHELPER As New gp.vellenix.Data.SqlHelper
    Dim objsqlhelper As New gp.vellenix.Data.SqlHelper()

    Private Sub ListBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick
        Try
            ' Joins with comma plus space, so "Fever" followed by "Cough" gives "Fever, Cough".
            If (TextBox1.Text <> "") Then

                TextBox1.Text = TextBox1.Text + ", " + (ListBox2.SelectedItem)
            Else
                TextBox1.Text = ListBox2.SelectedItem
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SelectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectToolStripMenuItem.Click
        Try
            ' Does the same as a double-click but joins with a bare comma ("Fever,Cough"), and any
            ' error is ignored silently.
            If (TextBox1.Text <> "") Then

                TextBox1.Text = TextBox1.Text + "," + (ListBox2.SelectedItem)
            Else
                TextBox1.Text = ListBox2.SelectedItem
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        Try
            ' Appends every item in list order; with items A and B and an empty box the result is
            ' "A,B", and with "X" already present it is "X,A,B".
            For i1 As Integer = 0 To ListBox2.Items.Count - 1
                If TextBox1.Text = "" Then
                    TextBox1.Text = ListBox2.Items(i1)

                Else
                    TextBox1.Text = TextBox1.Text + "," + ListBox2.Items(i1)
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
            ' The active MDI child must be an OPD form. Otherwise the cast throws, the error is
            ' shown, and this dialog stays open with nothing copied.
            If (CType(MDIMain.ActiveMdiChild, OPD).txtfinaldiagnosis.Text <> "") Then

                ' Keeps the OPD field's existing text and adds the selection after a comma, so
                ' "Fever" plus "Cough" becomes "Fever,Cough".
                CType(MDIMain.ActiveMdiChild, OPD).txtfinaldiagnosis.Text = CType(MDIMain.ActiveMdiChild, OPD).txtfinaldiagnosis.Text & "," & TextBox1.Text
            Else
                CType(MDIMain.ActiveMdiChild, OPD).txtfinaldiagnosis.Text = TextBox1.Text
            End If
            ' Reached only after the copy succeeds, so a failure leaves the dialog open.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ListBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter reuses the double-click logic; passing e as sender is harmless because that
            ' handler ignores both arguments.
            ListBox2_DoubleClick(e, e)
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged


    End Sub

    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        Try
            Visit.table = "finaldiagnosis"
            ' Shows Visit modally after setting its table; any exception is swallowed without a
            ' message.
            Visit.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btndel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndel.Click
        Try
            Dim s As String = "delete from finaldiagnosis where detail=@detail"
            ' With nothing selected the handler returns before it opens the connection or asks for
            ' confirmation.
            If ListBox2.SelectedItem Is Nothing Then Exit Sub
            Dim cmd As New SqlCommand
            ' Opens the shared connection only when it is closed, and leaves it open afterwards.
            If OBJSHELPER.con.State = ConnectionState.Closed Then OBJSHELPER.con.Open()
            If MsgBox("Are you sure want to delete this information", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                cmd = New SqlCommand(s, OBJSHELPER.con)
                ' The parameter matches on the full text, so every row with that detail is
                ' deleted, including duplicates that the list showed once.
                cmd.Parameters.AddWithValue("@detail", CStr(ListBox2.SelectedItem))
                cmd.ExecuteNonQuery()
                ' Removes the item from the list only after ExecuteNonQuery succeeds, which keeps
                ' the list in line with the table.
                ListBox2.Items.Remove(ListBox2.SelectedItem)
            Else
            End If

        Catch ex As Exception
            MsgBox((ex.Message))
        End Try

    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        Try
            Visit.table = "finaldiagnosis"
            ' Passes the field s ("yes") as Visit.gr together with the selected text in txtdetail
            ' before the modal display.
            Visit.gr = s
            Visit.txtdetail.Text = ListBox2.SelectedItem
            Visit.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Public Function refresh1(ByVal news As String)
        Try
            Dim res As Boolean = False
            ' Searches only the direct children of the first root node, so a name already listed
            ' there is not added twice.
            For i As Integer = 0 To TreeView1.Nodes(0).Nodes.Count - 1
                If news = TreeView1.Nodes(0).Nodes(i).Text Then
                    res = True
                    Exit For
                End If
            Next i
            If res = False Then
                TreeView1.Nodes(0).Nodes.Add(news)

            End If
            ' Saves both selections because the FILLLIST calls refill the lists. If a saved index
            ' is -1 or past the new count, SetSelected throws and the empty Catch skips the rest.
            Dim chkindex1 As Integer = ListBox1.SelectedIndex
            Dim chkindex2 As Integer = ListBox2.SelectedIndex

            ' Doubles single quotes before building the SQL, so O'Neil becomes O''Neil. ListBox2
            ' is then filtered by both the tree group and the ListBox1 subgroup.
            i.FILLLIST1(ListBox1, "select * from finaldiagnosis where groupname='" & Replace(TreeView1.SelectedNode.Text, "'", "''") & "'", "subgroup", TreeView1.SelectedNode.Text)
            i.FILLLIST2(ListBox2, "select * from finaldiagnosis where groupname='" & Replace(TreeView1.SelectedNode.Text, "'", "''") & "' and subgroup='" & Replace(CStr(ListBox1.SelectedItem), "'", "''") & "'", "Detail", TreeView1.SelectedNode.Text)
            ListBox1.SetSelected(chkindex1, True)
            ListBox2.SetSelected(chkindex2, True)


        Catch ex As Exception

        End Try
    End Function


    Private Sub finaldiagnosis_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint


        Try
            Dim rec As Rectangle     ' Rectangle region to fill
            Dim bkBrush As Brush     ' Brush used to fill Rectangle

            ' The rectangle spans the whole form, so the gradient covers every visible area.
            rec = New Rectangle(0, 0, Me.Width, Me.Height)


            ' Queries the setting row with id 2 on every repaint and turns its language value into
            ' an ARGB colour with CInt. If that fails, the Catch leaves the background unpainted.
            bkBrush = New System.Drawing.Drawing2D.LinearGradientBrush(rec, Color.Beige, Color.FromArgb(CInt(OBJSHELPER.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)


            ' Now fill the Rectangle we defined with our Gradient
            e.Graphics.FillRectangle(bkBrush, rec)
            bkBrush.Dispose()
        Catch ex As Exception
        End Try


    End Sub

End Class
End Namespace
