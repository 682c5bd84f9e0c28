Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Reflection

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' The database the tests run against: the SQL Server stand-in that test.sh starts with a new
''' database made from Database/gp.sql; the connection string is the program's own setting.
''' Values are passed as @p0, @p1, ...
''' </summary>
Public Module Db

    Public Function Table(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using con As New SqlConnection(ConfigurationManager.AppSettings("ConnectionString"))
            Dim cmd As SqlCommand = Command(con, sql, values)
            Dim dt As New DataTable
            Call New SqlDataAdapter(cmd).Fill(dt)
            Return dt
        End Using
    End Function

    Public Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using con As New SqlConnection(ConfigurationManager.AppSettings("ConnectionString"))
            con.Open()
            Return Command(con, sql, values).ExecuteScalar()
        End Using
    End Function

    Public Function Exec(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using con As New SqlConnection(ConfigurationManager.AppSettings("ConnectionString"))
            con.Open()
            Return Command(con, sql, values).ExecuteNonQuery()
        End Using
    End Function

    Private Function Command(ByVal con As SqlConnection, ByVal sql As String, ByVal values() As Object) As SqlCommand
        Dim cmd As New SqlCommand(sql, con)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
        Return cmd
    End Function
End Module

''' <summary>
''' Drives the program's screens on the test thread. Message boxes and the dialogs a test names are
''' answered by a timer while the screen's modal loop runs; Pump lets queued window messages run.
''' </summary>
Public Module Ui

    ''' <summary>The texts of the message boxes the program showed since the last Reset.</summary>
    Public ReadOnly Messages As New List(Of String)

    Private ReadOnly answers As New Queue(Of DialogResult)
    Private ReadOnly handlers As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly modalSince As New Dictionary(Of Form, Date)
    Private WithEvents ticker As Timer

    ''' <summary>The next message boxes get these answers in turn; after them, OK or Yes.</summary>
    Public Sub Answer(ByVal ParamArray results() As DialogResult)
        For Each r As DialogResult In results
            answers.Enqueue(r)
        Next
        Start()
    End Sub

    ''' <summary>The next time a form of type T is shown, act runs on it (and should close it).</summary>
    Public Sub OnDialog(Of T As Form)(ByVal act As Action(Of T))
        handlers.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) act(DirectCast(f, T))))
        Start()
    End Sub

    Public Sub Pump(Optional ByVal ms As Integer = 300)
        Start()
        Dim until As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>Closes every open screen and forgets the messages, answers and dialog handlers.</summary>
    Public Sub Reset()
        Start()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Try
                f.Close()
                f.Dispose()
            Catch
            End Try
        Next
        Messages.Clear()
        modalSince.Clear()
        answers.Clear()
        handlers.Clear()
        Pump(50)
    End Sub

    ''' <summary>The open form of type T, or Nothing.</summary>
    Public Function Open(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    ''' <summary>Calls a screen's private member (an event handler or routine) by name.</summary>
    Public Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Dim m As MethodInfo = target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Try
            Return m.Invoke(target, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>Clicks the control at a point of its own, by the window messages of a mouse click.</summary>
    Public Sub Click(ByVal c As Control, ByVal at As Point)
        Dim pos As New IntPtr(at.Y << 16 Or at.X)
        CallPrivate(c, "WndProc", Message.Create(c.Handle, &H201, New IntPtr(1), pos)) ' WM_LBUTTONDOWN
        CallPrivate(c, "WndProc", Message.Create(c.Handle, &H202, IntPtr.Zero, pos)) ' WM_LBUTTONUP
    End Sub

    ''' <summary>Types the text into the control, one WM_CHAR a key.</summary>
    Public Sub Type(ByVal c As Control, ByVal text As String)
        For Each ch As Char In text
            CallPrivate(c, "WndProc", Message.Create(c.Handle, &H102, New IntPtr(AscW(ch)), IntPtr.Zero))
        Next
    End Sub

    ''' <summary>
    ''' Runs open as the program draws: its start (Visual Basic's application framework) turns
    ''' compatible text rendering off, so the controls made in open draw their text with TextRenderer.
    ''' </summary>
    Public Sub AsTheProgramDraws(ByVal open As Action)
        Application.SetCompatibleTextRenderingDefault(False)
        Try
            open()
        Finally
            Application.SetCompatibleTextRenderingDefault(True)
        End Try
    End Sub

    ''' <summary>Whether the control, drawn as it paints itself, puts dark (text) pixels inside the area (less 2 a side; the whole control by default).</summary>
    Public Function Inked(ByVal c As Control, Optional ByVal area As Rectangle = Nothing) As Boolean
        If area.IsEmpty Then area = New Rectangle(Point.Empty, c.Size)
        area.Inflate(-2, -2)
        Using bmp As New Bitmap(c.Width, c.Height)
            c.DrawToBitmap(bmp, New Rectangle(Point.Empty, c.Size))
            For x As Integer = area.Left To area.Right - 1
                For y As Integer = area.Top To area.Bottom - 1
                    If bmp.GetPixel(x, y).GetBrightness() < 0.6 Then Return True
                Next
            Next
        End Using
        Return False
    End Function

    Private Sub Start()
        If ticker Is Nothing Then
            ' The vaccine button's picture OPD loads from beside the program, where the build puts it;
            ' here the program is the test runner, and any fixture may open OPD first.
            Dim shipped As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(gp.OPD).Assembly.Location), "a12df")
            If Not IO.File.Exists(Application.StartupPath & "/a12df") Then IO.File.Copy(shipped, Application.StartupPath & "/a12df")
            ticker = New Timer With {.Interval = 40}
            ticker.Start()
        End If
    End Sub

    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible Then Continue For
            ' A box answered on an earlier tick may still be on screen: it keeps that answer.
            If f.GetType().FullName = "System.Windows.Forms.MessageBox+MessageBoxForm" AndAlso f.DialogResult = DialogResult.None Then
                Messages.Add(CStr(Field(f, "msgbox_text")))
                Dim buttons As MessageBoxButtons = CType(Field(f, "msgbox_buttons"), MessageBoxButtons)
                Dim r As DialogResult = If(answers.Count > 0, answers.Dequeue(),
                    If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK))
                f.DialogResult = r
                Return
            End If
            For Each h As KeyValuePair(Of Type, Action(Of Form)) In handlers
                If h.Key.IsInstanceOfType(f) Then
                    handlers.Remove(h)
                    h.Value.Invoke(f)
                    Return
                End If
            Next
            ' A dialog no test answers would hold the run: it is closed after a while, and named.
            If f.Modal Then
                If Not modalSince.ContainsKey(f) Then modalSince(f) = Now
                If Now > modalSince(f).AddSeconds(8) Then
                    modalSince.Remove(f)
                    Messages.Add("(unanswered dialog " & f.GetType().Name & ")")
                    f.Close()
                    Return
                End If
            End If
        Next
    End Sub

    Private Function Field(ByVal o As Object, ByVal name As String) As Object
        Return o.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(o)
    End Function
End Module
