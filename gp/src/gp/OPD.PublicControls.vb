' Declares public WithEvents fields for a Windows Forms form: a tab control, two tab pages, a
' picture box and a date picker, so methods can bind their events through Handles clauses.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Imports System.ServiceProcess
Imports HardwareMotherboardID
Imports System.Windows.Forms.DataVisualization.Charting
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.[Shared]
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Imports System.Data.SqlTypes


Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Being Public, these controls can also be read or changed by code outside the form.
    ''' </summary>
    Public WithEvents TabControl1 As System.Windows.Forms.TabControl
    Public WithEvents TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents TabPager As System.Windows.Forms.TabPage
    Public WithEvents pboxvaccine As System.Windows.Forms.PictureBox
    Public WithEvents dtpbirthdt As System.Windows.Forms.DateTimePicker

End Class
End Namespace
