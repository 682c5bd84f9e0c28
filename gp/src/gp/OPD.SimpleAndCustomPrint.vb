' Handles part of the OPD form: it fills a receipt amount from the charges table, totals the
' receipt grid with its discount, paints a gradient tab background, opens two master dialogs on
' double-click, and opens or prints prescription and case reports. Every report handler runs the
' same steps: it calls loadprintreportdata, looks up the doctor id for the name in cmbdoctor, and
' fills a new frmprint with the patient id, doctor id, visit number and a report key. It then
' either shows that form as an MDI child, or prints one copy of the matching report object and
' disposes the form. Database reads go through objsqlhelper.con or objsqlhelper.getdata. Each
' handler traps its own exceptions. Only the total refresh and two report handlers show the user a
' message.
Imports gp.vellenix.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Drawing.Printing

Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the amount box from chargesmast when a description is picked. If no row matches, the
    ''' box keeps what it held, and focus still moves to it so the user can type the amount.
    ''' </summary>
    Private Sub ComboBoxReceiptDescription_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxReceiptDescription.SelectedIndexChanged
        Try
            ' Empty selection text skips the query entirely.
            If ComboBoxReceiptDescription.Text <> "" Then
                Dim da As New SqlDataAdapter
                Dim ds As New DataSet
                ' The description is passed as a parameter. When several chargesmast rows share
                ' it, the first row returned supplies the amount.
                da = New SqlDataAdapter("select amount from chargesmast where description=@description", objsqlhelper.con)
                da.SelectCommand.Parameters.AddWithValue("@description", ComboBoxReceiptDescription.Text)
                ds.Clear()
                da.Fill(ds)
                If ds.Tables(0).Rows.Count > 0 Then
                    ' The value is converted to text implicitly. A NULL amount makes this
                    ' assignment throw, and the empty Catch absorbs it, leaving the box unchanged
                    ' and skipping the focus and disposal calls.
                    TextBoxReceiptAmount.Text = ds.Tables(0).Rows(0).Item("amount")
                End If
                TextBoxReceiptAmount.Focus()
                da.Dispose()
                ds.Dispose()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonRefreshReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefreshReceipt.Click
        Try
            ' The gross is summed from every row into a local first, then shown.
            Dim grossamt As Integer = 0

            For i = 0 To DataGridViewReceipt.Rows.Count - 1
                ' CInt rounds each amount to a whole number using banker's rounding. For example,
                ' 12.5 becomes 12 and 13.5 becomes 14. An empty cell counts as 0. A value that
                ' cannot be converted ends the loop, the Catch shows a message, and all the boxes
                ' keep their old values.
                grossamt = CInt(DataGridViewReceipt.Rows(i).Cells("amount").Value) + grossamt
            Next
            ' The Integer sum becomes the box text, so rows of 500, 500 and 200 give "1200".
            txtreceipttotalamt.Text = grossamt

            ' The text is compared with 0 after numeric conversion and with "" as a string. And
            ' evaluates both sides, and the box was just filled from an Integer, so in effect the
            ' test only checks that the gross is not zero, which keeps the division below from
            ' dividing by zero.
            If txtreceipttotalamt.Text <> 0 And txtreceipttotalamt.Text <> "" Then
                ' Val turns non-numeric discount text into 0. For example, a discount of 75 on a
                ' gross of 1200 gives 75 / 1200 * 100 = 6.25.
                TextBoxDiscountPercent.Text = Math.Round(Val(TextBoxDiscount.Text) / Val(txtreceipttotalamt.Text) * 100, 2)
            End If

            ' The net is the gross minus the discount, rounded to whole units: 1200 - 75 = 1125.
            ' This runs even when the gross is 0, so a discount of 75 on an empty grid gives -75.
            TextBoxTotalAmount.Text = Math.Round(Val(txtreceipttotalamt.Text) - Val(TextBoxDiscount.Text), 0)
            ' The paid box receives the gross before discount, 1200 in the example, not the net
            ' placed in TextBoxTotalAmount.
            txtpaid.Text = txtreceipttotalamt.Text
        Catch ex As Exception
            MessageBox.Show("Please enter proper amount")
        End Try
    End Sub
    ''' <summary>
    ''' Repaints the tab page with a diagonal gradient on every paint, reading the end colour from
    ''' the setting table each time.
    ''' </summary>
    Private Sub TabPage10_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabPage10.Paint
        Try
            ' Width and Height here are the form's, not the tab page's, so the gradient is sized
            ' to the whole form. A zero-size rectangle, as with a minimized form, makes the brush
            ' constructor throw, and nothing is filled.
            Dim rect As New Rectangle(0, 0, Width, Height)
            ' The value objsqlhelper.getdata returns for column language of setting row 2 goes
            ' through CInt and is read as a packed ARGB colour. A value that does not convert
            ' sends control to the empty Catch, leaving the default background.
            Using brush As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(rect, Color.Beige, Color.FromArgb(CInt(objsqlhelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
                ' Using disposes the brush after the fill, even if FillRectangle throws.
                e.Graphics.FillRectangle(brush, rect)
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' ShowDialog on the default instance is modal, so this handler waits here until the
    ''' intervention master closes.
    ''' </summary>
    Private Sub TextBoxIntervProcedure_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxIntervProcedure.DoubleClick
        Try
            FormInterventMaster.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same modal pattern for the echo master.
    ''' </summary>
    Private Sub TextBox2DEcho_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2DEcho.DoubleClick
        Try
            FormEchoMaster.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Opens the simple A4 prescription as an MDI child. Unlike the other view handlers here, it
    ''' reports any failure with the exception text.
    ''' </summary>
    Private Sub A4ViewToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4ViewToolStripMenuItem5.Click
        Try
            ' loadprintreportdata runs before the doctor lookup on every report path, so it has
            ' already run even when the lookup then fails.
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctorid As Integer
            Dim ds As New DataSet
            ' The doctor id is resolved from the name shown in the combo box, and the first row
            ' wins when names repeat. If the name has no match, Rows(0) throws, no report opens
            ' and the error is shown.
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0).Item("id")

            ' Each click creates a new frmprint, so repeated clicks open separate viewer windows.
            Dim frmp As New frmprint
            frmp.MdiParent = MDIMain
            frmp.Dock = DockStyle.Fill
            ' The ids are handed over as label text. The report key set below is the only value
            ' that differs among the view handlers.
            frmp.Label1.Text = txtpatientid.Text
            frmp.lbldoctorid.Text = doctorid
            frmp.visitid.Text = txtvisitno.Text
            frmp.reporttext.Text = "pressimplea4"
            frmp.Show()
            ' The context menu is closed only after the viewer is shown, so a failure leaves the
            ' menu open.
            ContextMenuStrip1.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the A4 view with key pressimplea5. Any failure, including a doctor name with
    ''' no match, shows nothing to the user.
    ''' </summary>
    Private Sub A5ViewToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5ViewToolStripMenuItem5.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctorid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0).Item("id")

            Dim frmp As New frmprint
            frmp.MdiParent = MDIMain
            frmp.Dock = DockStyle.Fill
            frmp.Label1.Text = txtpatientid.Text
            frmp.lbldoctorid.Text = doctorid
            frmp.visitid.Text = txtvisitno.Text
            frmp.reporttext.Text = "pressimplea5"
            frmp.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Prints one copy of the simple A4 report without ever showing the viewer.
    ''' </summary>
    Private Sub PrintToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem22.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctorid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0).Item("id")

            Dim frmp As New frmprint
            frmp.MdiParent = MDIMain
            frmp.Dock = DockStyle.Fill
            frmp.Label1.Text = txtpatientid.Text
            frmp.visitid.Text = txtvisitno.Text
            frmp.lbldoctorid.Text = doctorid
            frmp.reporttext.Text = "pressimplea4"
            ' The form is never shown, so its viewer load handler is called directly, with e
            ' passed as both sender and arguments. It is called only after the ids and reporttext
            ' are set.
            frmp.CrystalReportViewer1_Load(e, e)
            ' PrintToPrinter(1, False, 0, 0) prints one uncollated copy, and start and end pages
            ' of 0 mean all pages. The object printed, rptpressimplea4, is the one paired with key
            ' pressimplea4.
            frmp.rptpressimplea4.PrintToPrinter(1, False, 0, 0)
            ' The hidden form is disposed as soon as the print call returns.
            frmp.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The A5 counterpart prints rptpressimplea5 for key pressimplea5. Its errors are dropped
    ''' without a message.
    ''' </summary>
    Private Sub PrintToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem23.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctorid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0).Item("id")

            Dim frmp As New frmprint
            frmp.MdiParent = MDIMain
            frmp.Dock = DockStyle.Fill
            frmp.Label1.Text = txtpatientid.Text
            frmp.visitid.Text = txtvisitno.Text
            frmp.lbldoctorid.Text = doctorid
            frmp.reporttext.Text = "pressimplea5"
            frmp.CrystalReportViewer1_Load(e, e)
            frmp.rptpressimplea5.PrintToPrinter(1, False, 0, 0)
            frmp.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Thermal view with key presthermalsimple. The other steps match the A4 view, except that
    ''' errors stay silent.
    ''' </summary>
    Private Sub ThermalViewToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThermalViewToolStripMenuItem4.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctorid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0).Item("id")

            Dim frmp As New frmprint
            frmp.MdiParent = MDIMain
            frmp.Dock = DockStyle.Fill
            frmp.Label1.Text = txtpatientid.Text
            frmp.lbldoctorid.Text = doctorid
            frmp.visitid.Text = txtvisitno.Text
            frmp.reporttext.Text = "presthermalsimple"
            frmp.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Prints the object prescthermalsimple for key presthermalsimple. The object name and the key
    ''' are spelled differently, so the pairing has to be read from this handler.
    ''' </summary>
    Private Sub PrintToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem24.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctorid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0).Item("id")

            Dim frmp As New frmprint
            frmp.MdiParent = MDIMain
            frmp.Dock = DockStyle.Fill
            frmp.Label1.Text = txtpatientid.Text
            frmp.visitid.Text = txtvisitno.Text
            frmp.lbldoctorid.Text = doctorid
            frmp.reporttext.Text = "presthermalsimple"
            frmp.CrystalReportViewer1_Load(e, e)
            frmp.prescthermalsimple.PrintToPrinter(1, False, 0, 0)
            frmp.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Custom prescription A5 view with key custompresa5. Errors are silent.
    ''' </summary>
    Private Sub A5ViewToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5ViewToolStripMenuItem6.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctorid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0).Item("id")

            Dim frmp As New frmprint
            frmp.MdiParent = MDIMain
            frmp.Dock = DockStyle.Fill
            frmp.Label1.Text = txtpatientid.Text
            frmp.lbldoctorid.Text = doctorid
            frmp.visitid.Text = txtvisitno.Text
            frmp.reporttext.Text = "custompresa5"
            frmp.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Custom prescription A4 view. Its key custompres has no size suffix, while the A5 key adds
    ''' a5.
    ''' </summary>
    Private Sub A4ViewToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4ViewToolStripMenuItem6.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctorid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0).Item("id")

            Dim frmp As New frmprint
            frmp.MdiParent = MDIMain
            frmp.Dock = DockStyle.Fill
            frmp.Label1.Text = txtpatientid.Text
            frmp.lbldoctorid.Text = doctorid
            frmp.visitid.Text = txtvisitno.Text
            frmp.reporttext.Text = "custompres"
            frmp.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Case report A4 view with key customcasenew. Errors are silent.
    ''' </summary>
    Private Sub A4ViewToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4ViewToolStripMenuItem7.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctorid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0).Item("id")

            Dim frmp As New frmprint
            frmp.MdiParent = MDIMain
            frmp.Dock = DockStyle.Fill
            frmp.Label1.Text = txtpatientid.Text
            frmp.lbldoctorid.Text = doctorid
            frmp.visitid.Text = txtvisitno.Text
            frmp.reporttext.Text = "customcasenew"
            frmp.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Case report A5 view. Its key ends in a capital A5, unlike the lowercase a5 in custompresa5.
    ''' </summary>
    Private Sub A5ViewToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5ViewToolStripMenuItem7.Click
        Try
            loadprintreportdata()
            Dim da As New SqlDataAdapter
            Dim doctorid As Integer
            Dim ds As New DataSet
            da = New SqlDataAdapter("select id from doctmast where name=@name", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@name", cmbdoctor.Text)
            ds.Clear()
            da.Fill(ds)
            doctorid = ds.Tables(0).Rows(0).Item("id")

            Dim frmp As New frmprint
            frmp.MdiParent = MDIMain
            frmp.Dock = DockStyle.Fill
            frmp.Label1.Text = txtpatientid.Text
            frmp.lbldoctorid.Text = doctorid
            frmp.visitid.Text = txtvisitno.Text
            frmp.reporttext.Text = "customcasenewA5"
            frmp.Show()
            ContextMenuStrip1.Close()
        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
