Imports System.Collections.ObjectModel
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts EVVANO PLAYER as My.Application does (its command line, OnCreateMainForm, then the main
''' form shown) from empty saved favourites, and closes every window after the test.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected Form As ZALSATRO.Form1

    Protected Sub New()
        Try
            DeleteSetting("SaveRestoreListBox")
        Catch ex As ArgumentException
        End Try
        Start()
    End Sub

    ''' <summary>Starts the program again, as a new run with this command line.</summary>
    Protected Sub Start(ParamArray commandLine() As String)
        Dim app As ZALSATRO.My.MyApplication = ZALSATRO.My.MyProject.Application
        GetType(ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(app, New ReadOnlyCollection(Of String)(commandLine))
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Form = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        Form.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Raises DoubleClick as the mouse does on the selected item.</summary>
    Protected Shared Sub DoubleClick(control As Control)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Serves this file at this address (host/path) through the web server stand-in, as the proxy
    ''' of every web request.
    ''' </summary>
    Protected Shared Sub ServeWeb(address As String, text As String)
        Dim site = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.Combine(site, address)))
        IO.File.WriteAllText(IO.Path.Combine(site, address), text)
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", WebServer.Listen(site, 0))
    End Sub

    ''' <summary>
    ''' Answers the next file dialog, once it is open, with this path and its Open or Save button.
    ''' </summary>
    Protected Shared Sub AnswerFileDialog(path As String)
        AnswerWindow("DialogForm",
            Sub(dialog)
                dialog.Controls.OfType(Of ComboBox)().Last(Function(box) box.GetType() Is GetType(ComboBox)).Text = path
                dialog.Controls.OfType(Of Button)().First(Function(button) button.Text = "Open" OrElse button.Text = "Save").PerformClick()
            End Sub)
    End Sub

    ''' <summary>Answers the next window of this type (a file dialog, a message box) once it is open.</summary>
    Protected Shared Sub AnswerWindow(typeName As String, answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim window = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = typeName)
                If window Is Nothing Then Return
                timer.Stop()
                answer(window)
            End Sub
        timer.Start()
    End Sub

    ''' <summary>Makes each click in turn, closing the message box it shows; returns how many were shown.</summary>
    Protected Shared Function MessagesShownBy(ParamArray clicks() As Action) As Integer
        Dim shown = 0
        For Each click In clicks
            AnswerWindow("MessageBoxForm",
                Sub(box)
                    shown += 1
                    box.Close()
                End Sub)
            click()
        Next
        Return shown
    End Function

    ''' <summary>The open window of this type, or Nothing.</summary>
    Protected Shared Function OpenWindow(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
            window.Close()
        Next
    End Sub

End Class
