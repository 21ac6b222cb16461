Imports System.IO
Imports System.Reflection

''' <summary>
''' Starts the program's Form1 as My.MyApplication does (its default instance), in a temporary
''' working folder, and answers the message boxes and file dialogs it opens. On Mono these are
''' forms of the same thread, so a WinForms timer sees them while they wait.
''' </summary>
Module Harness

    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    ''' <summary>Makes a new empty working folder current and returns it.</summary>
    Function NewWorkFolder() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ToolTimer.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Directory.SetCurrentDirectory(dir)
        Return dir
    End Function

    ''' <summary>Starts Form1 in the current folder; the licence warning's text is added to shown.</summary>
    Function StartForm1(Optional shown As List(Of String) = Nothing) As Form1
        Dim f As Form1 = Nothing
        Dim texts As List(Of String) = Answering(Sub()
                                                     f = Global.ToolTimer.My.MyProject.Forms.Form1
                                                     f.Show()
                                                 End Sub)
        If shown IsNot Nothing Then shown.AddRange(texts)
        Return f
    End Function

    ''' <summary>
    ''' Runs the action while a timer closes each message box, whose text it returns, and answers a
    ''' file dialog by typing fileName and pressing its open or save button.
    ''' </summary>
    Function Answering(action As Action, Optional dialog As FileDialog = Nothing, Optional fileName As String = Nothing) As List(Of String)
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
    Sub Pump(milliseconds As Integer)
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do While watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Calls one of Form1's own private members, as its handlers do.</summary>
    Function Invoke(f As Form1, name As String, ParamArray args As Object()) As Object
        Return GetType(Form1).GetMethod(name, Hidden Or BindingFlags.Public).Invoke(f, args)
    End Function

End Module
