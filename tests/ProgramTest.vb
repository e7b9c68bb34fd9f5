Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts EVVANO PLAYER as My.Application does (OnCreateMainForm, then the main form shown) from
''' empty saved favourites, and closes every window after the test.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Form As ZALSATRO.Form1

    Protected Sub New()
        Try
            DeleteSetting("SaveRestoreListBox")
        Catch ex As ArgumentException
        End Try
        Dim app As New ZALSATRO.My.MyApplication()
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Form = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        Form.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Raises DoubleClick as the mouse does on the selected item.</summary>
    Protected Shared Sub DoubleClick(control As Control)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
            window.Close()
        Next
    End Sub

End Class
