Imports System.Reflection

''' <summary>
''' Starts the launcher as a user does, Form1.Main on a thread of its own, in a new working folder
''' that holds the game's stand-in or not, and clicks the controls of its windows.
''' </summary>
Friend Class Launcher
    Implements IDisposable

    Private Shared ReadOnly forms As FormCollection = Application.OpenForms
    Private Shared ReadOnly onClick As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic)
    Private ReadOnly ui As Thread
    Private failure As Exception
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New(Optional ByVal withGame As Boolean = True)
        Directory.CreateDirectory(folder)
        If withGame Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "doom3.exe"), Path.Combine(folder, "doom3.exe"))
        Environment.CurrentDirectory = folder
        ui = New Thread(Sub()
                            Try
                                Form1.Main()
                            Catch ex As Exception
                                failure = ex
                            End Try
                        End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Window(Of Form1)()
    End Sub

    ''' <summary>The shown window of type T, once it is open.</summary>
    Public Function Window(Of T As Form)() As T
        Dim found As T = Nothing
        Assert.True(Until(Function()
                              found = forms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                              Return found IsNot Nothing
                          End Function), GetType(T).Name & " did not open; the launcher failed with: " & failure?.ToString())
        Return found
    End Function

    ''' <summary>Whether every window of type T has closed.</summary>
    Public Function IsClosed(Of T As Form)() As Boolean
        Return Until(Function() Not forms.OfType(Of T)().Any(Function(f) f.Visible))
    End Function

    ''' <summary>Clicks the named control of the open window of type T, as a mouse click does.</summary>
    Public Sub Click(Of T As Form)(ByVal name As String)
        Dim form As T = Window(Of T)()
        Dim control As Control = form.Controls.Find(name, True)(0)
        form.BeginInvoke(New MethodInvoker(Sub() onClick.Invoke(control, {EventArgs.Empty})))
    End Sub

    ''' <summary>The lines that the stand-in has logged, once there are count of them.</summary>
    Public Function Log(ByVal count As Integer) As String()
        Dim lines As String() = {}
        Until(Function()
                  If File.Exists("doom3.log") Then lines = File.ReadAllLines("doom3.log")
                  Return lines.Length >= count
              End Function)
        Return lines
    End Function

    ''' <summary>Whether Form1.Main has returned, which ends the launcher.</summary>
    Public Function Ended() As Boolean
        Return ui.Join(TimeSpan.FromSeconds(20))
    End Function

    Private Shared Function Until(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(20)
        Do
            Try
                If condition() Then Return True
            Catch ex As Exception When TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is IOException
                ' The UI thread changed the open forms, or the stand-in is still writing its log.
            End Try
            Thread.Sleep(50)
        Loop While Date.Now < deadline
        Return False
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes the topmost window until none is left, as a modal dialog must close before its owner.
        Until(Function()
                  If forms.Count > 0 Then
                      Dim top As Form = forms(forms.Count - 1)
                      top.BeginInvoke(New MethodInvoker(AddressOf top.Close))
                  End If
                  Return ui.Join(500)
              End Function)
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Directory.Delete(folder, True)
    End Sub
End Class
