' What the tests share: fresh databases in the tests' folder (Application.StartupPath, where the
' program looks for them), SQL on them, and a user who answers the program's message and input boxes.
Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

Public Module TestSupport
    ''' <summary>Messages the program showed during the last Answering call.</summary>
    Public Said As New List(Of String)

    ''' <summary>Closes the program's connections and makes every database anew from its SQL.</summary>
    Public Sub FreshDatabases()
        ' Statements the last test left behind are finalized while their connections still stand.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        If Lornefen.Module1.cnx IsNot Nothing Then Lornefen.Module1.cnx.Close()
        If Lornefen.Module1.cnx1 IsNot Nothing Then Lornefen.Module1.cnx1.Close()
        For Each db In {"ChangeG.mdb|ChangeG.sql", "BDA.mdb|ChangeG.sql", "Coursj.mdb|Coursj.sql", "Bureaux.mdb|Bureaux.sql"}
            Dim p = db.Split("|"c)
            MakeDatabase(p(0), p(1))
        Next
    End Sub

    ''' <summary>Makes a database anew (path relative to the tests' folder) from one of the program's SQL files.</summary>
    Public Sub MakeDatabase(db As String, sqlFile As String)
        File.Delete(Path.Combine(Application.StartupPath, db))
        Dim sh = Process.Start(New ProcessStartInfo("sh", "-c ""sqlite3 -bail '" & db & "' < '" & sqlFile & "'""") With {.UseShellExecute = False, .WorkingDirectory = Application.StartupPath})
        sh.WaitForExit()
        Assert.Equal(0, sh.ExitCode)
    End Sub

    ''' <summary>Runs SQL straight on a database, with values for its ? in order; returns the first column of the first row.</summary>
    Public Function Sql(text As String, Optional db As String = "ChangeG.mdb", Optional values As Object() = Nothing) As Object
        Using c As New SqliteConnection("Data Source=" & Path.Combine(Application.StartupPath, db))
            c.Open()
            Using cmd As New SqliteCommand(text, c)
                For Each v In If(values, {})
                    cmd.Parameters.Add(New SqliteParameter With {.Value = v})
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Lets the screens run (their timers, activations) for ms milliseconds.</summary>
    Public Sub Pump(ms As Integer)
        Dim sw = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>The menu, shown as the program shows it once started.</summary>
    Public Function Menu() As Lornefen.FMenu
        Dim m = Lornefen.My.MyProject.Forms.FMenu
        m.Show()
        m.Activate()
        Pump(300)
        Return m
    End Function

    ''' <summary>Runs a step of the program while a user answers its boxes: each input box gets the next
    ''' reply, a Yes/No box the next reply if it is "Oui"/"Non" (else Yes), a message box is read and closed.</summary>
    Public Sub Answering(stepToRun As Action, ParamArray replies() As String)
        Dim queue As New Queue(Of String)(replies)
        Said.Clear()
        Dim user As New Timer With {.Interval = 100}
        AddHandler user.Tick, Sub()
                                  For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                      If f.GetType().Name.Contains("MessageBox") Then
                                          Dim fld = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                          Said.Add(If(fld Is Nothing, f.Text, CStr(fld.GetValue(f))))
                                          Dim buttons = f.Controls.OfType(Of Button)().ToList()
                                          Dim no = buttons.FirstOrDefault(Function(b) b.DialogResult = DialogResult.No OrElse b.Text = "No")
                                          Dim yes = buttons.FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text = "Yes")
                                          If no IsNot Nothing AndAlso queue.Count > 0 AndAlso queue.Peek() = "Non" Then queue.Dequeue() : f.DialogResult = DialogResult.No : Exit For
                                          If yes IsNot Nothing AndAlso queue.Count > 0 AndAlso queue.Peek() = "Oui" Then queue.Dequeue()
                                          f.DialogResult = If(yes IsNot Nothing, DialogResult.Yes, DialogResult.OK)
                                          f.Close()
                                          Exit For
                                      ElseIf f.GetType() Is GetType(Form) AndAlso f.Modal AndAlso f.Controls.OfType(Of TextBox)().Count = 1 Then
                                          f.Controls.OfType(Of TextBox)().First().Text = If(queue.Count > 0, queue.Dequeue(), "")
                                          f.DialogResult = DialogResult.OK
                                          Exit For
                                      End If
                                  Next
                              End Sub
        user.Start()
        Try
            stepToRun()
            Application.DoEvents()
        Finally
            user.Stop()
        End Try
    End Sub
End Module
