' Collects a report choice, a medicine and a date range, then hands them to a report form and
' opens it modally. On load the medicine combo is filled from MedicineMast, with "All" always
' first. The type and subtype combos toggle which input group is visible. Medicinewise reports
' read the dtpp pickers and Daywise reports read the dtpd pickers. Before any report opens, the
' chosen range is written to row 1 of tempdate. Escape or the close button closes the form, and
' closing disposes it.
Imports System.Data.SqlClient
Namespace gp
Public Class MediceineSummery

    Private Sub MediceineSummery_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub MediceineSummery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            fillcmb()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub MediceineSummery_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Try
            Dim mybrush As Brush
            Dim myrectangle As New Rectangle(0, 0, Me.Width, Me.Height)
            ' The gradient runs from beige to the ARGB integer stored in the "language" column of
            ' setting row 2. The query runs on every repaint, so the colour follows the stored
            ' value. If the value is not numeric, the exception skips the background fill.
            mybrush = New Drawing2D.LinearGradientBrush(myrectangle, Color.Beige, Color.FromArgb(CInt(objshelper.getdata("Select language from setting where id=2", "language", 0, 0))), Drawing2D.LinearGradientMode.ForwardDiagonal)
            e.Graphics.FillRectangle(mybrush, myrectangle)
            mybrush.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MediceineSummery_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape closes the form the same way as the close button.
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub


    Dim objshelper As New vellenix.Data.SqlHelper
    Function fillcmb()
        Try
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet

            ' The id column is fetched, but only names go into the combo, so btnshow looks the id
            ' up again by name.
            da = New SqlDataAdapter("Select id,name from MedicineMast order by name", objshelper.con)
            ds.Clear()
            da.Fill(ds)

            cmbpatient.Items.Clear()
            ' "All" sits at index 0, and btnshow turns that text into the mid value "all" instead
            ' of querying an id.
            cmbpatient.Items.Add("All")

            For i = 0 To ds.Tables(0).Rows.Count - 1
                cmbpatient.Items.Add(ds.Tables(0).Rows(i).Item("name"))
            Next

        Catch ex As Exception

        End Try

    End Function

    Private Sub cmbtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtype.SelectedIndexChanged
        Try
            ' The subtype handler ignores its sender, so passing e twice just reruns the
            ' visibility logic for the new type.
            cmbsubtype_SelectedIndexChanged(e, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnshow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshow.Click
        Try


            If cmbtype.Text = "Summary" Then
                If cmbsubtype.Text = "Medicinewise" Then
                    ' The format gives a two-digit day, two-digit month and four-digit year joined
                    ' by hyphens, the same text later passed to adddate.
                    MedicineSummeryReport.date1 = dtpp1.Value.ToString("dd-MM-yyyy")
                    MedicineSummeryReport.date2 = dtpp2.Value.ToString("dd-MM-yyyy")
                    ' The range is stored in tempdate before ShowDialog, so the row already holds
                    ' these dates when the report opens.
                    adddate(dtpp1.Value.ToString("dd-MM-yyyy"), dtpp2.Value.ToString("dd-MM-yyyy"))
                    MedicineSummeryReport.whichrpt = "msum"
                    If cmbpatient.Text = "All" Then
                        MedicineSummeryReport.mid = "all"
                    Else
                        Dim cmdid As New SqlCommand("select id from MedicineMast where name=@name", objshelper.con)
                        cmdid.Parameters.AddWithValue("@name", cmbpatient.Text)
                        ' ExecuteScalar returns the first column of the first matching row. If two
                        ' medicines share a name, whichever row comes first wins. With no match it
                        ' returns Nothing, and CStr turns that into an empty string.
                        MedicineSummeryReport.mid = CStr(cmdid.ExecuteScalar())
                    End If

                    MedicineSummeryReport.ShowDialog()
                End If

                If cmbsubtype.Text = "Daywise" Then
                    MedicineSummeryReport.date1 = dtpd1.Value.ToString("dd-MM-yyyy")
                    MedicineSummeryReport.date2 = dtpd2.Value.ToString("dd-MM-yyyy")
                    adddate(dtpd1.Value.ToString("dd-MM-yyyy"), dtpd2.Value.ToString("dd-MM-yyyy"))
                    ' This branch sets no mid, so the report form keeps whatever mid an earlier
                    ' Medicinewise run left on it.
                    MedicineSummeryReport.whichrpt = "daywa"
                    MedicineSummeryReport.ShowDialog()
                End If
            End If


            If cmbtype.Text = "Viewdetails" Then
                If cmbsubtype.Text = "Medicinewise" Then
                    MedicineSummeryReport.date1 = dtpp1.Value.ToString("dd-MM-yyyy")
                    MedicineSummeryReport.date2 = dtpp2.Value.ToString("dd-MM-yyyy")
                    adddate(dtpp1.Value.ToString("dd-MM-yyyy"), dtpp2.Value.ToString("dd-MM-yyyy"))
                    MedicineSummeryReport.whichrpt = "pdetail"
                    If cmbpatient.Text = "All" Then
                        MedicineSummeryReport.mid = "all"
                    Else
                        Dim cmdid As New SqlCommand("select id from MedicineMast where name=@name", objshelper.con)
                        cmdid.Parameters.AddWithValue("@name", cmbpatient.Text)
                        MedicineSummeryReport.mid = CStr(cmdid.ExecuteScalar())
                    End If
                    MedicineSummeryReport.ShowDialog()
                Else
                    If cmbsubtype.Text = "Daywise" Then
                        ' Detailed day-wise output goes to Summaryprint rather than
                        ' MedicineSummeryReport, with its own whichrpt code.
                        Summaryprint.date1 = dtpd1.Value.ToString("dd-MM-yyyy")
                        Summaryprint.date2 = dtpd2.Value.ToString("dd-MM-yyyy")
                        adddate(dtpd1.Value.ToString("dd-MM-yyyy"), dtpd2.Value.ToString("dd-MM-yyyy"))
                        Summaryprint.whichrpt = "daywd"
                        Summaryprint.ShowDialog()
                    End If
                End If
            End If

        Catch ex As Exception
            ' Unlike the other handlers, failures here are shown to the user, including database
            ' errors raised inside adddate.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbsubtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbsubtype.SelectedIndexChanged
        Try

            ' Visibility only changes once a type is chosen. Any subtype text other than the two
            ' known values leaves both groups as they were.
            If cmbtype.Text <> "" Then

                If cmbsubtype.Text = "Medicinewise" Then
                    grppatient.Visible = True
                    grdday.Visible = False

                ElseIf cmbsubtype.Text = "Daywise" Then
                    grppatient.Visible = False
                    grdday.Visible = True

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when all three combos have text. Otherwise it reaches End Function and
    ''' returns the Boolean default, False.
    ''' </summary>
    Function checkrequire() As Boolean
        If cmbtype.Text <> "" Then

            If cmbsubtype.Text <> "" Then
                If cmbpatient.Text <> "" Then
                    Return True
                Else

                End If
            Else

            End If
        Else

        End If

    End Function

#Region "dates add remove"
    ''' <summary>
    ''' Only the row with id 1 is overwritten. If that row does not exist, nothing is updated and no
    ''' error is raised. Nothing is replaced with an empty string before binding. Exceptions are not
    ''' caught here, so they reach the caller.
    ''' </summary>
    Function adddate(ByVal d1 As String, ByVal d2 As String)

        Dim cmd As New SqlCommand
        Dim strsql As String = "update tempdate set date1=@date1,date2=@date2 where id=1"

        cmd = New SqlCommand(strsql, objshelper.con)
        cmd.Parameters.AddWithValue("@date1", If(d1, ""))
        cmd.Parameters.AddWithValue("@date2", If(d2, ""))
        cmd.ExecuteNonQuery()

    End Function

#End Region

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Try
            ' Close raises FormClosed, whose handler then disposes the form.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub


End Class
End Namespace
