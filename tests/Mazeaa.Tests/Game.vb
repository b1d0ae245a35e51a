Imports System.IO
Imports System.Reflection
Imports Maze_aa

''' <summary>
''' Drives Form1 as the program joins it: shown from the working folder that holds the shipped
''' data files, with its menu items clicked, keys raised on the form and Timer1 ticking.
''' </summary>
Module Game
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
    Private ReadOnly onKeyDown As MethodInfo = GetType(Control).GetMethod("OnKeyDown", Hidden)
    Private ReadOnly onTick As MethodInfo = GetType(Timer).GetMethod("OnTick", Hidden)

    Public Function Start() As Form1
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Clicks the item, answers every message box that the click shows with the button named
    ''' answer, and returns the captions of the boxes.
    ''' </summary>
    Public Function Click(ByVal item As MenuItem, Optional ByVal answer As String = "OK") As List(Of String)
        Dim captions As New List(Of String)
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                        If TypeOf box IsNot Form1 AndAlso box.Visible Then
                            captions.Add(box.Text)
                            box.Controls.OfType(Of Button)().First(Function(b) b.Text = answer).PerformClick()
                        End If
                    Next
                End Sub
            closer.Start()
            item.PerformClick()
        End Using
        Return captions
    End Function

    Public Function Load(ByVal form As Form1, ByVal maze As Integer) As List(Of String)
        Return Click(If(maze = 1, form.MenuItem2, form.MenuItem3))
    End Function

    Public Sub Press(ByVal form As Form1, ByVal ParamArray keys() As Keys)
        For Each key As Keys In keys
            onKeyDown.Invoke(form, {New KeyEventArgs(key)})
        Next
    End Sub

    Public Sub Tick(ByVal form As Form1, Optional ByVal times As Integer = 1)
        For i As Integer = 1 To times
            onTick.Invoke(form.Timer1, {EventArgs.Empty})
        Next
    End Sub

    ''' <summary>Ticks Timer1 through the camera drop and returns how many ticks it took.</summary>
    Public Function Land(ByVal form As Form1) As Integer
        Dim ticks As Integer
        Do While CInt(Field(form, "start_aa")) = 1 AndAlso ticks < 100
            Tick(form)
            ticks += 1
        Loop
        Return ticks
    End Function

    ''' <summary>The ids of the running Rpassword.exe processes, which Mono names after its runtime.</summary>
    Public Function PasswordTools() As Integer()
        Dim ids As New List(Of Integer)
        For Each running As Process In Process.GetProcesses()
            Try
                If File.ReadAllText("/proc/" & running.Id & "/cmdline").Contains("Rpassword.exe") Then ids.Add(running.Id)
            Catch ex As IOException
            End Try
        Next
        Return ids.ToArray()
    End Function

    ''' <summary>
    ''' Waits up to five seconds for Rpassword.exe processes that were not running before: Shell
    ''' returns once the process is forked, and its command line names Rpassword.exe only once Mono
    ''' runs it.
    ''' </summary>
    Public Function PasswordToolsStartedSince(ByVal before As Integer()) As Integer()
        Dim started As Integer() = {}
        For attempt As Integer = 1 To 50
            started = PasswordTools().Except(before).ToArray()
            If started.Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return started
    End Function

    Public Function Field(ByVal form As Form1, ByVal name As String) As Object
        Return GetType(Form1).GetField(name, Hidden).GetValue(form)
    End Function

    Public Sub SetField(ByVal form As Form1, ByVal name As String, ByVal value As Object)
        GetType(Form1).GetField(name, Hidden).SetValue(form, value)
    End Sub
End Module
