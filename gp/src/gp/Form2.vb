' Runs a trial-period check when the form loads and decides whether LOGIN opens as registered, as
' trial, or not at all. Form1_Load reads an install date and registration values from a subkey
' under HKLM\Software, writes the date on first run when CreateKeys is set, decrypts it with key,
' counts days used and draws two bars through FillBar. It writes Enable=1 to lock out when the
' trial is over or the clock is behind the stored date. It sets FullVersion when the stored user
' values match each other and the encrypted motherboard ID. Timer1_Tick then acts on InTrial and
' FullVersion, so the load handler must run first.
Imports Microsoft.Win32
Namespace gp
Public Class Form2

#Region " Classes "

    ''' <summary>
    ''' Day, month and year stay strings so that each can be swapped for its encrypted hex text
    ''' before it is written to the registry.
    ''' </summary>
    Public Structure CurrentDate

        Public Day As String

        Public Month As String

        Public Year As String

    End Structure
#End Region
#Region " Declarations "
    ''' <summary>
    ''' Any exception from showing LOGIN or closing this form is swallowed, so a failure leaves this
    ''' form open.
    ''' </summary>
    Public Sub LoadProgramUnreg(ByVal DaysUsed As String)

        Try
            LOGIN.Show()
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each Insert works on the already-lengthened string, so a 16-character serial becomes four,
    ''' three, three and six characters joined by dashes. The serial needs at least 10 characters,
    ''' or the third Insert throws.
    ''' </summary>
    Public Sub LoadProgramReg(ByVal UserName As String, ByVal SerialNumber As String)
        SerialNumber = SerialNumber.Insert(4, "-")
        SerialNumber = SerialNumber.Insert(8, "-")
        SerialNumber = SerialNumber.Insert(12, "-")
        LOGIN.Show()
        Me.Close()
    End Sub

#End Region

    ' Variables
    Dim objshelper As vellenix.Data.SqlHelper = New vellenix.Data.SqlHelper
    ''' <summary>
    ''' Field initializers run in declaration order, so authcode must be set here before key is
    ''' built from it below.
    ''' </summary>
    Public authcode As String = objshelper.getmacid()
#Region " MEMBER VARIABLES "

    ''' <summary>
    ''' With TrialPeriod at 0, every day count takes an expired branch in FillBar, so the division
    ''' there is never by zero.
    ''' </summary>
    Public TrialPeriod As Integer = 30


    Public BuyNowURL As String = "http://www.vendor.example"

    ''' <summary>
    ''' The same subkey under HKLM\Software holds the date values, the registration values and
    ''' Enable.
    ''' </summary>
    Public RegSubKeyName As String = "gpplus"

    Dim key As New gp.Encryption.Data(authcode)

    ''' <summary>
    ''' When true, Timer1_Tick passes a trial user straight on to LOGIN.
    ''' </summary>
    Public SilentStart As Boolean = False

    Public SupportMe As Boolean = True

    ''' <summary>
    ''' When false, a missing date value counts as tampering and the program exits instead of
    ''' writing a new date.
    ''' </summary>
    Public CreateKeys As Boolean = True

    ''' <summary>
    ''' Must match between writing and reading, because the load handler decrypts the three date
    ''' values only when this is set.
    ''' </summary>
    Public EncryptKeys As Boolean = True


    'Progress Bar
    Public ProgressBarStartingX As Integer = 8

    Public ProgressBarStartingY As Integer = 120

    ''' <summary>
    ''' FillBar splits this full width between the used bar and the remaining bar in proportion to
    ''' the days used.
    ''' </summary>
    Public ProgressBarWidth As Integer = 624

    Public ProgressBarHeight As Integer = 32


#End Region

