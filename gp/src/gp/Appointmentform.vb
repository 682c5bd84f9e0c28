Namespace gp
''' <summary>
''' The appointment booking screen under the name Todayspatient's "Set for Appointment" button
''' (hidden in its designer) fills: Appointment_New, with the gender buttons and birth-date picker
''' that button writes mapped onto Appointment_New's gender box and picker.
''' </summary>
Public Class Appointmentform
    Inherits Appointment_New
    Friend WithEvents rbtnmale As New RadioButton
    Friend WithEvents rbtnfmale As New RadioButton

    Friend ReadOnly Property dtpbirthdt1() As DateTimePicker
        Get
            Return dtpbirthdt
        End Get
    End Property

    Private Sub gender_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnmale.CheckedChanged, rbtnfmale.CheckedChanged
        If rbtnmale.Checked Then cmbgender.Text = "MALE"
        If rbtnfmale.Checked Then cmbgender.Text = "FEMALE"
    End Sub
End Class
End Namespace
