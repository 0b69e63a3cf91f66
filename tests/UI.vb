Imports System.Reflection
Imports System.Threading

' One UI thread serves every test, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test body on one STA thread with a message loop: the program's default form
''' instances (My.Forms) belong to the thread that asks for them. A timer on that thread answers
''' every modal window (folder or file dialog, MsgBox) with OK and keeps what it said in Modals.
''' </summary>
Module UI
    Public ReadOnly Modals As New List(Of String)
    Private Host As Control

    Sub Run(body As Action)
        If Host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim loopThread As New Thread(Sub()
                                             Host = New Control()
                                             Dim handle = Host.Handle
                                             Dim answer As New Windows.Forms.Timer With {.Interval = 50}
                                             AddHandler answer.Tick, AddressOf AnswerModal
                                             answer.Start()
                                             ready.Set()
                                             Application.Run()
                                         End Sub)
            loopThread.SetApartmentState(ApartmentState.STA)
            loopThread.IsBackground = True
            loopThread.Start()
            ready.WaitOne()
            ' Close every window and end the loop before the runner unloads this domain.
            AddHandler AppDomain.CurrentDomain.DomainUnload,
                Sub()
                    Host.Invoke(Sub()
                                    For Each open In Application.OpenForms.Cast(Of Form).ToList()
                                        open.Dispose()
                                    Next
                                    Application.ExitThread()
                                End Sub)
                    loopThread.Join()
                End Sub
        End If
        Dim failure As Exception = Nothing
        Host.Invoke(Sub()
                        Try
                            body()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub AnswerModal(sender As Object, e As EventArgs)
        Dim modal = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If modal Is Nothing Then Return
        ' Mono's MsgBox window keeps its message in this field; a dialog is known by its caption.
        Dim message = modal.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Modals.Add(If(message Is Nothing, modal.Text, CStr(message.GetValue(modal))))
        ' A file dialog takes its file name only through its own Open button.
        If TypeOf modal.AcceptButton Is Button Then
            CType(modal.AcceptButton, Button).PerformClick()
        Else
            modal.DialogResult = DialogResult.OK
        End If
    End Sub

    ''' <summary>The program's default form instances on this thread.</summary>
    Function Forms() As script_maker.My.MyProject.MyForms
        Return script_maker.My.MyProject.Forms
    End Function

    ''' <summary>New default instances in a new empty working folder; Form1 shown on its start screen.</summary>
    Function Start() As script_maker.Form1
        Dim forms = UI.Forms()
        forms.Form1 = Nothing
        forms.Form2 = Nothing
        forms.Form3 = Nothing
        forms.AboutBox1 = Nothing
        Modals.Clear()
        Environment.CurrentDirectory = NewFolder()
        forms.Form1.Show()
        Return forms.Form1
    End Function

    ''' <summary>Start, then Start New Project with the given name and extension index.</summary>
    Function StartNew(name As String, extIndex As Integer) As script_maker.Form1
        Dim f = Start()
        f.TBStartDocNom.Text = name
        f.CBStartDocExt.SelectedIndex = extIndex
        f.BStartNew.PerformClick()
        Return f
    End Function

    ''' <summary>A file of this repository, found above the test assembly's folder.</summary>
    Function RepoFile(relative As String) As String
        Dim folder = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(folder.FullName, relative))
            folder = folder.Parent
        Loop
        Return Path.Combine(folder.FullName, relative)
    End Function

    Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function
End Module
