Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports VcAutoConvert

' The forms share the registry and the display, so the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs frm_Main as the program does, on a machine registry and an event log of the tests' own:
''' the setup makes the keys the program's setup would.
''' </summary>
Public Module Program

    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "vcautoconvert-tests-" & Process.GetCurrentProcess().Id)
    Public ReadOnly EventLogFolder As String = Path.Combine(Root, "eventlog", "Application")
    Public ReadOnly Converter As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VcViewConvert.exe")
    Private Folders As Integer

    Sub New()
        ' Both are read when Mono first opens the machine registry or an event log.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Root, "registry"))
        Environment.SetEnvironmentVariable("MONO_EVENTLOG_TYPE", "local:" & Path.Combine(Root, "eventlog"))
    End Sub

    ''' <summary>
    ''' Empty program keys, as after setup, and an empty event log.
    ''' </summary>
    Public Sub ResetRegistry()
        Registry.LocalMachine.DeleteSubKeyTree("software\TALSAREN\VcAutoConvert", False)
        For Each Name As String In New String() {"Monitor", "Convert", "Watermark", "Batch"}
            Registry.LocalMachine.CreateSubKey("software\TALSAREN\VcAutoConvert\" & Name).Close()
        Next
        Registry.CurrentUser.DeleteSubKeyTree("software\TALSAREN\VcView Convert\Export", False)
        Registry.CurrentUser.CreateSubKey("software\TALSAREN\VcView Convert\Export").Close()
        If Directory.Exists(EventLogFolder) Then Directory.Delete(EventLogFolder, True)
    End Sub

    Public Function GetSetting(ByVal SubKey As String, ByVal Name As String) As Object
        Dim Key As RegistryKey = Registry.LocalMachine.OpenSubKey(("software\TALSAREN\VcAutoConvert\" & SubKey).TrimEnd("\"c))
        GetSetting = Key.GetValue(Name)
        Key.Close()
    End Function

    Public Function GetExport(ByVal Name As String) As Object
        Dim Key As RegistryKey = Registry.CurrentUser.OpenSubKey("software\TALSAREN\VcView Convert\Export")
        GetExport = Key.GetValue(Name)
        Key.Close()
    End Function

    Public Function NewFolder() As String
        Folders += 1
        NewFolder = Path.Combine(Root, "folder" & Folders)
        Directory.CreateDirectory(NewFolder)
    End Function

    ''' <summary>
    ''' A page with a red left half and a blue right half, as a PNG under any name.
    ''' </summary>
    Public Function MakeImage(ByVal FilePath As String, ByVal Width As Integer, ByVal Height As Integer) As String
        Using Image As New Bitmap(Width, Height), g As Graphics = Graphics.FromImage(Image)
            g.Clear(Color.Red)
            g.FillRectangle(Brushes.Blue, Width \ 2, 0, Width - Width \ 2, Height)
            Image.Save(FilePath, Imaging.ImageFormat.Png)
        End Using
        Return FilePath
    End Function

    Public Function ReadImage(ByVal FilePath As String) As Bitmap
        Using Image As Image = Image.FromFile(FilePath)
            Return New Bitmap(Image)
        End Using
    End Function

    ''' <summary>
    ''' Opens the main window, which loads its settings.
    ''' </summary>
    Public Function StartForm() As frm_Main
        Dim Form As New frm_Main()
        Form.Show()
        Pump()
        Return Form
    End Function

    Public Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
            Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>
    ''' Handles window events until the condition holds or the seconds have passed.
    ''' </summary>
    Public Function WaitFor(ByVal Condition As Func(Of Boolean), Optional ByVal Seconds As Integer = 30) As Boolean
        Dim Until As DateTime = DateTime.Now.AddSeconds(Seconds)
        Do Until Condition() OrElse DateTime.Now > Until
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return Condition()
    End Function

    Public Function CallPrivate(ByVal Form As Object, ByVal Name As String, ByVal ParamArray Args() As Object) As Object
        Try
            Return Form.GetType().GetMethod(Name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Form, Args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    Public Function GetPrivate(ByVal Form As Object, ByVal Name As String) As Object
        Return Form.GetType().GetField(Name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Form)
    End Function

    ''' <summary>
    ''' Runs an action that may open message boxes or dialogs, answers each with OK and returns
    ''' their titles.
    ''' </summary>
    Public Function Answering(ByVal Action As Action) As List(Of String)
        Dim Titles As New List(Of String)
        Dim Main As Form() = Application.OpenForms.Cast(Of Form).ToArray()
        Using Timer As New System.Windows.Forms.Timer()
            Timer.Interval = 50
            AddHandler Timer.Tick, Sub()
                                       For Each Dialog As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                           If Dialog.Visible AndAlso Dialog.Modal AndAlso Not Main.Contains(Dialog) Then
                                               Titles.Add(Dialog.Text)
                                               Dialog.DialogResult = DialogResult.OK
                                           End If
                                       Next
                                   End Sub
            Timer.Start()
            Action()
            Timer.Stop()
        End Using
        Return Titles
    End Function

    ''' <summary>
    ''' The texts of the event log entries written so far.
    ''' </summary>
    Public Function LogEntries() As String()
        If Not Directory.Exists(EventLogFolder) Then Return New String() {}
        Return Directory.GetFiles(EventLogFolder, "*.log").OrderBy(Function(f) CInt(Path.GetFileNameWithoutExtension(f))).Select(Function(f) File.ReadAllText(f)).ToArray()
    End Function

End Module
