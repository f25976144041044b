' Test helpers: a fresh run folder with the data file, the program's forms, the modal boxes the user answers, the database.
Imports System.Reflection
Imports System.Globalization
Imports System.Threading
Imports Mono.Data.Sqlite

Friend Module App

    Private runDir As String
    Public Const DataFile As String = "C:\Sistema de Gerenciamento\sistema.dsg"
    ' The journal kept, as the program keeps it (the run folder's entries then stay as laid).
    Public Const Connection As String = "Data Source=" & DataFile & ";Journal Mode=Persist"

    ' The program's default form instances (My.Forms of the program).
    Public ReadOnly Property Forms As Gerenciamento_com_PVD.My.MyProject.MyForms
        Get
            Return Gerenciamento_com_PVD.My.MyProject.Forms
        End Get
    End Property

    ' Lays a new run folder (as a new install) holding a data file made from src/sistema.sql, and closes what the last test left open.
    Public Sub Start()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("pt-BR")
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("pt-BR")
        ' Every form the last test left, shown or not (a default instance made by another form's code still runs its timers);
        ' disposing one may make another default instance, so until none is left.
        Dim instances = GetType(Gerenciamento_com_PVD.My.MyProject.MyForms).GetFields(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
        For pass = 1 To 3
            Dim left = Application.OpenForms.Cast(Of Form)().Concat(instances.Select(Function(i) TryCast(i.GetValue(Forms), Form))).
                Where(Function(f) f IsNot Nothing AndAlso Not f.IsDisposed).ToList()
            For Each f In left : f.Dispose() : Next
        Next
        Dialogs.Reset()
        Dim sql = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sistema.sql"))
        runDir = Path.Combine(Path.GetTempPath(), "pvd-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(runDir)
        Directory.SetCurrentDirectory(runDir)
        Using cn As New SqliteConnection(Connection)
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' The restore loader (linked next to the program, as start.sh does) and recdrs.mpxt, where the code names them.
        Dim loader As New Mono.Unix.UnixFileInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "carregaBackup.exe"))
        Directory.CreateDirectory("C:/Program Files/Sistema de Gerenciamento")
        loader.CreateSymbolicLink("C:\Program Files\Sistema de Gerenciamento\carregaBackup.dll")
        loader.CreateSymbolicLink("C:/Program Files/Sistema de Gerenciamento/carregaBackup.dll")
        File.WriteAllText("C:\Program Files\Sistema de Gerenciamento\recdrs.mpxt", "")
    End Sub

    ' Logs in on the login screen as the user does: login, Enter, password, Enter.
    Public Function Login(user As String, password As String) As frmLogin
        Dim f = Forms.frmLogin
        f.Show()
        Ui.Pump(50)
        f.txtLogin.Focus()
        f.txtLogin.Text = user
        Ui.Key(f.txtLogin, Keys.Enter)
        f.txtSenha.Focus()
        f.txtSenha.Text = password
        Ui.Key(f.txtSenha, Keys.Enter)
        Ui.Pump(50)
        Return f
    End Function

End Module

Friend Module Ui

    ' Lets the program's timers and painting run for a while.
    Public Sub Pump(ms As Integer)
        Dim t = Date.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(5)
        Loop While Date.Now < t
    End Sub

    ' Lets the program run until the condition holds, or the time is up.
    Public Sub Until(cond As Func(Of Boolean), ms As Integer)
        Dim t = Date.Now.AddMilliseconds(ms)
        Do While Not cond() AndAlso Date.Now < t
            Pump(20)
        Loop
    End Sub

    ' A key pressed on a control (or on a form with KeyPreview) as the user presses it.
    Public Sub Key(target As Control, k As Keys)
        Dim ev As New KeyEventArgs(k)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {ev})
    End Sub

    Public Sub Press(target As Control, c As Char)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {New KeyPressEventArgs(c)})
    End Sub

    Private Declare Function XOpenDisplay Lib "libX11" (name As IntPtr) As IntPtr
    Private Declare Function XCloseDisplay Lib "libX11" (d As IntPtr) As Integer
    Private Declare Function XDefaultRootWindow Lib "libX11" (d As IntPtr) As IntPtr
    Private Declare Function XTranslateCoordinates Lib "libX11" (d As IntPtr, src As IntPtr, dest As IntPtr, x As Integer, y As Integer, ByRef dx As Integer, ByRef dy As Integer, ByRef child As IntPtr) As Boolean

    ' Whether the user's click in the middle of the control reaches it: the window that X finds on the screen there is the control's.
    Public Function Reaches(target As Control) As Boolean
        Dim d = XOpenDisplay(IntPtr.Zero), root = XDefaultRootWindow(d), w = root, child As IntPtr, x, y As Integer
        Dim p = target.PointToScreen(New Drawing.Point(target.Width \ 2, target.Height \ 2))
        Do While XTranslateCoordinates(d, root, w, p.X, p.Y, x, y, child) AndAlso child <> IntPtr.Zero
            w = child
        Loop
        XCloseDisplay(d)
        Return w = target.Handle
    End Function

    ' A control of a form by name, wherever it sits in the form.
    Public Function Find(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True).First(), T)
    End Function

