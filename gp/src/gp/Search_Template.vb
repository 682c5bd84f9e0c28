' A search form lists either saved patient certificates or blank certificate templates, depending
' on whichfr, which the caller sets before the form loads. Load calls searchtemp to fill the grid.
' A double-click copies the chosen row into frmMain's editor fields and then closes the form.
' Paint draws a gradient background whose end colour is read from the database.
Imports System.Data.SqlClient
Namespace gp
Public Class Search_Template
    Dim objshelper As New vellenix.Data.SqlHelper
    ''' <summary>
    ''' The value "cer" selects the customcerti table, and any other value, including Nothing,
    ''' selects certificatetemp. The same test in the double-click handler decides how the grid
    ''' columns are read.
    ''' </summary>
    Public whichfr As String
    Private Sub Search_Template_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub Search_Template_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            searchtemp()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Search_Template_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            Try
                Dim myRect As Rectangle
                Dim myBrush As Brush
                myRect = New Rectangle(0, 0, Me.Width, Me.Height)
                ' The gradient's end colour is an ARGB integer stored in the language column of
                ' the setting row with id 2. If that read or conversion fails, the exception is
                ' swallowed and the background stays unpainted.
                myBrush = New System.Drawing.Drawing2D.LinearGradientBrush(myRect, System.Drawing.Color.Beige, System.Drawing.Color.FromArgb(CInt(objshelper.getdata("Select language from setting where id=2", "language", 0, 0))), System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)
                e.Graphics.FillRectangle(myBrush, myRect)
                myBrush.Dispose()
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Loads the whole table into the grid and labels the columns by position. If a table's column
    ''' order changes, both the headers and the double-click mapping become wrong.
    ''' </summary>
    Public Function searchtemp()

        If whichfr = "cer" Then
            Try
                Dim dap As New SqlDataAdapter
                Dim ds As New DataSet
                dap = New SqlDataAdapter("Select * from customcerti", objshelper.con)
                ds.Clear()
                dap.Fill(ds)
                dgvtemplate.DataSource = ds.Tables(0)
                ' Columns 0 and 3 are hidden but are still read on double-click: column 3 holds
                ' the RTF body, and column 0 is copied to pid.
                dgvtemplate.Columns(0).Visible = False
                dgvtemplate.Columns(1).HeaderText = "Patient Name"
                dgvtemplate.Columns(2).HeaderText = "Certificate Date"
                dgvtemplate.Columns(3).Visible = False
                dgvtemplate.Columns(4).HeaderText = "Certificate Name"
                dgvtemplate.Columns(5).HeaderText = "Patient ID"

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Else
            Try
                Dim dap As New SqlDataAdapter
                Dim ds As New DataSet
                dap = New SqlDataAdapter("Select * from certificatetemp", objshelper.con)
                ds.Clear()
                dap.Fill(ds)

                dgvtemplate.DataSource = ds.Tables(0)
                dgvtemplate.Columns(0).HeaderText = "Certificate Name"
                ' Column 1 holds the template's RTF. It is hidden here but loaded into the editor
                ' on double-click.
                dgvtemplate.Columns(1).Visible = False
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If

    End Function


    ''' <summary>
    ''' Reads CurrentRow rather than e.RowIndex. Any failure, such as an empty grid or a null cell,
    ''' is shown in a message box and the form stays open.
    ''' </summary>
    Private Sub dgvtemplate_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvtemplate.CellDoubleClick
        Try
            If whichfr = "cer" Then
                frmMain.rtbDoc.Rtf = dgvtemplate.CurrentRow.Cells(3).Value()
                frmMain.ComboBoxEx1.Text = dgvtemplate.CurrentRow.Cells(1).Value()
                frmMain.DateTimePicker1.Text = dgvtemplate.CurrentRow.Cells(2).Value()
                frmMain.pid.Text = dgvtemplate.CurrentRow.Cells(0).Value()
                frmMain.lblpid.Text = dgvtemplate.CurrentRow.Cells(5).Value()
                frmMain.currentFile = dgvtemplate.CurrentRow.Cells(4).Value
                Me.Close()
            Else
                frmMain.rtbDoc.Rtf = dgvtemplate.CurrentRow.Cells(1).Value()
                ' In template mode, the template name becomes the main form's title, its
                ' currentFile and the text of Label3.
                frmMain.Text = dgvtemplate.CurrentRow.Cells(0).Value()
                frmMain.currentFile = dgvtemplate.CurrentRow.Cells(0).Value
                frmMain.Label3.Text = dgvtemplate.CurrentRow.Cells(0).Value()
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
