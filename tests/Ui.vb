' The program runs once per process at a time: its forms are shared default instances.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs Song Bank inside a test as SongBank.exe runs it: My.Application.Run on one STA thread,
''' with Form1 as its main form. A second timer answers the message boxes that the program shows.
''' </summary>
Friend Module Ui

    ''' <summary>Captions of the message boxes answered since the last Run, in order.</summary>
    Public Captions As New List(Of String)

    ''' <summary>Answers for the next message boxes, in order; OK (or the first button) once empty.</summary>
    Public Answers As New Queue(Of DialogResult)

    ''' <summary>Handles a modal window that is not a message box (a file dialog, say); True once it has.</summary>
    Public OnDialog As Func(Of Form, Boolean)

    ''' <summary>
    ''' Starts the program with these command-line arguments, runs check once Form1 is shown, then
    ''' closes Form1 and waits for the program to end. An exception in check fails the test.
    ''' </summary>
    Public Sub Run(ByVal args As String(), ByVal check As Action(Of Song_Bank.Form1))
        Dim failure As Exception = New Exception("The program ended before Form1 was shown")
        Captions.Clear()
        Dim t As New Threading.Thread(
            Sub()
                Dim answerer As New Timer With {.Interval = 100}
                AddHandler answerer.Tick, AddressOf Answer
                answerer.Start()
                Dim starter As New Timer With {.Interval = 50}
                Dim main = Song_Bank.My.MyProject.Forms.Form1
                AddHandler main.Shown, Sub() starter.Start()
                AddHandler starter.Tick,
                    Sub()
                        starter.Stop()
                        Try
                            failure = Nothing
                            check(main)
                        Catch ex As Exception
                            failure = ex
                        End Try
                        main.Close()
                    End Sub
                Song_Bank.My.MyProject.Application.Run(args)
                answerer.Dispose()
                starter.Dispose()
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        t.Join()
        OnDialog = Nothing
        Answers.Clear()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Points the save folder at a new empty folder and forgets imports, author and background,
    ''' as on a first start; What's New stays away. Returns the folder.
    ''' </summary>
    Public Function NewBank() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "songbank-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        With Song_Bank.My.MySettings.Default
            .SaveLocation = folder
            .ExtraExtra = ""
            .root = ""
            .name = ""
            .DisplayWhatsNew = False
        End With
        Return folder
    End Function

    ''' <summary>Writes a song file of the 21 lines that OpenSong reads (key 4 is C) and returns its path.</summary>
    Public Function WriteSong(ByVal folder As String, ByVal title As String, Optional ByVal year As String = "2020",
                              Optional ByVal lyrics As String = "first line%0Asecond line") As String
        Dim file = Path.Combine(folder, title & ".sb")
        Dim lines As New List(Of String) From {title, "5", "6", year, "the sea", "", "", "Blue", lyrics, "4", "C", "G", "Am"}
        lines.AddRange(Enumerable.Repeat("", 7))
        lines.Add(String.Join(" ", Enumerable.Repeat("0", 47)))
        IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    ''' <summary>Answers the next file dialog (Save or Open) as a user would: types this path and presses its button.</summary>
    Public Sub PickFile(ByVal file As String)
        OnDialog = Function(f As Form)
                       f.Controls.OfType(Of ComboBox)().Last(Function(c) c.GetType() Is GetType(ComboBox)).Text = file
                       f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                       OnDialog = Nothing
                       Return True
                   End Function
    End Sub

    ''' <summary>Lets the program's own message loop run for a while, as a user's pause would.</summary>
    Public Sub Wait(Optional ByVal milliseconds As Integer = 300)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Raises a control's event as Windows would, through its protected On... method.</summary>
    Public Sub Raise(ByVal c As Control, ByVal onEvent As String, ByVal e As EventArgs)
        c.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Dim wanted = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
                Dim buttons = f.Controls.OfType(Of Button)().ToList()
                Dim button = If(buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = wanted.ToString()), buttons.First())
                Captions.Add(f.Text)
                button.PerformClick()
            ElseIf OnDialog IsNot Nothing AndAlso OnDialog(f) Then
            End If
            Return
        Next
    End Sub
End Module
