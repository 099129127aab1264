''' <summary>
''' What the tests share: a fresh stand-in phone (stubs/adb.exe) for each test, message boxes and
''' the file dialog answered from the test, and the message loop pumped while the forms' timers run.
''' </summary>
Module Harness
    Public PhoneDir As String
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>A fresh phone, the settings' defaults and no window left from an earlier test.</summary>
    Sub Fresh()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        PhoneDir = Path.Combine(Path.GetTempPath(), "phone-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("PHONE_DIR", PhoneDir)
        My.Settings.Reset()
        ' Main_Load looks for adb.exe and the two DLLs in the current directory.
        Directory.SetCurrentDirectory(Path.Combine(Application.StartupPath, "../../../../stubs"))
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Screenshots"))
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "ApkExt"))
    End Sub

    ''' <summary>Sets a value of the phone's state, such as "prop/ro.product.brand".</summary>
    Sub SetPhone(name As String, value As String)
        Dim file = Path.Combine(PhoneDir, name)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, value)
    End Sub

    ''' <summary>A value of the phone's state, or Nothing when it is not there.</summary>
    Function Phone(name As String) As String
        Dim file = Path.Combine(PhoneDir, name)
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file), Nothing)
    End Function

    ''' <summary>The command lines the phone received, in order.</summary>
    Function PhoneLog() As String()
        Dim file = Path.Combine(PhoneDir, "log")
        Return If(IO.File.Exists(file), IO.File.ReadAllLines(file), New String() {})
    End Function

    ''' <summary>
    ''' Runs action while a timer answers each message box it shows with reply, and returns their
    ''' texts; shown, when given, hears of each one as it opens.
    ''' </summary>
    Function Answer(reply As DialogResult, action As Action, Optional shown As Action(Of String) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim text = f.GetType().GetField("msgbox_text", Hidden)
                    If text IsNot Nothing AndAlso f.Visible AndAlso answered.Add(f) Then
                        texts.Add(CStr(text.GetValue(f)))
                        If shown IsNot Nothing Then shown(texts.Last())
                        f.DialogResult = reply
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Runs action, choosing file in the file dialog that it opens.</summary>
    Function PickFile(dialog As FileDialog, file As String, action As Action) As List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim form = CType(GetType(CommonDialog).GetField("form", Hidden).GetValue(dialog), Form)
                If form IsNot Nothing AndAlso form.Visible Then
                    timer.Stop()
                    CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(dialog), ComboBox).Text = file
                    GetType(FileDialog).GetMethod("OnClickOpenSaveButton", Hidden).Invoke(dialog, {Nothing, EventArgs.Empty})
                End If
            End Sub
        timer.Start()
        Try
            Return Answer(DialogResult.OK, action)
        Finally
            timer.Dispose()
        End Try
    End Function

    ''' <summary>Lets the message loop run for ms milliseconds, as it does between a user's clicks.</summary>
    Sub Pump(ms As Integer)
        Dim clock = Stopwatch.StartNew()
        While clock.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Opens the main window as Sub Main does; messages gets the start's message boxes.</summary>
    Function Start(Optional messages As List(Of String) = Nothing) As Main
        Dim window As New Main()
        Dim texts = Answer(DialogResult.OK, Sub() window.Show())
        If messages IsNot Nothing Then messages.AddRange(texts)
        Return window
    End Function

    ''' <summary>The open window of type T, such as the one a button of Main showed.</summary>
    Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>The button of window named name, which may be Protected.</summary>
    Function Button(window As Form, name As String) As Button
        Return CType(window.Controls.Find(name, True).Single(), Button)
    End Function

    ''' <summary>Presses Enter in a text box, as a user does.</summary>
    Sub PressEnter(box As TextBox)
        GetType(Control).GetMethod("OnKeyDown", Hidden).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>
    ''' Runs part.exe's own start (its Sub Main) in a child process from folder, since End in
    ''' Main_Load ends the whole process; returns the message boxes it showed, each answered OK.
    ''' </summary>
    Function StartChild(folder As String) As String
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(Application.StartupPath, "tests.exe") & """") With {
            .WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardOutput = True}
        Using child = Process.Start(info)
            Dim ended = child.WaitForExit(30000)
            If Not ended Then child.Kill()
            Assert.True(ended, "part.exe did not end")
            Return child.StandardOutput.ReadToEnd()
        End Using
    End Function
End Module

''' <summary>
''' Catches what native code (the shell32 stand-in) prints on the process's standard output.
''' </summary>
Module NativeOutput
    Private Declare Function dup Lib "libc" (fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (fd As Integer, target As Integer) As Integer
    Private Declare Function close Lib "libc" (fd As Integer) As Integer

    Function CaptureStandardOutput(action As Action) As String
        Dim file = Path.GetTempFileName()
        Dim saved = dup(1)
        Using target As New FileStream(file, FileMode.Create)
            dup2(target.SafeFileHandle.DangerousGetHandle().ToInt32(), 1)
            Try
                action()
            Finally
                dup2(saved, 1)
                close(saved)
            End Try
        End Using
        Return IO.File.ReadAllText(file)
    End Function
End Module
