Imports System.IO
Imports System.Threading

' The tests share the program's windows and settings, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests that drive the program's windows. The user's saved settings are kept out of
''' reach: My.Settings is pointed at a fresh folder before the program first reads it.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Protected Shared ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "raffle-tests")

    Shared Sub New()
        If Directory.Exists(Work) Then Directory.Delete(Work, True)
        Directory.CreateDirectory(Work)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Work, "config"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Work, "data"))
    End Sub

    ''' <summary>The message boxes answered by Answer, their texts in order.</summary>
    Protected ReadOnly Said As New List(Of String)

    ''' <summary>What the speech stand-ins said during the test, a line each.</summary>
    Protected ReadOnly Spoken As New IO.StringWriter()
    Private ReadOnly console As IO.TextWriter = System.Console.Out

    Public Sub New()
        Settings.Reset()
        System.Console.SetOut(Spoken)
    End Sub

    ''' <summary>The main window as the other windows reach it, shown.</summary>
    Friend Shared Function OpenMain() As Global.Raffle.main
        Dim m = Global.Raffle.My.MyProject.Forms.main
        m.Show()
        Pump(100)
        Return m
    End Function

    ''' <summary>Raises a timer's Tick once, as the timer itself does.</summary>
    Protected Shared Sub Tick(t As Windows.Forms.Timer, Optional times As Integer = 1)
        For i = 1 To times
            GetType(Windows.Forms.Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(t, {EventArgs.Empty})
        Next
    End Sub

    Friend Shared ReadOnly Property Settings As Global.Raffle.My.MySettings
        Get
            Return Global.Raffle.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Runs the window's messages for ms milliseconds.</summary>
    Protected Shared Sub Pump(ms As Integer)
        Dim sw = Stopwatch.StartNew()
        Do While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Answers every message box that opens from now on by clicking the button named.</summary>
    Protected Sub Answer(button As String)
        Dim t As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name <> "MessageBoxForm" Then Continue For
                                   Dim b = AllControls(f).OfType(Of Button).FirstOrDefault(Function(x) x.Text.Replace("&", "") = button)
                                   If b Is Nothing Then Continue For
                                   Said.Add(String.Join(" ", f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Select(Function(x) TryCast(x.GetValue(f), String))))
                                   b.PerformClick()
                               Next
                           End Sub
        t.Start()
        answerers.Add(t)
    End Sub

    Private ReadOnly answerers As New List(Of Windows.Forms.Timer)

    Protected Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        System.Console.SetOut(console)
        For Each t In answerers
            t.Dispose()
        Next
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub
End Class
