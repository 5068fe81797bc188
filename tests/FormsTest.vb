Imports System.Reflection
Imports Decision.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: each runs the program's own forms (its My.Forms default instances) on a
''' database of its own, in a new folder that |DataDirectory| points at, and closes every form
''' it left open.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Private ReadOnly DataDirectory As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Protected Sub New()
        IO.Directory.CreateDirectory(DataDirectory)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Decisions.sql"), IO.Path.Combine(DataDirectory, "Decisions.sql"))
        AppDomain.CurrentDomain.SetData("DataDirectory", DataDirectory)
    End Sub

    Friend ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>The open forms of the given type.</summary>
    Protected Shared Function OpenForms(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T)().ToList()
    End Function

    ''' <summary>How many handles this process holds open on the test's Decisions.mdb.</summary>
    Protected Function HandlesOnTheDatabase() As Integer
        Dim database As String = IO.Path.Combine(DataDirectory, "Decisions.mdb")
        Return IO.Directory.GetFiles("/proc/self/fd").Count(Function(fd) Mono.Unix.UnixPath.TryReadLink(fd) = database)
    End Function

    ''' <summary>
    ''' Runs the action; each message box that it shows is read, as "caption: text", and closed.
    ''' </summary>
    Protected Shared Function MessageBoxesOf(ByVal action As Action) As List(Of String)
        Dim boxes As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In OpenForms(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        Dim text As Object = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                        boxes.Add(box.Text & ": " & CStr(text))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return boxes
    End Function

    ''' <summary>
    ''' Runs the program's own start; each tick of a timer runs the next step while the program
    ''' runs. Returns once the program has ended; a step left over is not run.
    ''' </summary>
    Protected Shared Function RunProgram(ByVal ParamArray steps As Action()) As Integer
        Dim done As Integer = 0
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    If done < steps.Length Then
                        done += 1
                        steps(done - 1)()
                    Else
                        CloseOpenForms()
                    End If
                End Sub
            timer.Start()
            Call New MyApplication().Run(New String() {})
        End Using
        Return done
    End Function

    Private Shared Sub CloseOpenForms()
        For Each open As Form In OpenForms(Of Form)()
            open.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseOpenForms()
        IO.Directory.Delete(DataDirectory, True)
    End Sub
End Class
