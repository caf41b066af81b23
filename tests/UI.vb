Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs each test's body on one thread with a message loop, as the program's own UI thread, with an
''' emulator image made by stubs/new-image.
''' </summary>
Public Module UI
    Public ReadOnly Bin As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly Image As String = IO.Path.Combine(IO.Path.GetTempPath(), "tests-emulator.img")
    Private ReadOnly Invoker As Control = StartThread()
    Private DialogError As Exception

    Private Function StartThread() As Control
        IO.Directory.CreateDirectory(IO.Path.Combine(Bin, "maps")) ' the launcher makes it before an editor starts
        Dim ready As New ManualResetEvent(False)
        Dim invoker As Control = Nothing
        Dim t As New Thread(Sub()
                                invoker = New Control
                                invoker.CreateControl()
                                ready.Set()
                                Application.Run()
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ready.WaitOne()
        Return invoker
    End Function

    ''' <summary>Runs body on the UI thread, and rethrows what it or a dialog's action threw.</summary>
    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        DialogError = Nothing
        Invoker.Invoke(Sub()
                           Try
                               body()
                           Catch ex As Exception
                               failure = ex
                           End Try
                       End Sub)
        If failure Is Nothing Then failure = DialogError
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Once a form of type T shows, runs act on it, then closes it.</summary>
    Public Sub OnDialog(Of T As Form)(act As Action(Of T))
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim f As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible)
                                   If f Is Nothing Then Return
                                   timer.Stop()
                                   Try
                                       act(f)
                                   Catch ex As Exception
                                       If DialogError Is Nothing Then DialogError = ex
                                   Finally
                                       f.Close()
                                   End Try
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Makes a new emulator image (no file when title is Nothing and exists is False).</summary>
    Public Sub NewImage(Optional title As String = Nothing, Optional code As String = "ABCE", Optional exists As Boolean = True)
        Environment.SetEnvironmentVariable("EMULATOR_IMAGE", Image)
        IO.File.Delete(Image)
        If Not exists Then Return
        Dim args As String = """" & Image & """" & If(title Is Nothing, "", " """ & title & """ " & code)
        Using p As Process = Process.Start(New ProcessStartInfo("bash", """" & IO.Path.Combine(Bin, "..", "stubs", "new-image") & """ " & args) With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
    End Sub

    Public Sub Poke(offset As Integer, ParamArray bytes As Byte())
        Using f As New IO.FileStream(Image, IO.FileMode.Open)
            f.Position = offset
            f.Write(bytes, 0, bytes.Length)
        End Using
    End Sub
    Public Function Peek(offset As Integer) As Byte
        Using f As New IO.FileStream(Image, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            f.Position = offset
            Return CByte(f.ReadByte())
        End Using
    End Function
End Module