#Region " PROCEDURES & FUNCTIONS "

    ''' <summary>
    ''' Needs write access to HKLM. The empty Catch means a failed write leaves no date, and the
    ''' next load treats the install as new again.
    ''' </summary>
    Public Sub CreateRegKeys()
        ' Creates the Trial period registry keys

        Try

            Dim RegKeys As CurrentDate

            RegKeys.Day = CStr(System.DateTime.Now.Day)

            RegKeys.Month = CStr(System.DateTime.Now.Month)

            RegKeys.Year = CStr(System.DateTime.Now.Year)


            If EncryptKeys Then

                RegKeys.Day = CStr(Encrypt((RegKeys.Day)))

                RegKeys.Month = CStr(Encrypt((RegKeys.Month)))

                RegKeys.Year = CStr(Encrypt((RegKeys.Year)))

            End If

            ' CreateSubKey opens the subkey if it already exists, so a rerun overwrites the three
            ' values with today's date.
            Dim TrialPeriodText As RegistryKey = Registry.LocalMachine.OpenSubKey("Software", True)
            TrialPeriodText = TrialPeriodText.CreateSubKey(RegSubKeyName)
            TrialPeriodText.SetValue("UserSettings", RegKeys.Day)

            TrialPeriodText.SetValue("operatingsystem", RegKeys.Month)
            TrialPeriodText.SetValue("GUID", RegKeys.Year)

            TrialPeriodText.Close()

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' DateDiff counts whole calendar days from the stored date to now. A date in the future gives
    ''' a negative count.
    ''' </summary>
    Public Function DiffDate(ByVal OrigDay As String, ByVal OrigMonth As String, ByVal OrigYear As String)

        Try

            ' CDate parses the "day-month-year" text by the current culture's rules, so the order
            ' of day and month depends on the machine's settings.
            Dim FormattedStart As Object = OrigDay & "-" & OrigMonth & "-" & OrigYear

            Return DateDiff(DateInterval.Day, CDate(FormattedStart), DateTime.Now)

        Catch
            ' A value that cannot be parsed counts as zero days used, which leaves the full trial.
            Return 0
        End Try


    End Function

#Region " Encryption "

    ''' <summary>
    ''' The key comes from authcode, so the values it writes decrypt only with the same authcode.
    ''' </summary>
    Public Function Encrypt(ByVal text As String)
        Dim sym As New Encryption.Symmetric(gp.Encryption.Symmetric.Provider.Rijndael, True)
        Dim symData As Encryption.Data = sym.Encrypt(New Encryption.Data(text), key)
        Return symData.ToHex

    End Function

    ''' <summary>
    ''' On any failure, the function falls through and returns Nothing, which the caller's CStr
    ''' turns into "".
    ''' </summary>
    Public Function Decrypt(ByVal hexstream As String)

        Try
            Dim sym As New gp.Encryption.Symmetric(gp.Encryption.Symmetric.Provider.Rijndael, True)
            Dim enc As New gp.Encryption.Data
            enc.Hex = hexstream
            Dim dec As gp.Encryption.Data = sym.Decrypt(enc, key)
            Return dec.ToString
        Catch
        End Try

    End Function

    ''' <summary>
    ''' This uses register.skey rather than key, so registration values do not depend on authcode.
    ''' </summary>
    Public Function DecryptU(ByVal hexstream As String)

        Try
            Dim obj As New register 'this object obj will hold the seed in it 
            Dim sym As New gp.Encryption.Symmetric(gp.Encryption.Symmetric.Provider.Rijndael, True)
            Dim enc As New gp.Encryption.Data
            enc.Hex = hexstream
            Dim dec As gp.Encryption.Data = sym.Decrypt(enc, obj.skey) 'here this object obj will pass seed in skey
            Return dec.ToString
        Catch
        End Try

    End Function
    Public Function EncryptU(ByVal text As String)
        Dim obj As New register 'this object obj will hold the seed in it 
        Dim sym As New gp.Encryption.Symmetric(gp.Encryption.Symmetric.Provider.Rijndael, True)
        Dim symData As gp.Encryption.Data = sym.Encrypt(New gp.Encryption.Data(text), obj.skey) 'here this object obj will pass seed in skey
        Return symData.ToHex

    End Function
#End Region

