Imports System.Reflection
Imports Oracle.DataAccess.Client

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: EndDialogs>

''' <summary>Ends each test's dialogs (ProgramDriver.EndTest).</summary>
Public Class EndDialogsAttribute
    Inherits Xunit.Sdk.BeforeAfterTestAttribute

    Public Overrides Sub After(methodUnderTest As MethodInfo)
        EndTest()
    End Sub

End Class

''' <summary>
''' Starts the program as its start does (fresh database, settings file and module state, then
''' ProductEntryForm shown) and answers its modal dialogs as a user would.
''' </summary>
Public Module ProgramDriver

    ''' <summary>The repository's root folder (tests/bin/Debug/net48 is four levels below it).</summary>
    Public ReadOnly Root As String = IO.Path.GetFullPath(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ProgramDriver).Assembly.Location), "..", "..", "..", ".."))

    ''' <summary>
    ''' The folder of the settings and the item definition beside the program; under the test host
    ''' the program's start-up path is the test host's folder.
    ''' </summary>
    Public ReadOnly Property IniDir As String
        Get
            Return IO.Path.Combine(Application.StartupPath, "INI")
        End Get
    End Property

    ''' <summary>The test run's own database, so that runs side by side do not meet.</summary>
    Public ReadOnly Database As String = "h1280qfa_" & Process.GetCurrentProcess().Id

    ''' <summary>How long a modal dialog may stand with no answer waiting for it.</summary>
    Private Const UnansweredSeconds As Integer = 30

    ''' <summary>An answer registered with WhenOpen.</summary>
    Private Class Answer
        Public Match As Func(Of Form, Boolean)
    End Class

    ''' <summary>The answers not given yet, in the order they were registered.</summary>
    Private ReadOnly Waiting As New List(Of Answer)

    ''' <summary>The forms an answer has acted on, while they stay on the screen.</summary>
    Private ReadOnly Acted As New HashSet(Of Form)

    ''' <summary>When each modal dialog that no waiting answer accepts was first seen so.</summary>
    Private ReadOnly Unanswered As New Dictionary(Of Form, Date)

    ''' <summary>The texts of the dialogs closed for want of an answer in the running test.</summary>
    Private ReadOnly Closed As New List(Of String)

    ''' <summary>Looks every second for a dialog that no answer waits for.</summary>
    Private Watchdog As Timer

    ''' <summary>
    ''' A new database from the schema, the shipped settings file, no item definition, the module's
    ''' globals as at a new start; then <paramref name="setup"/> (data, settings, definition) and
    ''' ProductEntryForm shown.
    ''' </summary>
    Public Function StartProgram(Optional setup As Action = Nothing) As ProductEntryForm
        If Watchdog IsNot Nothing Then Watchdog.Dispose()
        Watchdog = New Timer With {.Interval = 1000}
        AddHandler Watchdog.Tick, AddressOf CloseUnanswered
        Watchdog.Start()
        Using p As Process = Process.Start(New ProcessStartInfo("bash", """" & Root & "/src/DB/create.sh"" " & Database) With {.UseShellExecute = False})
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException("create.sh failed")
        End Using
        IO.Directory.CreateDirectory(IniDir)
        IO.File.WriteAllText(IniDir & "/初期設定.xml", IO.File.ReadAllText(Root & "/src/INI/初期設定.xml").Replace(">h1280qfa<", ">" & Database & "<"))
        IO.File.Delete(IniDir & "/H1280QFA_商品CSV取込.xml")
        GetType(ModH1280QFA_Main).TypeInitializer.Invoke(Nothing, Nothing)
        If setup IsNot Nothing Then setup()
        Dim frm As New ProductEntryForm
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>Runs SQL on the program's database.</summary>
    Public Function Sql(text As String) As Object
        Using cnn As New OracleConnection("Data Source=" & Database)
            cnn.Open()
            Using cmd As New OracleCommand(text, cnn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Acts on the next open form that <paramref name="match"/> accepts, once it shows: the check
    ''' runs on the UI thread, inside the modal loop of whatever dialog the program opens meanwhile.
    ''' A form goes to the first waiting answer that accepts it, in the order they were registered,
    ''' and to no other while it stays on the screen.
    ''' </summary>
    Public Sub WhenOpen(match As Func(Of Form, Boolean), act As Action(Of Form))
        Dim answer As New Answer With {.Match = match}
        Waiting.Add(answer)
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick,
            Sub()
                If Not Waiting.Contains(answer) Then
                    ' The test it waited in has ended.
                    tmr.Stop()
                    tmr.Dispose()
                    Return
                End If
                For Each f As Form In Unacted()
                    If Waiting.FirstOrDefault(Function(a) a.Match(f)) Is answer Then
                        tmr.Stop()
                        tmr.Dispose()
                        Waiting.Remove(answer)
                        Acted.Add(f)
                        act(f)
                        Exit For
                    End If
                Next
            End Sub
        tmr.Start()
    End Sub

    ''' <summary>The forms on the screen that no answer has acted on.</summary>
    Private Function Unacted() As List(Of Form)
        Acted.RemoveWhere(Function(f) Not f.Visible)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible AndAlso Not Acted.Contains(f)).ToList()
    End Function

    ''' <summary>
    ''' Closes a modal dialog that has stood on the screen for UnansweredSeconds with no waiting
    ''' answer that accepts it, and keeps its text for the end of the test, which then fails.
    ''' </summary>
    Private Sub CloseUnanswered(sender As Object, e As EventArgs)
        Dim open As List(Of Form) = Unacted().Where(Function(f) f.Modal AndAlso Not Waiting.Any(Function(a) a.Match(f))).ToList()
        For Each f As Form In Unanswered.Keys.Except(open).ToList()
            Unanswered.Remove(f)
        Next
        For Each f As Form In open
            If Not Unanswered.ContainsKey(f) Then
                Unanswered(f) = Now
            ElseIf Now > Unanswered(f).AddSeconds(UnansweredSeconds) Then
                Unanswered.Remove(f)
                Closed.Add(If(TryCast(Field(f, "msgbox_text"), String), f.Text))
                f.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    ''' <summary>
    ''' Ends a test's dialogs: the answers it left waiting are dropped, and the test fails when a
    ''' dialog had to be closed for want of an answer.
    ''' </summary>
    Friend Sub EndTest()
        Waiting.Clear()
        Acted.Clear()
        Unanswered.Clear()
        If Closed.Count = 0 Then Return
        Dim texts As String = String.Join(" / ", Closed)
        Closed.Clear()
        Throw New Xunit.Sdk.XunitException("No answer waited for the dialog: " & texts)
    End Sub

    ''' <summary>Acts on the next program form of type T.</summary>
    Public Sub WhenShown(Of T As Form)(act As Action(Of T))
        WhenOpen(Function(f) TypeOf f Is T, Sub(f) act(DirectCast(f, T)))
    End Sub

    ''' <summary>Answers the next message box with <paramref name="answer"/>, which is given its text.</summary>
    Public Sub WhenMessage(answer As Func(Of String, DialogResult))
        WhenOpen(Function(f) f.GetType().Name = "MessageBoxForm",
                 Sub(f)
                     f.DialogResult = answer(CStr(Field(f, "msgbox_text")))
                 End Sub)
    End Sub

    ''' <summary>Answers the next message box with OK and keeps its text in <paramref name="shown"/>.</summary>
    Public Sub WhenMessage(shown As List(Of String))
        WhenMessage(Function(text)
                        shown.Add(text)
                        Return DialogResult.OK
                    End Function)
    End Sub

    ''' <summary>
    ''' Answers the next open or save file dialog: types <paramref name="path"/> into its file name
    ''' box and presses its open/save button, or presses cancel when the path is Nothing.
    ''' </summary>
    Public Sub WhenFileDialog(path As String)
        WhenOpen(Function(f) TypeOf Field(f, "owner") Is FileDialog,
                 Sub(f)
                     Dim dlg As Object = Field(f, "owner")
                     If path Is Nothing Then
                         Invoke(dlg, "OnClickCancelButton")
                     Else
                         DirectCast(Field(dlg, "fileNameComboBox"), ComboBox).Text = path
                         Invoke(dlg, "OnClickOpenSaveButton")
                     End If
                 End Sub)
    End Sub

    ''' <summary>Presses OK on the next print dialog.</summary>
    Public Sub WhenPrintDialog()
        WhenOpen(Function(f) TypeOf Field(f, "owner") Is PrintDialog,
                 Sub(f) Invoke(Field(f, "owner"), "OnClickOkButton"))
    End Sub

    ''' <summary>Presses a key on the form as the keyboard does (down, then up), Shift held when asked.</summary>
    Public Sub PressKey(frm As Form, key As Keys, Optional shift As Boolean = False)
        Dim onDown As MethodInfo = GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim onUp As MethodInfo = GetType(Control).GetMethod("OnKeyUp", BindingFlags.Instance Or BindingFlags.NonPublic)
        If shift Then onDown.Invoke(frm, {New KeyEventArgs(Keys.ShiftKey Or Keys.Shift)})
        onDown.Invoke(frm, {New KeyEventArgs(key Or If(shift, Keys.Shift, Keys.None))})
        onUp.Invoke(frm, {New KeyEventArgs(key Or If(shift, Keys.Shift, Keys.None))})
        If shift Then onUp.Invoke(frm, {New KeyEventArgs(Keys.ShiftKey)})
        Application.DoEvents()
    End Sub

    ''' <summary>Lets the UI run until <paramref name="done"/> holds or the seconds pass.</summary>
    Public Sub WaitFor(done As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Private Function Field(obj As Object, name As String) As Object
        Dim t As Type = obj.GetType()
        Do While t IsNot Nothing
            Dim fi As FieldInfo = t.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
            If fi IsNot Nothing Then Return fi.GetValue(obj)
            t = t.BaseType
        Loop
        Return Nothing
    End Function

    Private Sub Invoke(obj As Object, method As String)
        Dim t As Type = obj.GetType()
        Do While t.GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic) Is Nothing
            t = t.BaseType
        Loop
        t.GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(obj, {Nothing, EventArgs.Empty})
    End Sub

End Module
