'Starts the menu as the program does (My.Forms.MainForm, the startup form), answers its message boxes and reads the
'launch log of stubs/launched. The tests run on the C: drive of stubs/start.sh.
Public Module Menu

    Public Const LaunchLog As String = "/powerdialer/launch.log"
    Public Messages As New List(Of String)
    Public Answer As String = "OK"
    Private WithEvents Answerer As Timer

    Public Sub Reset()
        CloseAll()
        Environment.CurrentDirectory = "/" 'the C: drive of stubs/start.sh; xunit's runner moves to the tests' folder
        For Each name As String In {"zoomacc.ini", "zoomaccCID.ini", "startdate.ini", "VerNum.ini"}
            IO.File.Delete("/powerdialer/bin/" & name)
        Next
        IO.File.Delete(LaunchLog)
        Messages.Clear()
        Answer = "OK"
    End Sub

    'Shows the menu with zoomacc.ini holding the given lines of [Data], if any.
    Public Function Start(ParamArray data As String()) As MainForm
        If data.Length > 0 Then IO.File.WriteAllLines("c:\powerdialer\bin\zoomacc.ini", {"[Data]"}.Concat(data))
        Answerer = New Timer With {.Interval = 50, .Enabled = True}
        Dim menu As MainForm = Global.MainMenu.My.MyProject.Forms.MainForm
        menu.Show()
        Pump(200)
        Return menu
    End Function

    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If box.GetType().Name <> "MessageBoxForm" Then Continue For
            Messages.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
            box.Controls.OfType(Of Button).First(Function(b) b.Text = Answer).PerformClick()
        Next
    End Sub

    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    'Raises an event that the menu handles but a test can't cause with a click, such as OnDoubleClick.
    Public Sub Raise(ByVal target As Control, ByVal method As String)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    'The lines of the launch log, once it has count of them (the stand-ins run on their own).
    Public Function Launches(Optional ByVal count As Integer = 1) As String()
        Dim lines As String() = {}
        For i As Integer = 1 To 100
            If IO.File.Exists(LaunchLog) Then lines = IO.File.ReadAllLines(LaunchLog)
            If lines.Length >= count Then Exit For
            Pump(50)
        Next
        Return lines
    End Function

    Public Function Ini(ByVal key As String, Optional ByVal file As String = "zoomacc.ini") As String
        Return ReadINI("Data", key, "c:\powerdialer\bin\" & file)
    End Function

    Public Sub CloseAll()
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        Answerer?.Dispose()
    End Sub

End Module

'Each test starts on a clean C: drive as a trial user (no start date yet) and closes what it opened.
Public MustInherit Class MenuTest
    Implements IDisposable

    Public Sub New()
        Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

End Class