End Module

' Answers the modal boxes the program shows, as the user does, and records their texts.
Friend Module Dialogs

    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly answers As New Queue(Of String)
    Private ReadOnly handlers As New List(Of KeyValuePair(Of String, Action(Of Form)))
    Private ReadOnly seen As New HashSet(Of Form)
    Private WithEvents watch As System.Windows.Forms.Timer

    Public Sub Reset()
        Shown.Clear() : answers.Clear() : handlers.Clear() : seen.Clear()
        If watch Is Nothing Then watch = New System.Windows.Forms.Timer With {.Interval = 50}
        watch.Start()
    End Sub

    ' Answers for the next MsgBox/InputBox, in order: a button text ("Yes", "No", "OK", "Cancel"), or the text typed into an InputBox.
    ' A box with no answer waiting gets OK (or No/Cancel where it has no OK); an InputBox with none is cancelled.
    Public Sub Answer(ParamArray texts As String())
        For Each t In texts : answers.Enqueue(t) : Next
    End Sub

    ' When a form with this name opens (a dialog of the program's own), run the action on it once.
    Public Sub OnForm(name As String, act As Action(Of Form))
        handlers.Add(New KeyValuePair(Of String, Action(Of Form))(name, act))
    End Sub

    Public Function Last() As String
        Return If(Shown.Count = 0, "", Shown(Shown.Count - 1))
    End Function

    Private Sub watch_Tick(sender As Object, e As EventArgs) Handles watch.Tick
        seen.RemoveWhere(Function(x) Not x.Visible) ' a dialog shown again (the same default instance) is handled again
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If seen.Contains(f) OrElse Not f.Visible Then Continue For
            Dim h = handlers.FirstOrDefault(Function(p) p.Key = f.Name)
            If h.Value IsNot Nothing Then
                seen.Add(f) : handlers.Remove(h)
                h.Value.Invoke(f)
            ElseIf f.GetType().Name.Contains("MessageBox") Then
                seen.Add(f)
                Dim fld = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Shown.Add(If(fld IsNot Nothing, CStr(fld.GetValue(f)), f.Text))
                Dim buttons = f.Controls.OfType(Of Button)().ToList()
                ' A box without the awaited button (a timer's notice shown meanwhile) leaves the answer for the next box.
                Dim want = If(answers.Count > 0 AndAlso buttons.Any(Function(x) x.Text.Replace("&", "") = answers.Peek()), answers.Dequeue(), Nothing)
                Dim b = buttons.FirstOrDefault(Function(x) x.Text.Replace("&", "") = want)
                If b Is Nothing Then b = buttons.FirstOrDefault(Function(x) x.Text.Replace("&", "") = "OK")
                If b Is Nothing Then b = buttons.Last()
                b.PerformClick()
            ElseIf f.Modal AndAlso (f.GetType().Assembly Is GetType(Interaction).Assembly OrElse f.GetType() Is GetType(Form)) AndAlso f.Controls.OfType(Of TextBox)().Any() Then
                ' (Mono's InputBox is a plain Form with a TextBox, OK and Cancel.)
                seen.Add(f)
                Shown.Add(String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                Dim buttons = f.Controls.OfType(Of Button)().ToList()
                If answers.Count > 0 Then
                    f.Controls.OfType(Of TextBox)().First().Text = answers.Dequeue()
                    buttons.First(Function(x) x.Text.Replace("&", "") = "OK").PerformClick()
                Else
                    buttons.First(Function(x) x.Text.Replace("&", "") <> "OK").PerformClick()
                End If
            End If
        Next
    End Sub

End Module

' The data file, read and written directly.
Friend Module Db

    Private Function Command(cn As SqliteConnection, sql As String, args As Object()) As SqliteCommand
        Dim cmd As New SqliteCommand(sql, cn)
        For Each a In args
            cmd.Parameters.Add(New SqliteParameter With {.Value = a})
        Next
        Return cmd
    End Function

    Public Sub Exec(sql As String, ParamArray args As Object())
        Using cn As New SqliteConnection(App.Connection)
            cn.Open()
            Command(cn, sql, args).ExecuteNonQuery()
        End Using
    End Sub

    Public Function Scalar(sql As String, ParamArray args As Object()) As Object
        Using cn As New SqliteConnection(App.Connection)
            cn.Open()
            Return Command(cn, sql, args).ExecuteScalar()
        End Using
    End Function

    Public Function Table(sql As String, ParamArray args As Object()) As DataTable
        Using cn As New SqliteConnection(App.Connection)
            cn.Open()
            Dim t As New DataTable
            t.Load(Command(cn, sql, args).ExecuteReader())
            Return t
        End Using
    End Function

End Module
