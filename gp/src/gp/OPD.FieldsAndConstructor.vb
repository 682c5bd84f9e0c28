' Holds the form's shared state (a SQL helper, a typed dataset with its adapter, SQL text buffers,
' a combo-box grid column and a permission checker) and builds and tears down the form.
Imports System.Data.SqlClient
Imports gp.vellenix.Data
Namespace gp
Partial Public Class OPD
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim objsqlhelper As New SqlHelper
    Dim sql As String = String.Empty
    Dim sql1 As String = String.Empty

    Public myDS As New gpDataSet
    Public myDA As New SqlDataAdapter

    Public editable As Boolean = False
    Public precount As Integer = 0

    Public NewColumn As New DataGridViewComboBoxColumn
    Private permissions As New PermissionCheck

    Public pp As Integer = 0

    Public whichlauguage As String = "Gujarati"

    Dim table As New DataTable("table")

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on an explicit dispose and only when it
        ' exists, so finalization never touches managed objects.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs in every case.
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
