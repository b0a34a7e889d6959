Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user does: a click or a pointer move raises the control's own event,
''' message boxes are answered as they show, and the message loop runs while timers must tick.
''' </summary>
Public Module Ui
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ' Raises the control's event that is named, Click unless another is.
    Public Sub Raise(ByVal Target As Object, Optional ByVal EventName As String = "Click")
        Target.GetType().GetMethod("On" & EventName, Hidden, Nothing, {GetType(EventArgs)}, Nothing).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs Act. Each message box that shows meanwhile is answered and its text kept; each other
    ''' dialog is handed to OnDialog, then closed.
    ''' </summary>
    Public Function Answering(ByVal Act As Action, Optional ByVal OnDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim Texts As New List(Of String)
        Using Closer As New Timer With {.Interval = 50}
            AddHandler Closer.Tick, Sub()
                                        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            If Not Open.Modal OrElse Not Open.Visible Then Continue For
                                            Dim Text As FieldInfo = Open.GetType().GetField("msgbox_text", Hidden)
                                            If Text IsNot Nothing Then
                                                Texts.Add(Text.GetValue(Open))
                                            ElseIf OnDialog IsNot Nothing Then
                                                OnDialog(Open)
                                            End If
                                            Open.Close()
                                        Next
                                    End Sub
            Closer.Start()
            Act()
        End Using
        Return Texts
    End Function

    ' Runs the message loop for the time given, so that timers tick.
    Public Sub Pump(ByVal Milliseconds As Integer)
        Dim Until As Date = Now.AddMilliseconds(Milliseconds)
        Do While Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' The command lines that the stand-ins in stubs/ recorded, once there are Count of them or
    ' five seconds have passed.
    Public Function Started(ByVal Count As Integer) As String()
        Dim Log As String = Environment.GetEnvironmentVariable("LANVADOR_STUB_LOG")
        Dim Lines As String() = {}
        For i As Integer = 1 To 100
            If IO.File.Exists(Log) Then Lines = IO.File.ReadAllLines(Log).Select(Function(l) l.Trim()).ToArray()
            If Lines.Length >= Count Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Return Lines
    End Function
End Module

''' <summary>
''' Each test starts as on a new Windows machine: no policy set, the Run key present, the settings
''' at their defaults and the stand-ins' log empty. Its windows are closed after it.
''' </summary>
Public MustInherit Class Fresh
    Implements IDisposable

    Protected Sub New()
        For Each Hive As RegistryKey In {Registry.CurrentUser, Registry.LocalMachine}
            Hive.DeleteSubKeyTree("Software\Microsoft\Windows\CurrentVersion\Policies", False)
            Hive.DeleteSubKeyTree("Software\Policies", False)
        Next
        Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\CurrentVersion\Explorer", False)
        Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Windows\CurrentVersion\Run", False)
        Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run").Close()
        LanvaDor.My.MySettings.Default.Reset()
        IO.File.Delete(Environment.GetEnvironmentVariable("LANVADOR_STUB_LOG"))
    End Sub

    ' A main window as the program opens it.
    Protected Function Opened() As LanvaDor.Form1
        Dim Main As New LanvaDor.Form1
        Main.Show()
        Application.DoEvents()
        Return Main
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Open.Dispose()
        Next
    End Sub
End Class
