Imports System.IO
Imports System.Reflection

' The program's forms and working folder are shared by the whole process, so tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One run of the program: Form1 started as My.MyApplication starts it (its default instance), in
''' a temporary working folder. Message boxes and file dialogs are forms of the same thread on
''' Mono, so a WinForms timer answers them while they wait.
''' </summary>
Class ProgramRun
    Implements IDisposable

    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    Public ReadOnly Folder As String
    Public ReadOnly Form As Form1
    ''' <summary>The texts of the message boxes shown while Form1 started.</summary>
    Public ReadOnly Shown As List(Of String)

    ''' <summary>Starts Form1 in the given folder, or in a new empty one.</summary>
    Public Sub New(Optional folder As String = Nothing)
        If folder Is Nothing Then
            folder = Path.Combine(Path.GetTempPath(), "ToolTimer.Tests." & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(folder)
        End If
        Me.Folder = folder
        Directory.SetCurrentDirectory(folder)
        Dim started As Form1 = Nothing
        Shown = Answering(Sub()
                              started = Global.ToolTimer.My.MyProject.Forms.Form1
                              started.Show()
                          End Sub)
        Form = started
    End Sub

    Public ReadOnly Property Form2 As Form2
        Get
            Return Global.ToolTimer.My.MyProject.Forms.Form2
        End Get
    End Property

    ''' <summary>The sound the media player stand-in was last asked to play.</summary>
    Public ReadOnly Property Played As String
        Get
            Return Form.AxWindowsMediaPlayer1.URL
        End Get
    End Property

    ''' <summary>
    ''' Runs the action while a timer closes each message box, whose text it returns, and answers
    ''' the file dialog by typing fileName and pressing its open or save button.
    ''' </summary>
    Public Function Answering(action As Action, Optional dialog As FileDialog = Nothing, Optional fileName As String = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Using answer As New Timer With {.Interval = 50}
            AddHandler answer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        Dim text As FieldInfo = open.GetType().GetField("msgbox_text", Hidden)
                        If text IsNot Nothing AndAlso open.Visible Then
                            texts.Add(CStr(text.GetValue(open)))
                            open.Close()
                        End If
                    Next
                    If dialog IsNot Nothing Then
                        Dim name As Control = CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(dialog), Control)
                        If name.FindForm() IsNot Nothing AndAlso name.FindForm().Visible Then
                            name.Text = fileName
                            CType(GetType(FileDialog).GetField("openSaveButton", Hidden).GetValue(dialog), Button).PerformClick()
                        End If
                    End If
                End Sub
            answer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>Lets the program's timers run for the given time.</summary>
    Public Sub Pump(milliseconds As Integer)
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do While watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Calls one of Form1's own members that its controls' events call.</summary>
    Public Function [Call](name As String, ParamArray args As Object()) As Object
        Return GetType(Form1).GetMethod(name, Hidden Or BindingFlags.Public).Invoke(Form, args)
    End Function

    ''' <summary>Calls an event handler of Form1 as its control would.</summary>
    Public Sub Handle(name As String)
        [Call](name, Form, EventArgs.Empty)
    End Sub

    ''' <summary>Reads one of Form1's private fields.</summary>
    Public Function Field(name As String) As Object
        Return GetType(Form1).GetField(name, Hidden).GetValue(Form)
    End Function

    ''' <summary>Makes an empty file in the working folder and returns its full path.</summary>
    Public Function NewFile(name As String) As String
        Dim file As String = Path.Combine(Folder, name)
        IO.File.WriteAllText(file, "")
        Return file
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form2.Visible Then Form2.Close()
        If Not Form.IsDisposed Then Form.Close()
    End Sub

End Class
