Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Namespace gp
''' <summary>
''' Previews the report header, header and footer pictures and margins of the user and page chosen
''' on the settings screen's margin tab (the logged-in user and A4 when that screen is not open).
''' Margins are kept in inches and Crystal's are in twips, 1440 to the inch.
''' </summary>
Public Class Reportheaderpreview
    ''' <summary>
    ''' Previews how the report header, header picture and footer look for one user and page size.
    ''' Load starts from the logged-in user and A4, and lets an open Setting form override both. It
    ''' fills three named tables into one DataSet for the preview report, then applies that user's
    ''' stored margins before showing the report in the viewer.
    ''' </summary>
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Dim rpt As New preview

    Private Sub Reportheaderpreview_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Reportheaderpreview_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub Reportheaderpreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim user As String = MDIMain.lbluname.Text
            Dim page As String = "A4"
            For Each f As Form In Application.OpenForms
                If TypeOf f Is Setting Then
                    ' The user name is trimmed here but the page text is not, so the page box must
                    ' hold the page exactly as stored.
                    If CType(f, Setting).ComboBoxUserMargin.Text <> "" Then user = CType(f, Setting).ComboBoxUserMargin.Text.Trim
                    If CType(f, Setting).cmbpage.Text <> "" Then page = CType(f, Setting).cmbpage.Text
                End If
            Next
            Me.Text = "Report Header Preview - " & user & " " & page
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter("select * from reportheader where page=@page and username=@username", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@page", page)
            da.SelectCommand.Parameters.AddWithValue("@username", user)
            ' Each Fill names its table, and these names are how the report's reportheader,
            ' headerimg and footer tables receive their rows.
            da.Fill(ds, "reportheader")
            da = New SqlDataAdapter("select * from headerimg where username=@username", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", user)
            da.Fill(ds, "headerimg")
            da = New SqlDataAdapter("select * from footer where username=@username", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", user)
            da.Fill(ds, "footer")
            rpt.SetDataSource(ds)
            ' Without a reportheader row, the report keeps the margins of its own layout.
            If ds.Tables("reportheader").Rows.Count > 0 Then
                Dim r As DataRow = ds.Tables("reportheader").Rows(0)
                Dim pm As New PageMargins
                ' Stored margins are inches, and times 1440 gives twips, so 0.75 becomes 1080. Val
                ' returns 0 for empty or non-numeric text, giving a zero margin.
                pm.topMargin = Val(r("topm").ToString) * 1440
                pm.bottomMargin = Val(r("bottomm").ToString) * 1440
                pm.leftMargin = Val(r("leftm").ToString) * 1440
                pm.rightMargin = Val(r("rightm").ToString) * 1440
                rpt.PrintOptions.ApplyPageMargins(pm)
            End If
            ' The source is set after the margins so the viewer renders the report with them.
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
