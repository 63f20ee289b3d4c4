Imports System.IO
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What every test shares: its own copy of data.mdb, the program's forms reset, and the message
''' boxes the program shows closed by a timer and kept for the test to read.
''' </summary>
Public Module TestEnv
    ''' <summary>The texts (message, then caption) of the message boxes closed during Answer.</summary>
    Public Messages As New List(Of String)

    ''' <summary>
    ''' Closes every open form, makes a new data.mdb from data.sql in a temp folder and points
    ''' |DataDirectory| at it. Returns the path of the new file.
    ''' </summary>
    Public Function FreshDb() As String
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Dim dir As String = Path.Combine(Path.GetTempPath(), "mojtame-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Dim file As String = Path.Combine(dir, "data.mdb")
        Using con As New SqliteConnection("Data Source=" & file)
            con.Open()
            Using cmd As New SqliteCommand(IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.sql")), con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Messages.Clear()
        Return file
    End Function

    ''' <summary>A fresh data.mdb (with the rows the SQL adds, if any) and main shown as after sign-in.</summary>
    Public Function ShowMain(Optional ByVal seed As String = "") As main
        FreshDb()
        If seed <> "" Then Rows(seed)
        mojtame.My.MyProject.Forms.main.Show()
        Return mojtame.My.MyProject.Forms.main
    End Function

    ''' <summary>The user's click (or double-click) on a cell of a grid: the cell becomes current and the grid raises its event.</summary>
    Public Sub ClickCell(ByVal grid As DataGridView, ByVal col As Integer, ByVal row As Integer, Optional ByVal twice As Boolean = False)
        grid.CurrentCell = grid(col, row)
        GetType(DataGridView).GetMethod(If(twice, "OnCellDoubleClick", "OnCellClick"), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(col, row)})
    End Sub

    ''' <summary>Runs SQL on the test's data.mdb and returns the rows.</summary>
    Public Function Rows(ByVal sql As String) As DataTable
        Dim t As New DataTable
        Using con As New SqliteConnection("Data Source=" & Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "data.mdb"))
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                t.Load(cmd.ExecuteReader())
            End Using
        End Using
        Return t
    End Function

    ''' <summary>
    ''' Runs an action with a test-made xdg-open first on PATH and returns what the action handed to
    ''' it (the file or address), or Nothing when it handed it nothing within ten seconds.
    ''' </summary>
    Public Function Opened(ByVal action As Action) As String
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        Dim opener = Path.Combine(dir, "xdg-open")
        File.WriteAllText(opener, "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > """ & dir & "/got.tmp"" && mv """ & dir & "/got.tmp"" """ & dir & "/got""" & vbLf)
        Shell("chmod +x " & opener, , True)
        Dim path0 = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", dir & ":" & path0)
        Try
            action()
            Dim got = Path.Combine(dir, "got")
            For i = 1 To 100
                If File.Exists(got) Then Return File.ReadAllText(got)
                Threading.Thread.Sleep(100)
            Next
            Return Nothing
        Finally
            Environment.SetEnvironmentVariable("PATH", path0)
        End Try
    End Function

    ''' <summary>
    ''' Runs an action; each message box it opens is answered with the given result, and each
    ''' InputBox with the given text.
    ''' </summary>
    Public Sub Answer(ByVal action As Action, Optional ByVal result As DialogResult = DialogResult.OK, Optional ByVal input As String = "")
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                           Messages.Add(CStr(text?.GetValue(f)) & " | " & f.Text)
                                           f.DialogResult = result
                                       ElseIf f.GetType() Is GetType(Form) AndAlso f.Modal Then
                                           f.Controls.OfType(Of TextBox).First().Text = input
                                           f.DialogResult = DialogResult.OK
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
    End Sub
End Module
