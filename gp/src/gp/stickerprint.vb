Imports System.Data.SqlClient
Namespace gp
''' <summary>
''' The patient sticker sheet. The patient is the one of the open registration screen; tempsticker
''' holds that patient's id for the report. j1 picks the sheet: 0 is the 6x2 sheet whose ticked
''' positions are the multisticker row, 1 the 8x3 sheet whose positions multisticker1 hands over in
''' sheet (table multisticker1, s1 to s24). The sticker sheet callers print stickerrpt directly.
''' </summary>
Public Class stickerprint
    Dim objsqlhelper As New vellenix.Data.SqlHelper
    Public stickerrpt As New stickercrystal
    Public j1 As Integer
    Public sheet As DataTable

    Private Sub stickerprint_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Public Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        Try
            If objsqlhelper.con.State = ConnectionState.Closed Then objsqlhelper.con.Open()
            Dim pid As String = ""
            For Each f As Form In Application.OpenForms
                If TypeOf f Is PatientReg Then pid = CType(f, PatientReg).txtpatientid.Text
            Next
            Dim cmd As New SqlCommand("delete from tempsticker", objsqlhelper.con)
            cmd.ExecuteNonQuery()
            cmd = New SqlCommand("insert into tempsticker (id) values (@id)", objsqlhelper.con)
            cmd.Parameters.AddWithValue("@id", Val(pid))
            cmd.ExecuteNonQuery()
            Dim ds As New DataSet
            Dim da As New SqlDataAdapter("select * from PatientMast where ID in (select id from tempsticker)", objsqlhelper.con)
            da.Fill(ds, "PatientMast")
            da = New SqlDataAdapter("select * from tempsticker", objsqlhelper.con)
            da.Fill(ds, "tempsticker")
            If j1 = 1 AndAlso sheet IsNot Nothing Then
                ds.Tables.Add(sheet.Copy())
            Else
                da = New SqlDataAdapter("select * from multisticker where id=1", objsqlhelper.con)
                da.Fill(ds, "multisticker")
            End If
            stickerrpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = stickerrpt
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
