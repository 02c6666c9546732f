Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports Microsoft.Win32

' One form, one registry: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own form1, its My.Forms default instance, as a user would. Each test gets
''' a new instance and leaves the registry values under Software\CPA as it found them.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private Const CpaKey As String = "Software\CPA"
    Private ReadOnly _saved As New Dictionary(Of String, Object)
    Private ReadOnly _culture As CultureInfo = Thread.CurrentThread.CurrentCulture

    ''' <summary>Numbers and dates read as in en-US; the registry values are noted to be put back.</summary>
    Protected Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(CpaKey)
            If key IsNot Nothing Then
                For Each name As String In key.GetValueNames()
                    _saved(name) = key.GetValue(name)
                Next
            End If
        End Using
    End Sub

    ''' <summary>Shows form1 behind the expiry check: its Load handler is taken off first.</summary>
    Protected Function ShowBehindCheck() As form1
        Dim form As form1 = My.MyProject.Forms.form1
        RemoveHandler form.Load, DirectCast([Delegate].CreateDelegate(GetType(EventHandler), form, "Form1_Load"), EventHandler)
        form.Show()
        Return form
    End Function

    ''' <summary>Runs the action, closing each message box it raises; returns their texts.</summary>
    Protected Shared Function Messages(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If box.GetType().Name <> "MessageBoxForm" Then Continue For
                        ' Mono's message box keeps its text in a private field.
                        texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                        box.Close()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>Raises a control's event as Windows would, through its On... method.</summary>
    Protected Shared Sub Raise(control As Control, method As String)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Lets the form's timers run for a while.</summary>
    Protected Shared Sub Pump(milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = _culture
        My.MyProject.Forms.form1 = Nothing
        My.MyProject.Forms.Form2 = Nothing
        My.MyProject.Forms.Form3 = Nothing
        My.MyProject.Forms.RateOfTurn_1 = Nothing
        Registry.CurrentUser.DeleteSubKeyTree(CpaKey, False)
        If _saved.Count = 0 Then Return
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(CpaKey)
            For Each saved As KeyValuePair(Of String, Object) In _saved
                key.SetValue(saved.Key, saved.Value)
            Next
        End Using
    End Sub

End Class
