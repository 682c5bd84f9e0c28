' Lists the stored certificates of one patient in a grid, and opens the matching print form when a
' row's button column is clicked. The caller sets pid before showing the form. Load then reads
' four tables filtered by that pid and appends their rows in a fixed order: certificate,
' certificate2, customcerti, deathcertificate. Each grid row keeps a type label and the source row
' id, and the click handler reads these two cells back to choose the print form and the record to
' show. Escape closes the form, and closing disposes it.
Imports System.Data
Imports System.Data.SqlClient
Imports gp.vellenix.Data
Namespace gp
Public Class FormCertiicateList
    ''' <summary>
    ''' Supplies the connection that all four queries in Load share.
    ''' </summary>
    Dim objsqlhelper As New SqlHelper
    ''' <summary>
    ''' Patient key that filters all four queries; it must be set before the form loads, because
    ''' Load reads it only once.
    ''' </summary>
    Public pid As String
    Private Sub FormCertiicateList_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Escape closes the form, which then runs the FormClosed handler and disposes it.
    ''' </summary>
    Private Sub FormCertiicateList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any exception stops the filling silently, so the grid keeps whatever rows were added before
    ''' the query that failed.
    ''' </summary>
    Private Sub FormCertiicateList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The connection is opened only when it is closed, because opening an already open
            ' SqlConnection throws.
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()

            Dim Sdaselvaccin As New SqlDataAdapter
            Dim Dtsetselvaccin As New DataSet

            Sdaselvaccin = New SqlDataAdapter("Select * from certificate where pid=@pid", objsqlhelper.con)
            ' A null pid is sent as an empty string, so the parameter always carries a value.
            Sdaselvaccin.SelectCommand.Parameters.AddWithValue("@pid", If(pid, ""))
            Dtsetselvaccin.Clear()
            Sdaselvaccin.Fill(Dtsetselvaccin)

            Dim i, j, k, l, m As Integer
            i = 0
            If Dtsetselvaccin.Tables(0).Rows.Count > 0 Then
                ' Grid row index equals source row index here only while the grid starts empty.
                ' When the loop ends, VB leaves i at Rows.Count, and the later blocks use that as
                ' their starting offset.
                For i = 0 To (Dtsetselvaccin.Tables(0).Rows.Count - 1)
                    dgvcertificates.Rows.Add()
                    dgvcertificates.Rows(i).Cells("certitype").Value = Dtsetselvaccin.Tables(0).Rows(i).Item("type")
                    ' Referring certificates take their date from fromdate, and every other type
                    ' in this table uses certificatedate. The type text is copied unchanged so the
                    ' click handler can match it.
                    If Dtsetselvaccin.Tables(0).Rows(i).Item("type") = "Referring" Then
                        dgvcertificates.Rows(i).Cells("certidate").Value = Dtsetselvaccin.Tables(0).Rows(i).Item("fromdate")
                    Else

                        dgvcertificates.Rows(i).Cells("certidate").Value = Dtsetselvaccin.Tables(0).Rows(i).Item("certificatedate")
                    End If

                    dgvcertificates.Rows(i).Cells("dr").Value = Dtsetselvaccin.Tables(0).Rows(i).Item("drname")
                    dgvcertificates.Rows(i).Cells("certiid").Value = Dtsetselvaccin.Tables(0).Rows(i).Item("id")

                Next
            End If

            Sdaselvaccin.Dispose()
            Dtsetselvaccin.Dispose()


            Dim Sda2 As New SqlDataAdapter
            Dim Dtset2 As New DataSet

            Sda2 = New SqlDataAdapter("Select * from certificate2 where pid=@pid", objsqlhelper.con)
            Sda2.SelectCommand.Parameters.AddWithValue("@pid", If(pid, ""))
            Dtset2.Clear()
            Sda2.Fill(Dtset2)


            k = 0
            If Dtset2.Tables(0).Rows.Count > 0 Then
                For k = 0 To (Dtset2.Tables(0).Rows.Count - 1)
                    dgvcertificates.Rows.Add()
                    ' Rows are written at k + i. For example, with 3 certificate rows i is 3, so
                    ' two certificate2 rows land in grid rows 3 and 4, and k ends at 2.
                    dgvcertificates.Rows(k + i).Cells("certitype").Value = "MedicalFitness"

                    dgvcertificates.Rows(k + i).Cells("certidate").Value = Dtset2.Tables(0).Rows(k).Item("cdate")

                    dgvcertificates.Rows(k + i).Cells("dr").Value = Dtset2.Tables(0).Rows(k).Item("doctor")
                    dgvcertificates.Rows(k + i).Cells("certiid").Value = Dtset2.Tables(0).Rows(k).Item("id")

                Next
            End If

            Dtset2.Dispose()
            Sda2.Dispose()

            Dim Sdacustom As New SqlDataAdapter
            Dim Dtsetcustom As New DataSet

            Sdacustom = New SqlDataAdapter("Select * from customcerti where pid=@pid", objsqlhelper.con)
            Sdacustom.SelectCommand.Parameters.AddWithValue("@pid", If(pid, ""))
            Dtsetcustom.Clear()
            Sdacustom.Fill(Dtsetcustom)


            l = 0
            If Dtsetcustom.Tables(0).Rows.Count > 0 Then
                For l = 0 To (Dtsetcustom.Tables(0).Rows.Count - 1)
                    dgvcertificates.Rows.Add()
                    ' The offset l + k + i is the total of both earlier tables. A table with no
                    ' rows skips its loop and leaves its counter at 0, so it adds nothing to the
                    ' offset.
                    dgvcertificates.Rows(l + k + i).Cells("certitype").Value = "Custom"

                    dgvcertificates.Rows(l + k + i).Cells("certidate").Value = Dtsetcustom.Tables(0).Rows(l).Item("cdate")

                    ' No doctor column is read for custom certificates, so this cell is left
                    ' blank.
                    dgvcertificates.Rows(l + k + i).Cells("dr").Value = ""
                    dgvcertificates.Rows(l + k + i).Cells("certiid").Value = Dtsetcustom.Tables(0).Rows(l).Item("id")

                Next
            End If

            Dtsetcustom.Dispose()
            Sdacustom.Dispose()


            Dim Sdadeath As New SqlDataAdapter
            Dim Dtsetdeath As New DataSet

            Sdadeath = New SqlDataAdapter("Select * from deathcertificate where pid=@pid", objsqlhelper.con)
            Sdadeath.SelectCommand.Parameters.AddWithValue("@pid", If(pid, ""))
            Dtsetdeath.Clear()
            Sdadeath.Fill(Dtsetdeath)


            m = 0
            If Dtsetdeath.Tables(0).Rows.Count > 0 Then
                For m = 0 To (Dtsetdeath.Tables(0).Rows.Count - 1)
                    dgvcertificates.Rows.Add()
                    ' This continues the running offset. With 3, 2 and 1 rows in the earlier
                    ' tables, the first death row goes to grid row 6.
                    dgvcertificates.Rows(l + k + i + m).Cells("certitype").Value = "Death"

                    dgvcertificates.Rows(l + k + i + m).Cells("certidate").Value = Dtsetdeath.Tables(0).Rows(m).Item("deathdate")

                    dgvcertificates.Rows(l + k + i + m).Cells("dr").Value = Dtsetdeath.Tables(0).Rows(m).Item("doctor")
                    dgvcertificates.Rows(l + k + i + m).Cells("certiid").Value = Dtsetdeath.Tables(0).Rows(m).Item("id")

                Next
            End If

            Dtsetdeath.Dispose()
            Sdadeath.Dispose()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dgvcertificates_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvcertificates.CellClick
        Try


            ' Only clicks on column index 4 of a data row take effect; RowIndex is -1 for the
            ' header row.
            If e.ColumnIndex = 4 AndAlso e.RowIndex >= 0 Then

                ' Dispatches on the type label that Load stored. Fitness, Sickness and xray can
                ' only come from the type column of the certificate table. A label that matches
                ' none of these branches does nothing.
                If dgvcertificates.CurrentRow.Cells("certitype").Value = "Fitness" Then
                    certificate_print.pname = summaryall.sumpatientname
                    certificate_print.whichs = "fitness"
                    certificate_print.ID = dgvcertificates.CurrentRow.Cells("certiid").Value
                    certificate_print.ShowDialog()
                ElseIf dgvcertificates.CurrentRow.Cells("certitype").Value = "MedicalFitness" Then
                    certificate_print.pname = summaryall.sumpatientname
                    certificate_print.whichs = "fitness2"
                    certificate_print.ID = dgvcertificates.CurrentRow.Cells("certiid").Value
                    certificate_print.ShowDialog()

                ElseIf dgvcertificates.CurrentRow.Cells("certitype").Value = "Sickness" Then
                    certificate_print.pname = summaryall.sumpatientname
                    certificate_print.whichs = "sickness"
                    certificate_print.ID = dgvcertificates.CurrentRow.Cells("certiid").Value
                    certificate_print.ShowDialog()

                ElseIf dgvcertificates.CurrentRow.Cells("certitype").Value = "Referring" Then
                    certificate_print.pname = summaryall.sumpatientname
                    certificate_print.whichs = "referring"
                    certificate_print.ID = dgvcertificates.CurrentRow.Cells("certiid").Value
                    certificate_print.ShowDialog()

                ElseIf dgvcertificates.CurrentRow.Cells("certitype").Value = "xray" Then
                    certificate_print.pname = summaryall.sumpatientname
                    certificate_print.whichs = "xray"
                    certificate_print.ID = dgvcertificates.CurrentRow.Cells("certiid").Value
                    certificate_print.ShowDialog()

                ElseIf dgvcertificates.CurrentRow.Cells("certitype").Value = "Custom" Then
                    ' Unlike the other certificate_print branches, this one does not assign pname.
                    certificate_print.whichs = "custom"
                    certificate_print.ID = dgvcertificates.CurrentRow.Cells("certiid").Value
                    certificate_print.ShowDialog()


                ElseIf dgvcertificates.CurrentRow.Cells("certitype").Value = "Death" Then

                    ' Death records open a separate print form keyed by deathid instead of using
                    ' certificate_print.
                    Deathcertificateprint.deathid = dgvcertificates.CurrentRow.Cells("certiid").Value
                    Deathcertificateprint.ShowDialog()

                End If

            End If


        Catch ex As Exception
            ' Unlike Load, this handler shows its errors to the user.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
