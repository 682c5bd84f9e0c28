Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Namespace gp
''' <summary>
''' Shows one certificate for printing. The caller sets whichs (fitness, fitness2, sickness,
''' referring, xray or custom) and ID, the certificate's id; a screen that has just saved a new
''' certificate gives only the patient id in Label1, and that patient's latest certificate of the
''' kind is shown. pname is the patient's name, shown in the title.
''' </summary>
Public Class certificate_print
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Public pname As String
    Public whichs As String
    Public ID As String

    Private Sub certificate_print_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub certificate_print_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.KeyCode = Keys.Escape Then Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub certificate_print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If pname <> "" Then Me.Text = "Certificate - " & pname
            ' Medical fitness certificates are kept in certificate2 and custom ones in customcerti;
            ' the other kinds share the certificate table.
            Dim table As String = "certificate"
            If whichs = "fitness2" Then table = "certificate2"
            If whichs = "custom" Then table = "customcerti"
            If objsqlhelper.con.State = ConnectionState.Closed Then
                objsqlhelper.con.Open()
            End If
            If ID = "" Then
                Dim cmdid As New SqlCommand("select max(id) from " & table & " where pid=@pid", objsqlhelper.con)
                cmdid.Parameters.AddWithValue("@pid", Label1.Text)
                ID = Convert.ToString(cmdid.ExecuteScalar())
            End If
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter("select * from " & table & " where id=@id", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@id", ID)
            da.Fill(ds, table)
            da = New SqlDataAdapter("select * from reportheader where page='A4' and username=@username", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            da.Fill(ds, "reportheader")
            da = New SqlDataAdapter("select * from headerimg where username=@username", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            da.Fill(ds, "headerimg")
            da = New SqlDataAdapter("select * from footer where username=@username", objsqlhelper.con)
            da.SelectCommand.Parameters.AddWithValue("@username", MDIMain.lbluname.Text)
            da.Fill(ds, "footer")
            ' Custom certificates have their own layout (customecert.rpt); the files hold no layout
            ' class for the other kinds, so they go through a plain report document.
            Dim rpt As ReportDocument
            If whichs = "custom" Then
                rpt = New customecert
            Else
                rpt = New ReportDocument
            End If
            rpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rpt
            CrystalReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
