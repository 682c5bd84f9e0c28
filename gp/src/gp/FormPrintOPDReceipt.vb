' Lets the user view or print a patient's receipt in one of four report layouts, keyed by the
' strings reca5, rec, receipta8 and recthermal. Each layout has one button that opens the report
' and one that prints it. Every handler first requires pid, then reads the language column of
' setting row 6. AFTER passes visitno into frmprint.visitid and BEFORE passes receiptno into the
' same box. Viewing hands a docked frmprint to MDIMain and closes this form, while printing builds
' frmprint without showing it, runs its viewer load routine, prints one copy and disposes it. The
' caller must set pid and the matching number before any button is clicked, and any exception ends
' in a message box.
Imports System.Data.SqlClient
Namespace gp
Public Class FormPrintOPDReceipt
    ''' <summary>
    ''' Patient id copied into frmprint.Label1. An empty string stops every button with a prompt,
    ''' and Nothing is stopped too, because VB treats Nothing as equal to "" in string comparison.
    ''' </summary>
    Public pid As String
    ''' <summary>
    ''' Only one of these reaches the report per click: visitno when setting 6 reads AFTER,
    ''' receiptno when it reads BEFORE, and both go into the same visitid box.
    ''' </summary>
    Public receiptno, visitno As String
    Public which As String
    ''' <summary>
    ''' Supplies the connection each handler's adapter queries. Fill opens and closes a closed
    ''' connection on its own, so no handler opens it explicitly.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper

    ''' <summary>
    ''' Opens the reca5 layout on screen; the same key is printed by ButtonPrintA5_Click through
    ''' recreporta5.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            If pid = "" Then

                MsgBox("Please select patient")


            Else

                Dim frmadp As New SqlDataAdapter

                Dim ds As New DataSet
                ' Setting row 6 decides which number identifies the receipt. If the row is
                ' missing, Rows(0) throws and the Catch shows the exception text. If language
                ' holds anything besides AFTER or BEFORE, neither branch runs and no report form
                ' is created.
                frmadp = New SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                frmadp.Fill(ds)
                ' AFTER path: the visit number, not the receipt number, is written into visitid,
                ' so visitno must hold a value for the report to receive one.
                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "AFTER"
                    frm.Label1.Text = pid
                    frm.visitid.Text = visitno
                    frm.reporttext.Text = "reca5"
                    ' Close runs before Show but does not end this handler: frm is still shown
                    ' afterwards, and the adapter and dataset below are disposed after both.
                    Me.Close()

                    frm.Show()
                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "BEFORE"
                    frm.Label1.Text = pid
                    frm.visitid.Text = receiptno
                    frm.reporttext.Text = "reca5"
                    Me.Close()

                    frm.Show()
                End If
                ' Both objects are disposed only when no exception occurs; an exception jumps
                ' straight to the Catch.
                frmadp.Dispose()
                ds.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as Button2_Click with report key rec, which ButtonPrintA4_Click prints through
    ''' recreport.
    ''' </summary>
    Private Sub ButtonViewA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonViewA4.Click
        Try
            If pid = "" Then

                MsgBox("Please select patient")


            Else
                Dim frmadp As New SqlDataAdapter
                Dim ds As New DataSet
                frmadp = New SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                frmadp.Fill(ds)
                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "AFTER"
                    frm.Label1.Text = pid
                    frm.visitid.Text = visitno
                    frm.reporttext.Text = "rec"
                    Me.Close()

                    frm.Show()
                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "BEFORE"
                    frm.Label1.Text = pid
                    frm.visitid.Text = receiptno
                    frm.reporttext.Text = "rec"
                    Me.Close()

                    frm.Show()
                End If
                frmadp.Dispose()
                ds.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints the rec layout without showing it; frmprint is built, filled and disposed inside this
    ''' one click.
    ''' </summary>
    Private Sub ButtonPrintA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintA4.Click
        Try
            If pid = "" Then

                MsgBox("Please select patient")


            Else

                Dim frmadp As New SqlDataAdapter

                Dim ds As New DataSet
                frmadp = New SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                frmadp.Fill(ds)
                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    Dim frm As New frmprint
                    ' MdiParent and Dock are assigned even though the form is never shown on this
                    ' path.
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "AFTER"
                    frm.Label1.Text = pid
                    frm.visitid.Text = visitno
                    frm.reporttext.Text = "rec"
                    ' With no Show, the load routine is invoked directly, with this click's
                    ' EventArgs passed as both sender and arguments, before the report object is
                    ' printed.
                    frm.CrystalReportViewer1_Load(e, e)
                    ' Crystal Reports PrintToPrinter arguments: one copy, not collated, and start
                    ' and end page 0, which prints every page.
                    frm.recreport.PrintToPrinter(1, False, 0, 0)
                    ' If printing throws, this Dispose is skipped and the Catch reports the error
                    ' instead.
                    frm.Dispose()



                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "BEFORE"
                    frm.Label1.Text = pid
                    frm.visitid.Text = receiptno
                    frm.reporttext.Text = "rec"
                    frm.CrystalReportViewer1_Load(e, e)
                    frm.recreport.PrintToPrinter(1, False, 0, 0)
                    frm.Dispose()

                End If
                frmadp.Dispose()
                ds.Dispose()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Print counterpart of Button2_Click: key reca5 is printed through recreporta5, so the key set
    ''' here and the member printed stay paired.
    ''' </summary>
    Private Sub ButtonPrintA5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrintA5.Click
        Try
            If pid = "" Then

                MsgBox("Please select patient")


            Else

                Dim frmadp As New SqlDataAdapter

                Dim ds As New DataSet
                frmadp = New SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                frmadp.Fill(ds)
                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "AFTER"
                    frm.Label1.Text = pid
                    frm.visitid.Text = visitno
                    frm.reporttext.Text = "reca5"
                    frm.CrystalReportViewer1_Load(e, e)
                    frm.recreporta5.PrintToPrinter(1, False, 0, 0)
                    frm.Dispose()


                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "BEFORE"
                    frm.Label1.Text = pid
                    frm.visitid.Text = receiptno
                    frm.reporttext.Text = "reca5"
                    frm.CrystalReportViewer1_Load(e, e)
                    frm.recreporta5.PrintToPrinter(1, False, 0, 0)
                    frm.Dispose()


                End If
                frmadp.Dispose()
                ds.Dispose()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the receipta8 layout on screen; Button1_Click prints the same key.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            If pid = "" Then

                MsgBox("Please select patient")


            Else

                Dim frmadp As New SqlDataAdapter

                Dim ds As New DataSet
                frmadp = New SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                frmadp.Fill(ds)
                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "AFTER"
                    frm.Label1.Text = pid
                    frm.visitid.Text = visitno
                    frm.reporttext.Text = "receipta8"
                    Me.Close()

                    frm.Show()
                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "BEFORE"
                    frm.Label1.Text = pid
                    frm.visitid.Text = receiptno
                    frm.reporttext.Text = "receipta8"
                    Me.Close()

                    frm.Show()
                End If
                frmadp.Dispose()
                ds.Dispose()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints receipta8 through ReceiptA8Page, following the same build, load, print and dispose
    ''' order as the other print handlers.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If pid = "" Then

                MsgBox("Please select patient")


            Else

                Dim frmadp As New SqlDataAdapter

                Dim ds As New DataSet
                frmadp = New SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                frmadp.Fill(ds)
                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "AFTER"
                    frm.Label1.Text = pid
                    frm.visitid.Text = visitno
                    frm.reporttext.Text = "receipta8"
                    ' Every field is assigned before this call, so language, Label1, visitid and
                    ' reporttext already hold this click's values when the routine runs.
                    frm.CrystalReportViewer1_Load(e, e)
                    frm.ReceiptA8Page.PrintToPrinter(1, False, 0, 0)
                    frm.Dispose()


                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "BEFORE"
                    frm.Label1.Text = pid
                    frm.visitid.Text = receiptno
                    frm.reporttext.Text = "receipta8"
                    frm.CrystalReportViewer1_Load(e, e)
                    frm.ReceiptA8Page.PrintToPrinter(1, False, 0, 0)
                    frm.Dispose()

                End If
                frmadp.Dispose()
                ds.Dispose()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the recthermal layout on screen; Button3_Click prints the same key.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            If pid = "" Then

                MsgBox("Please select patient")


            Else


                Dim frmadp As New SqlDataAdapter

                Dim ds As New DataSet
                frmadp = New SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                frmadp.Fill(ds)
                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "AFTER"
                    frm.Label1.Text = pid
                    frm.visitid.Text = visitno
                    frm.reporttext.Text = "recthermal"
                    Me.Close()
                    frm.Show()
                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "BEFORE"
                    frm.Label1.Text = pid
                    frm.visitid.Text = receiptno
                    frm.reporttext.Text = "recthermal"
                    Me.Close()
                    frm.Show()
                End If
                frmadp.Dispose()
                ds.Dispose()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints recthermal through recthermalrpt. Like every print handler, it leaves this form open
    ''' and pid unchanged, so the receipt can be printed again without selecting the patient again.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            If pid = "" Then

                MsgBox("Please select patient")


            Else

                Dim frmadp As New SqlDataAdapter

                Dim ds As New DataSet
                frmadp = New SqlDataAdapter("Select language from setting where id=6", objsqlhelper.con)
                ds.Clear()
                frmadp.Fill(ds)
                If ds.Tables(0).Rows(0)("language") = "AFTER" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "AFTER"
                    frm.Label1.Text = pid
                    frm.visitid.Text = visitno
                    frm.reporttext.Text = "recthermal"
                    frm.CrystalReportViewer1_Load(e, e)
                    frm.recthermalrpt.PrintToPrinter(1, False, 0, 0)
                    frm.Dispose()

                ElseIf ds.Tables(0).Rows(0)("language") = "BEFORE" Then
                    Dim frm As New frmprint
                    frm.MdiParent = MDIMain
                    frm.Dock = DockStyle.Fill
                    frm.language = "BEFORE"
                    frm.Label1.Text = pid
                    frm.visitid.Text = receiptno
                    frm.reporttext.Text = "recthermal"
                    frm.CrystalReportViewer1_Load(e, e)
                    frm.recthermalrpt.PrintToPrinter(1, False, 0, 0)
                    frm.Dispose()

                End If
                frmadp.Dispose()
                ds.Dispose()

            End If
        Catch ex As Exception
            ' Any failure here, from the query, the load routine or the printer, ends in this
            ' message box and leaves this form open.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