#Region " Progress Bar "

    ''' <summary>
    ''' For example, with 30 total days and 10 used, the remaining bar is 624 - 20.8*10 = 416 wide
    ''' and the used bar is 208 wide.
    ''' </summary>
    Public Sub FillBar(ByVal DaysUsed As Integer, ByVal TotalDays As Integer)
        ' This subroutine allows the programmer to show the user how much time is left before his/her trial expires.


        If TotalDays < 0 Then

            MsgBox("An error has occurred!" & vbCr & vbCr & "The author has alloted you a trial period less than zero days, which is impossible. " & "Please contact the author and tell him/her of this error.")

            Application.Exit()

        End If

        ' Both expired branches stretch the used bar to full width and hide the remaining bar. The
        ' load handler later reads that hidden state.
        If DaysUsed > TotalDays Then

            Me.Show()
            TrialText.Text = "Your trial has expired!"
            UsedTrialBar.Size = New System.Drawing.Size(ProgressBarWidth, ProgressBarHeight)
            UsedTrialBar.Location = New System.Drawing.Point(ProgressBarStartingX, ProgressBarStartingY)
            TrialPeriodDisplay.Visible = False
            Exit Sub

        End If

        If DaysUsed = TotalDays Then

            ' When there are no days left...

            Me.Show()
            TrialText.Text = "Your trial has expired!"
            UsedTrialBar.Size = New System.Drawing.Size(ProgressBarWidth, ProgressBarHeight)
            UsedTrialBar.Location = New System.Drawing.Point(ProgressBarStartingX, ProgressBarStartingY)
            TrialPeriodDisplay.Visible = False
            Exit Sub

        End If

        Dim PercentageLeft As Object = DaysUsed / TotalDays

        TrialPeriodDisplay.Size = New System.Drawing.Size(ProgressBarWidth - (ProgressBarWidth / TotalDays) * DaysUsed, ProgressBarHeight)
        'TrialText = Days left
        TrialText.Text = "You have " & CStr(TotalDays - DaysUsed) & " days remaining in your free trial period."
        UsedTrialBar.Size = New System.Drawing.Size((ProgressBarWidth) / TotalDays * DaysUsed, ProgressBarHeight)

        ' The used bar starts where the remaining bar ends: 8 + 416 = 424 in the 10-of-30 example.
        UsedTrialBar.Location = New System.Drawing.Point(ProgressBarStartingX + (ProgressBarWidth - (ProgressBarWidth / TotalDays * DaysUsed)), ProgressBarStartingY)

    End Sub

#End Region

#End Region


