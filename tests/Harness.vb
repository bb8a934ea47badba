Imports System.Diagnostics
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Xml.Linq
Imports Npgsql

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program runs in a child process (main() uses process-wide state once, and No to the
' registration prompt ends the process with End). The child starts the program's own entry
' point on its main thread and drives it from a second thread, with key messages posted the way
' the windowing layer delivers them; the parent test prepares the database and the settings and
' checks what is left.
Public Module Child

    Private ReadOnly mtypXplatUI As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI")
    Private ReadOnly mtypMsg As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.Msg")
    Private ReadOnly mmetPost As MethodInfo = mtypXplatUI.GetMethod("PostMessage", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, New Type() {GetType(IntPtr), mtypMsg, GetType(IntPtr), GetType(IntPtr)}, Nothing)
    Private Const WM_KEYDOWN As Integer = &H100, WM_KEYUP As Integer = &H101, WM_CHAR As Integer = &H102
    Public Const Marker As String = "SCENARIO OK"

    ' Child process: MT1201.Tests.exe Class.Method
    <STAThread()>
    Public Function Main(ByVal args() As String) As Integer
        Console.SetOut(New StreamWriter(Console.OpenStandardOutput()) With {.AutoFlush = True})
        Dim intDot As Integer = args(0).LastIndexOf("."c)
        Dim scenario As MethodInfo = GetType(Child).Assembly.GetType("MT1201.Tests." & args(0).Substring(0, intDot)).GetMethod(args(0).Substring(intDot + 1))
        Dim driver As New Thread(Sub()
                                     Try
                                         scenario.Invoke(Nothing, Nothing)
                                         Finish()
                                     Catch ex As ThreadAbortException
                                     Catch ex As Exception
                                         Console.WriteLine("SCENARIO FAILED: " & ex.ToString())
                                         Console.Out.Flush()
                                         Environment.Exit(1)
                                     End Try
                                     For i As Integer = 1 To 20          ' F1 closes the program as a user does
                                         Try
                                             PressAsync(MainForm(), Keys.F1)
                                             Exit For
                                         Catch ex As InvalidOperationException
                                             Thread.Sleep(100)
                                         End Try
                                     Next
                                 End Sub)
        driver.IsBackground = True
        driver.Start()
        GetType(MT1201.mFrmMT1201).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Console.Out.Flush()
        Return 0
    End Function

    ' Says the scenario passed; a scenario whose last step ends the program calls it before that step.
    Public Sub Finish()
        Console.WriteLine(Marker)
        Console.Out.Flush()
    End Sub

    Public Function WaitForm(ByVal strType As String, Optional ByVal blnGone As Boolean = False) As Form
        For i As Integer = 1 To 300
            Dim found As Form = Nothing
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                If f.GetType().Name = strType AndAlso f.Visible Then found = f
            Next
            If (found IsNot Nothing) <> blnGone Then Return found
            Thread.Sleep(100)
        Next
        Throw New TimeoutException(strType & If(blnGone, " did not close", " did not show"))
    End Function

    ' The main form, once its start (the Shown handler) has run or waits on a dialog. The form is
    ' Visible before its handle and its start exist; Mono marks it shown when the handler returns.
    Public Function MainForm() As Form
        Dim f As Form = WaitForm("mFrmMT1201")
        Dim shown As FieldInfo = GetType(Form).GetField("shown_raised", BindingFlags.Instance Or BindingFlags.NonPublic)
        WaitUntil(Function() CBool(shown.GetValue(f)) OrElse Application.OpenForms.Cast(Of Form)().ToArray().Any(Function(m) m IsNot f AndAlso m.Visible), 30)
        f.Invoke(Sub()
                 End Sub)
        Return f
    End Function

    Public Function OnUI(Of T)(ByVal f As Form, ByVal fn As Func(Of T)) As T
        Return CType(f.Invoke(fn), T)
    End Function

    Public Function Field(Of T)(ByVal f As Form, ByVal strName As String) As T
        Return OnUI(f, Function() CType(f.GetType().GetProperty(strName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(f), T))
    End Function

    Public Function Box(ByVal f As Form, ByVal strName As String) As TextBox
        Return Field(Of TextBox)(f, strName)
    End Function

    Public Function Header(ByVal f As Form, ByVal i As Integer) As String
        Return Field(Of cntHaedPanel.cntHeadPanel)(f, "CntHP").mcntHP_NAME(i)
    End Function

    Public Function Glob(ByVal strName As String) As Object
        Return GetType(MT1201.mFrmMT1201).Assembly.GetType("MT1201.ModMT1201_Main").GetField(strName).GetValue(Nothing)
    End Function

    Private Sub Post(ByVal f As Form, ByVal intMsg As Integer, ByVal intParam As Integer)
        f.Invoke(Sub()
                     Dim c As Control = If(f.ActiveControl, f)
                     While TypeOf c Is ContainerControl AndAlso CType(c, ContainerControl).ActiveControl IsNot Nothing
                         c = CType(c, ContainerControl).ActiveControl
                     End While
                     mmetPost.Invoke(Nothing, New Object() {c.Handle, [Enum].ToObject(mtypMsg, intMsg), New IntPtr(intParam), IntPtr.Zero})
                 End Sub)
    End Sub

    ' Posts the key to the focused control of the form; returns without waiting for it to be handled.
    Public Sub PressAsync(ByVal f As Form, ByVal key As Keys, Optional ByVal blnUp As Boolean = True)
        Post(f, WM_KEYDOWN, key)
        If blnUp Then Post(f, WM_KEYUP, key)
    End Sub

    ' Waits until the program has handled what was posted before (a dialog it opened stays open).
    ' Twice, as a key message adds its character message behind the first.
    Public Sub Sync()
        For i As Integer = 1 To 2
            MainForm().Invoke(Sub()
                              End Sub)
        Next
    End Sub

    Public Sub Press(ByVal f As Form, ByVal key As Keys, Optional ByVal blnUp As Boolean = True)
        PressAsync(f, key, blnUp)
        Sync()
    End Sub

    Public Sub Release(ByVal f As Form, ByVal key As Keys)
        Post(f, WM_KEYUP, key)
        Sync()
    End Sub

    ' Types the text into the focused control, character by character (vbCr is Enter, vbBack Backspace).
    Public Sub Type(ByVal f As Form, ByVal strText As String)
        For Each c As Char In strText
            If c = vbCr Or c = vbBack Then
                Post(f, WM_KEYDOWN, If(c = vbCr, Keys.Enter, Keys.Back))     ' the message loop adds the character
            Else
                Post(f, WM_CHAR, AscW(c))
            End If
        Next
        Sync()
    End Sub

    Public Sub FocusBox(ByVal f As Form, ByVal strName As String)
        f.Invoke(Sub() Box(f, strName).Focus())
    End Sub

    ' Focuses the box, selects its text and types over it.
    Public Sub Enter(ByVal f As Form, ByVal strName As String, ByVal strText As String)
        f.Invoke(Sub()
                     Box(f, strName).Focus()
                     Box(f, strName).SelectAll()
                 End Sub)
        Type(f, strText)
    End Sub

    Public Function Focused(ByVal f As Form) As String
        Return OnUI(f, Function() f.ActiveControl.Name)
    End Function

    ' Waits for the focus, which the program may move after the message that caused it.
    Public Sub AssertFocus(ByVal f As Form, ByVal strName As String)
        WaitUntil(Function() Focused(f) = strName)
        Assert.Equal(strName, Focused(f))
    End Sub

    ' Waits up to 5 seconds (or the seconds given) for what the program does after a dialog closes.
    Public Sub WaitUntil(ByVal cond As Func(Of Boolean), Optional ByVal intSeconds As Integer = 5)
        For i As Integer = 1 To intSeconds * 10
            If cond() Then Exit Sub
            Thread.Sleep(100)
        Next
    End Sub

    ' The texts of the usable function keys, e.g. "F1 終了|F3 中止".
    Public Function KeyTexts(ByVal f As Form) As String
        Return OnUI(f, Function() String.Join("|", Field(Of Control)(f, "CntFP").Controls.OfType(Of Button)().Where(Function(b) b.Enabled).Select(Function(b) b.Text.Replace(vbCrLf, " "))))
    End Function

    Private ReadOnly mAnswered As New List(Of Form)

    ' Answers the next message box with the button of that result; returns its text, which must
    ' hold strExpected where one is given (checked before the answer, which may end the program).
    Public Function Answer(ByVal result As DialogResult, Optional ByVal strExpected As String = Nothing) As String
        For i As Integer = 1 To 100
            Dim box As Form = Application.OpenForms.Cast(Of Form)().ToArray().FirstOrDefault(Function(m) m.GetType().Name = "MessageBoxForm" AndAlso m.Visible AndAlso Not mAnswered.Contains(m))
            Dim btn As Button = If(box Is Nothing, Nothing, OnUI(box, Function() box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = result.ToString())))
            If btn IsNot Nothing Then
                Dim strText As String = OnUI(box, Function() CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                If strExpected IsNot Nothing Then Assert.Contains(strExpected, strText)
                mAnswered.Add(box)
                box.Invoke(Sub() btn.PerformClick())
                Return strText
            End If
            Thread.Sleep(100)
        Next
        Throw New TimeoutException("no " & result.ToString() & " button")
    End Function

    ' Types the number into the password dialog and confirms it.
    Public Sub PassWord(ByVal strPassWord As String)
        Dim dlg As Form = WaitForm("mFrmPassWord")
        Type(dlg, strPassWord & vbCr)
    End Sub

End Module

' Parent side: the database, the settings file and the child process.
Public Module Parent

    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly SettingsFile As String = Path.Combine(Folder, "共通設定.xml")

    Public Function Connection() As NpgsqlConnection
        Dim cnn As New NpgsqlConnection(XDocument.Load(Path.Combine(Folder, "sample", "共通設定.xml")).Root.Element("Xmlオラクル").Value)
        cnn.Open()
        Return cnn
    End Function

    Public Function Scalar(ByVal strSQL As String) As Object
        Using cnn As NpgsqlConnection = Connection(), cmd As New NpgsqlCommand(strSQL, cnn)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Reloads the sample data and the sample settings, with the given settings changed.
    Public Sub Reset(ByVal ParamArray settings() As String)
        Scalar(File.ReadAllText(Path.Combine(Folder, "sample", "MT1201.sql")))
        Dim doc As XDocument = XDocument.Load(Path.Combine(Folder, "sample", "共通設定.xml"))
        For i As Integer = 0 To settings.Length - 1 Step 2
            doc.Root.Element(settings(i)).Value = settings(i + 1)
        Next
        doc.Save(SettingsFile)
    End Sub

    ' Runs the scenario in a child process; fails, with what it printed, unless it passed.
    Public Sub Run(ByVal strScenario As String)
        Dim psi As New ProcessStartInfo("mono", "--debug """ & Path.Combine(Folder, "MT1201.Tests.exe") & """ " & strScenario) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True, .WorkingDirectory = Folder}
        Using p As Process = Process.Start(psi)
            Dim errTask = p.StandardError.ReadToEndAsync()
            Dim outTask = p.StandardOutput.ReadToEndAsync()
            Dim blnEnded As Boolean = p.WaitForExit(90000)
            If Not blnEnded Then p.Kill()
            Dim strOut As String = outTask.Result & errTask.Result
            Assert.True(blnEnded AndAlso strOut.Contains(Marker) AndAlso Not strOut.Contains("SCENARIO FAILED"), strScenario & If(blnEnded, "", " did not end") & ":" & vbLf & strOut)
        End Using
    End Sub

End Module
