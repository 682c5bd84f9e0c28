' Declares the fields and native-call hooks for a Windows Forms window whose interface is mostly
' glass-style buttons, plus a timer, radio buttons and a panel. The constructor calls
' InitializeComponent, and the control fields stay Nothing until that call assigns them. Dispose
' releases the designer's component container and then the base form. Win32 functions for window
' activation, synthetic key presses and multimedia commands are declared here for the class's
' other code to call.
Namespace gp
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if releasing the components throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects must
            ' not be touched. Components can be Nothing when no container-owned component was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events with Handles clauses. Friend access
    ''' exposes the controls to the whole assembly.
    ''' </summary>
    Friend WithEvents GlassButton44 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton45 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton46 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton47 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton48 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton49 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton51 As EnhancedGlassButton.GlassButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GlassButton50 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton52 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton53 As EnhancedGlassButton.GlassButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GlassButton54 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton55 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton56 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton57 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton58 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton59 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton60 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton61 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton62 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton63 As EnhancedGlassButton.GlassButton
    Friend WithEvents GlassButton64 As EnhancedGlassButton.GlassButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GlassButton65 As EnhancedGlassButton.GlassButton

    Dim I As Integer

    Public Declare Function SetActiveWindow Lib "user32" (ByVal hwnd As IntPtr) As IntPtr
    ''' <summary>
    ''' Sends a synthetic key event: bVk is the virtual-key code, and dwFlags selects press or
    ''' release.
    ''' </summary>
    Public Declare Sub keybd_event Lib "user32" _
                (ByVal bVk As Byte, ByVal bScan As Byte, _
                 ByVal dwFlags As Integer, ByVal dwExtraInfo As IntPtr)
    ''' <summary>
    ''' The Alias binds the ANSI entry point, so command strings are marshalled as ANSI. The Integer
    ''' result is an MCI error code, where zero means success.
    ''' </summary>
    Public Declare Function mciSendString Lib "winmm.dll" _
    Alias "mciSendStringA" _
    (ByVal lpstrCommand As String, ByVal lpstrReturnString As _
    String, ByVal uReturnLength As Integer, ByVal hwndCallback As IntPtr) As Integer

    ''' <summary>
    ''' Control fields are Nothing until InitializeComponent runs, so it must come first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
