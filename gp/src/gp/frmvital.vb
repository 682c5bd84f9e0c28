' A popup form offers preset grids of weight, height, blood pressure, pulse and temperature
' values, and copies the value the user picks into the matching text box of the active MDI child,
' which is cast to OPD. The grids are built once, when the window handle is created. A single
' click copies the value and leaves the popup open, while a double click copies it and closes the
' popup. Blood pressure needs two picks, and the flag, str and str1 fields carry state between the
' clicks. Each button instead asks for a free value through an InputBox.
Namespace gp
Public Class frmvital
    ''' <summary>
    ''' Tracks blood-pressure entry: 0 means the next pressure cell is the first reading, and 1
    ''' means it is the second.
    ''' </summary>
    Public flag As Integer = 0
    ''' <summary>
    ''' First pressure reading, held as three zero-padded digits until the second one arrives.
    ''' </summary>
    Public str As String
    Public str1 As String
    Private Sub frmvital_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dispose()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Building the grids here means the cells exist before any click handler can read them; any
    ''' failure while filling is swallowed, leaving a grid partly built.
    ''' </summary>
    Private Sub frmvital_HandleCreated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        Try
            filldwieght()
            fillheight(1)
            fillpressure()
            fillpulse()
            filltemp()

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Builds 30 columns by 5 rows numbered row by row from 1, so row 0 holds 1 to 30 and the last
    ''' cell holds 150.
    ''' </summary>
    Public Function filldwieght()
        Dim kkk As Integer = 0
        Dim jjj As Integer
        jjj = 0
        For jj As Integer = 0 To 29
            dgvwieght.Columns.Add(jjj, "")
            dgvwieght.Columns(jjj).Width = 29
            jjj = jjj + 1
        Next
        Dim x As Integer = 1

        For ii As Integer = 0 To 4
            dgvwieght.Rows.Add()
            dgvwieght.Rows(ii).Height = 20
            jjj = 0

            For jj As Integer = 0 To 29
                dgvwieght.Rows(ii).Cells(jjj).Value = x
                x = x + 1

                jjj = jjj + 1
            Next
        Next
    End Function
    ''' <summary>
    ''' Same 30 by 5 layout as the weight grid but starting at 31, so the values run from 31 to 180.
    ''' </summary>
    Public Function fillheight(ByVal un As Integer)
        Dim kkk As Integer = 0
        Dim jjj As Integer
        jjj = 0
        For jj As Integer = 0 To 29


            dgvheight.Columns.Add(jjj, "")
            dgvheight.Columns(jjj).Width = 29
            jjj = jjj + 1
        Next
        Dim x As Integer = 31

        For ii As Integer = 0 To 4
            dgvheight.Rows.Add()
            dgvheight.Rows(ii).Height = 20
            jjj = 0

            For jj As Integer = 0 To 29
                dgvheight.Rows(ii).Cells(jjj).Value = x
                x = x + 1

                jjj = jjj + 1
            Next
        Next
    End Function
    ''' <summary>
    ''' Eight rows of 30 cells starting at 31 give 240 values, from 31 to 270, covering both
    ''' pressure readings.
    ''' </summary>
    Public Function fillpressure()
        Dim kkk As Integer = 0
        Dim jjj As Integer
        jjj = 0
        For jj As Integer = 0 To 29
            dgvpressure.Columns.Add(jjj, "")
            dgvpressure.Columns(jjj).Width = 29
            jjj = jjj + 1
        Next
        Dim x As Integer = 31

        For ii As Integer = 0 To 7
            dgvpressure.Rows.Add()
            dgvpressure.Rows(ii).Height = 20
            jjj = 0

            For jj As Integer = 0 To 29
                dgvpressure.Rows(ii).Cells(jjj).Value = x
                x = x + 1

                jjj = jjj + 1
            Next
        Next
    End Function
    ''' <summary>
    ''' Steps by 2 from 2, so the 150 cells run 2, 4 through 300.
    ''' </summary>
    Public Function fillpulse()
        Dim kkk As Integer = 0
        Dim jjj As Integer
        jjj = 0
        For jj As Integer = 0 To 29
            dgvpulse.Columns.Add(jjj, "")
            dgvpulse.Columns(jjj).Width = 29
            jjj = jjj + 1
        Next
        Dim x As Integer = 2

        For ii As Integer = 0 To 4
            dgvpulse.Rows.Add()
            dgvpulse.Rows(ii).Height = 20
            jjj = 0

            For jj As Integer = 0 To 29
                dgvpulse.Rows(ii).Cells(jjj).Value = x
                x = x + 2

                jjj = jjj + 1
            Next
        Next
    End Function
    ''' <summary>
    ''' Uses 18 wider columns by 5 rows of tenths from 97.0, giving 90 values that end at 97 + 89 ×
    ''' 0.1 = 105.9.
    ''' </summary>
    Public Function filltemp()
        Dim kkk As Integer = 0
        Dim jjj As Integer
        jjj = 0
        Dim zz As Double = 0.0
        jjj = 0
        For jj As Integer = 0 To 17
            dgvtemp.Columns.Add(jjj, "")
            dgvtemp.Columns(jjj).Width = 48
            jjj = jjj + 1
        Next
        Dim x As Double = 97

        For ii As Integer = 0 To 4
            dgvtemp.Rows.Add()
            dgvtemp.Rows(ii).Height = 20
            jjj = 0

            For jj As Integer = 0 To 17
                dgvtemp.Rows(ii).Cells(jjj).Value = x

                ' Rounding to one decimal after each step stops binary floating-point error from
                ' building up across 90 additions, so cells show 97.3 rather than a long fraction.
                x = Math.Round(x + 0.1, 1)
                jjj = jjj + 1
            Next
        Next
    End Function

    Private Sub dgvwieght_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvwieght.CellClick
        ' The active MDI child must be an OPD form, or the cast throws; the numeric cell value is
        ' converted to text when it is assigned.
        CType(MDIMain.ActiveMdiChild, OPD).txtweight.Text = dgvwieght.SelectedCells(0).Value
    End Sub

    ''' <summary>
    ''' Copies the same value as a single click, then closes the popup.
    ''' </summary>
    Private Sub dgvwieght_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvwieght.CellDoubleClick
        CType(MDIMain.ActiveMdiChild, OPD).txtweight.Text = dgvwieght.SelectedCells(0).Value

        Close()
    End Sub

    Private Sub dgvheight_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvheight.CellClick
        CType(MDIMain.ActiveMdiChild, OPD).txtheight.Text = dgvheight.SelectedCells(0).Value
    End Sub

    Private Sub dgvheight_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvheight.CellDoubleClick
        CType(MDIMain.ActiveMdiChild, OPD).txtheight.Text = dgvheight.SelectedCells(0).Value

        Close()
    End Sub

    ''' <summary>
    ''' Two clicks make one reading. For example, clicking 120 stores "120" and sets flag to 1;
    ''' clicking 80 then stores "080" and writes "120-080".
    ''' </summary>
    Private Sub dgvpressure_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvpressure.CellClick
        Try
            If flag = 0 Then
                ' The "D3" format pads to three digits, so 80 becomes "080" and both halves keep
                ' the same width.
                str = CType(dgvpressure.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, Integer).ToString("D3")
            End If
            If flag = 1 Then
                str1 = CType(dgvpressure.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, Integer).ToString("D3")
                CType(MDIMain.ActiveMdiChild, OPD).txtpressure.Text = str & "-" & str1
            End If
            ' Mod 2 makes the flag alternate, so a third click starts a new reading.
            flag = (flag + 1) Mod 2
        Catch ex As Exception

        End Try

    End Sub
    Private Sub dgvpressure_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvpressure.CellDoubleClick
        ' A double-click that gave only the first value keeps the popup open for the second.
        If flag = 1 Then Return
        Try
            If flag = 0 Then
                str = CType(dgvpressure.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, Integer).ToString("D3")
            End If
            If flag = 1 Then
                str1 = CType(dgvpressure.Rows(e.RowIndex).Cells(e.ColumnIndex).Value, Integer).ToString("D3")
                CType(MDIMain.ActiveMdiChild, OPD).txtpressure.Text = str & "-" & str1
            End If
            ' The flag is incremented without the Mod 2 wrap that the single-click handler uses.
            flag = flag + 1
        Catch ex As Exception

        End Try

        Close()
    End Sub

    Private Sub dgvpulse_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvpulse.CellClick
        CType(MDIMain.ActiveMdiChild, OPD).txtplus.Text = dgvpulse.SelectedCells(0).Value
    End Sub

    Private Sub dgvpulse_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvpulse.CellDoubleClick
        CType(MDIMain.ActiveMdiChild, OPD).txtplus.Text = dgvpulse.SelectedCells(0).Value
        Close()
    End Sub

    Private Sub dgvtemp_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvtemp.CellClick
        CType(MDIMain.ActiveMdiChild, OPD).txttemprature.Text = dgvtemp.SelectedCells(0).Value

    End Sub

    Private Sub dgvtemp_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvtemp.CellDoubleClick
        CType(MDIMain.ActiveMdiChild, OPD).txttemprature.Text = dgvtemp.SelectedCells(0).Value
        Close()
    End Sub

    Private Sub btnweight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnweight.Click
        Try
            ' InputBox returns an empty string on Cancel, so cancelling clears the weight box.
            CType(MDIMain.ActiveMdiChild, OPD).txtweight.Text = InputBox("Enter weight", "Weight")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnbp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbp.Click
        Try
            ' The typed text goes straight into the pressure box with no "D3" padding and no check
            ' on its format.
            CType(MDIMain.ActiveMdiChild, OPD).txtpressure.Text = InputBox("Enter blood pressure(80-120)", "Blood Pressure")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnheight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnheight.Click
        Try
            CType(MDIMain.ActiveMdiChild, OPD).txtheight.Text = InputBox("Enter Height", "Height")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnpulse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpulse.Click
        Try
            CType(MDIMain.ActiveMdiChild, OPD).txtplus.Text = InputBox("Enter pulse", "Pulse")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Like the other buttons, a failed cast when the active child isn't an OPD form is swallowed
    ''' here, so nothing is written.
    ''' </summary>
    Private Sub btntemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntemp.Click
        Try
            CType(MDIMain.ActiveMdiChild, OPD).txttemprature.Text = InputBox("Enter Temp.", "Temprature")
        Catch ex As Exception

        End Try
    End Sub
End Class
End Namespace