#Region " System "

    Public hash As New gp.Encryption.Hash(gp.Encryption.Hash.Provider.SHA512)

    ''' <summary>
    ''' Set to False by expiry, a clock rollback, Enable=1 or a valid registration. Timer1_Tick
    ''' reads it.
    ''' </summary>
    Public InTrial As Boolean = True

    Public FullVersion As Boolean = False

    ''' <summary>
    ''' Holds DiffDate's day count as text. It is passed on, not parsed again.
    ''' </summary>
    Public UsedTrialDays As String = ""
    Public RN As Object = ""
    Public RC As Object = ""

    Private Sub Form2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' The order matters: read the values, create them if missing, decrypt, count days, check for
    ''' lockout, then check registration, which can undo InTrial and clear Enable.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim flag As Boolean = True
        Try

            Label2.Text = authcode
        Catch ex As Exception

        End Try


        Dim SettingsKey As RegistryKey = Registry.LocalMachine.OpenSubKey("Software", True)
        SettingsKey = SettingsKey.CreateSubKey(RegSubKeyName)
        ' The first open creates the subkey if needed. This reopen is read-only, so a missing
        ' value reads as "" instead of throwing.
        SettingsKey = Registry.LocalMachine.OpenSubKey("Software\\" + RegSubKeyName)
        Dim Key_value As String = SettingsKey.GetValue("UserSettings", "").ToString
        Dim COS As String = SettingsKey.GetValue("operatingsystem", "").ToString
        Dim GUID As String = SettingsKey.GetValue("GUID", "").ToString
        Dim USERID As String = SettingsKey.GetValue("USERID", "").ToString
        Dim LOCALPATH As String = SettingsKey.GetValue("LOCALPATH", "").ToString
        Dim CompID As String = SettingsKey.GetValue("CompID", "").ToString
        Dim Enable As String = SettingsKey.GetValue("Enable", "").ToString

        SettingsKey.Close()
        If CreateKeys = False Then

            If Key_value = "" Then

                MsgBox("The registration information has been tampered with, and the program has been shut down.", MsgBoxStyle.Critical, "Tamper Error!")

                Application.Exit()

                Exit Sub

            End If

        ElseIf CreateKeys = flag Then

            If Key_value = "" Then

                ' The locals still hold the values read above, not the ones just written.
                CreateRegKeys()

            End If

        End If

        If EncryptKeys = True Then

            Key_value = CStr(Decrypt((Key_value)))

            COS = CStr(Decrypt((COS)))

            GUID = CStr(Decrypt((GUID)))

        End If
        UsedTrialDays = DiffDate(Key_value, COS, GUID)
        FillBar(CInt(DiffDate(Key_value, COS, GUID)), TrialPeriod)

        ' Expiry needs DiffDate to exceed TrialPeriod. Exact equality is shown as expired by
        ' FillBar but sets no flag here.
        If DiffDate(Key_value, COS, GUID) > TrialPeriod Then

            ' No trial left.
            unregbutton.Enabled = False
            InTrial = False
            Dim Key1 As RegistryKey = Registry.LocalMachine.OpenSubKey("Software", True)
            Key1 = Key1.CreateSubKey(RegSubKeyName)
            Key1.SetValue("Enable", "1")
            Key1.Close()

        End If


        If COS = "" Then

        Else

            Dim DateString As String

            DateString = Key_value & "-" & COS & "-" & GUID

            ' A current date earlier than the stored install date means the clock moved back,
            ' which gets the same lockout as expiry.
            If Date.Now < CDate(DateString) Then
                unregbutton.Enabled = False
                InTrial = False
                Dim Key1 As RegistryKey = Registry.LocalMachine.OpenSubKey("Software", True)
                Key1 = Key1.CreateSubKey(RegSubKeyName)
                Key1.SetValue("Enable", "1")
                Key1.Close()
            End If

        End If

        ' Enable was read before this load wrote it. A lockout written above therefore shows its
        ' message only on a later load.
        If Enable = "1" Then
            unregbutton.Enabled = False
            InTrial = False
            ' The remaining bar is still visible only if FillBar found days left, so this message
            ' appears only when the trial has not already expired.
            If TrialPeriodDisplay.Visible = True Then
                MsgBox("The system clock has been manually changed, and the application has been locked out to prevent unauthorized access!", MsgBoxStyle.Critical, "Tamper Warning!")
            End If


        End If

        If SupportMe = False Then
            About.Visible = False
        Else
            About.Visible = True
        End If
        If USERID = "" Then
        Else
            RN = DecryptU((USERID))
            RC = DecryptU((LOCALPATH))
            Dim t As String = USERID
            ' Keeps the first 16 characters of the encrypted USERID. A USERID shorter than 16
            ' makes Remove throw.
            t = t.Remove(16, t.Length - 16)

            If t = DecryptU((LOCALPATH)) Then
                ' The motherboard ID is encrypted with the same skey and compared with the stored
                ' CompID, which ties the registration to this board.
                If EncryptU(HardwareMotherboardID.nsMotherBoardID.MotherBoardID.GetMotherBoardID.Trim.ToString()) = CompID Then

                    InTrial = False
                    FullVersion = True
                    Dim Key1 As RegistryKey = Registry.LocalMachine.OpenSubKey("Software", True)
                    Key1 = Key1.CreateSubKey(RegSubKeyName)
                    ' Clearing Enable lifts any earlier lockout once registration is valid.
                    Key1.SetValue("Enable", "")
                    Key1.Close()
                End If
            End If

        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Turned off first so the routing below runs once.
        Timer1.Enabled = False


        ' If neither flag is set, which covers a lockout or expiry, nothing opens and the form
        ' stays as loaded.
        If FullVersion = True Then

            LoadProgramReg(CStr(RN), CStr(RC))

        ElseIf InTrial = True Then

            Me.Show()

            If SilentStart Then

                LoadProgramUnreg(UsedTrialDays)

            End If

        End If

    End Sub

#End Region


#Region " Buttons "


    Private Sub exitbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitbutton.Click

        Application.Exit()

    End Sub

    Private Sub buybutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buybutton.Click

        System.Diagnostics.Process.Start(BuyNowURL)

    End Sub

    Private Sub unlockbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unlockbutton.Click

        ' The register object is created and not used again here.
        Dim h As register = New register

        Me.Hide()

        FormRegisterPassword.ShowDialog()

    End Sub
    Private Sub unregbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unregbutton.Click

        Try

            LoadProgramUnreg(UsedTrialDays)

            ' LoadProgramUnreg already closes the form, so this second Close only applies if that
            ' call failed early.
            Me.Close()

        Catch ex As Exception

        End Try

    End Sub
    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About.Click

    End Sub

#End Region

End Class

End Namespace
