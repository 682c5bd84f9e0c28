' Lists patient names in a combo box with an extra "All" entry, and shows a Crystal report of
' patient records in a viewer. Loading the form fills the combo and draws the report for every
' patient. Each later selection redraws it with either all rows ordered by id or only rows whose
' name matches the choice. The typed dataset and report object are fields reused on every refresh.
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Drawing.Text.PrivateFontCollection
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine
Imports gp.vellenix.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports gp.vellenix.Utility

Namespace gp
Public Class frmpatientdetails

#Region "Variable Declaration"
    Private objshelper As New SqlHelper
    ''' <summary>
    ''' Reused on every refresh, so fillreport clears it first to keep rows from an earlier
    ''' selection from piling up.
    ''' </summary>
    Private ds As New gpDataSet1
    Private rpt As New Patientdetails

#End Region
    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load


    End Sub
    Private Sub frmpatientdetails_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmpatientdetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            patientcmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
            patientcmb.AutoCompleteSource = AutoCompleteSource.ListItems
            Dim SqlAd As New SqlDataAdapter
            Dim ds2 As New DataSet
            patientcmb.Items.Clear()
            SqlAd = New SqlDataAdapter("Select patientname from patientmast", objshelper.con)
            ds2.Clear()
            SqlAd.Fill(ds2)

            ' Added before the names so it is the first item, and it matches the literal that
            ' fillreport tests to select every row.
            patientcmb.Items.Add("All")
            Dim i As Integer
            For i = 0 To ds2.Tables(0).Rows.Count - 1

                patientcmb.Items.Add(ds2.Tables(0).Rows(i).Item("Patientname"))

            Next
            patientcmb.Text = "All"
            fillreport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Public Function fillreport()
        Try
            ds.Clear()
            Dim sqladap As New SqlDataAdapter
            If patientcmb.Text = "All" Then
                sqladap = New SqlDataAdapter("Select * from patientmast order by id", objshelper.con)
            Else
                sqladap = New SqlDataAdapter("Select * from patientmast where patientname=@patientname", objshelper.con)
                ' The chosen text is bound as a parameter, so only exact name matches are
                ' returned.
                sqladap.SelectCommand.Parameters.AddWithValue("@patientname", patientcmb.Text)
            End If

            ' Filling the named typed table gives the report's fields the columns they are bound
            ' to.
            sqladap.Fill(ds.Tables("Patientmast"))
            rpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.RefreshReport()

        Catch ex As Exception
        End Try
    End Function

    Private Sub patientcmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles patientcmb.SelectedIndexChanged
        Try
            Call fillreport()
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
