' Uses the real Form1 under Mono on an X display as a user does: buttons are clicked, and the
' real file dialogs and message boxes are answered with keys by xdotool, run from sh. The last
' line printed is "N passed, N failed"; the exit code is 1 when a test fails.
Module FormTests
    Private ReadOnly Stub As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/CONFIG.TXT"))
    ''' <summary>
    ''' A new GUID-named folder under the temp directory gives each run its own empty place for
    ''' saved files. Main deletes it, with everything in it, before printing the totals.
    ''' </summary>
    Private ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "hbpro-tests-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Pairs As String() = {"12", "34", "56", "78", "910", "1112", "1314", "1516", "1718", "1920", "2122", "2324", "2526", "2728", "2930", "3132"}
    ''' <summary>
    ''' wait_for matches these titles as regexes anchored with ^ and $, so each must equal the
    ''' dialog's title exactly.
    ''' </summary>
    Private Const OpenTitle As String = "Open PRO Config.txt File"
    Private Const SaveTitle As String = "Save PRO Config.txt File"
    Private Const SaveAsTitle As String = "Save Config File As"
    ' Answers the message box that the program shows after a save or a failed load.
    Private Const Message As String = "wait_for '^HBPROConfig$'" & vbLf & "xdotool key Return" & vbLf
    ' Confirms the overwrite that Mono's save dialog asks for when the file exists.
    Private Const Overwrite As String = "xdotool sleep 1.5 key Return" & vbLf

    <STAThread>
    Sub Main()
        Directory.CreateDirectory(Work)
        ' Each key is the text printed after PASS or FAIL, and each value is the test it runs. A
        ' test builds its own form and writes its own file under Work, so it does not read what
        ' another test left.
        Dim tests As New Dictionary(Of String, Action) From {
            {"start: editors, Save and Save As disabled until a load", AddressOf Start},
            {"Get File fills inputs, pairs with colours and names, and enables the form", AddressOf GetFile},
            {"Get File: a short file shows the error and changes nothing, nor does Cancel", AddressOf GetFileErrors},
            {"one pair: the pick sets the colour and the save writes it", AddressOf OnePair},
            {"set all: every pair takes STEREO, then MONO, with its colour", AddressOf SetAll},
            {"reset names: INPUT 01 ... INPUT 32", AddressOf ResetNames},
            {"Save over the file: header, 50 setting lines, loads back the same", AddressOf Save},
            {"Save to a new name writes nothing", AddressOf SaveNewName},
            {"Save As writes the same text to a new file, then over it", AddressOf SaveAs},
            {"Close ends the started program", AddressOf CloseEnds},
            {"drag: the borderless window follows the cursor", AddressOf Drag}}
        Dim passed = 0, failed = 0
        For Each test In tests
            ' A failed Check or any other exception counts the test as failed, and the loop goes
            ' on to the next test.
            Try
                test.Value.Invoke()
                passed += 1
                Console.WriteLine("PASS " & test.Key)
            Catch ex As Exception
                failed += 1
                Console.WriteLine("FAIL " & test.Key & ": " & ex.Message)
            End Try
            ' Forms left over from a test are disposed whether it passed or failed, so a stale
            ' window cannot match the next test's searches. ToList copies OpenForms first, because
            ' disposing a form removes it from that collection during the loop.
            For Each form In Application.OpenForms.Cast(Of Form).ToList()
                form.Dispose()
            Next
        Next
        Directory.Delete(Work, True)
        Console.WriteLine($"{passed} passed, {failed} failed")
        ' The exit code is 0 only when no test failed; otherwise it is 1.
        Environment.Exit(If(failed = 0, 0, 1))
    End Sub

    Private Sub Check(condition As Boolean, what As String)
        If Not condition Then Throw New Exception(what)
    End Sub

    ''' <summary>
    ''' Find searches nested controls too and returns an Object, so callers read Enabled,
    ''' SelectedItem and Text late-bound. A misspelt name throws on the (0) index, and that fails
    ''' the current test.
    ''' </summary>
    Private Function Ctl(form As Form, name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Function Shown() As Form
        Dim form As New HBPRO_Config.Form1()
        form.Show()
        ' One DoEvents lets the new window handle its pending show and paint messages before a
        ' test reads its controls or positions.
        Application.DoEvents()
        Return form
    End Function

    Private Sub Press(form As Form, button As String)
        CType(Ctl(form, button), Button).PerformClick()
    End Sub

    ' Starts the xdotool commands without waiting for them; the first that fails stops them.
    ' wait_for retries the search, since a window that closes while xdotool reads it ends xdotool.
    Private Function Xdo(commands As String) As Process
        ' With -e, sh stops at the first failing command, so its exit code tells whether every
        ' answer was given. Standard input is written once and then closed, which lets sh read the
        ' whole script and end.
        Dim shell = Process.Start(New ProcessStartInfo("sh", "-e") With {.UseShellExecute = False, .RedirectStandardInput = True})
        ' wait_for polls every 0.2 s until a window with that title exists, then waits 0.5 s more
        ' so the window is ready for keys.
        shell.StandardInput.Write("wait_for() { until xdotool search --name ""$1"" >/dev/null 2>&1; do sleep 0.2; done; sleep 0.5; }" & vbLf & commands)
        shell.StandardInput.Close()
        Return shell
    End Function

    ' Clicks the button while xdotool answers the dialogs it opens; False if an answer was not given.
    Private Function Click(form As Form, button As String, answers As String) As Boolean
        ' xdotool starts before the button is pressed, so it is already waiting for any dialog the
        ' click opens.
        Dim answering = Xdo(answers)
        Press(form, button)
        Return Finish(answering)
    End Function

    ' Waits for xdotool while the form goes on handling its messages.
    Private Function Finish(xdo As Process) As Boolean
        ' Without the 20-second limit, a dialog that never appears would leave wait_for polling
        ' forever. Killing sh returns False, and the caller's Check then fails the test.
        Dim clock = Stopwatch.StartNew()
        Do Until xdo.HasExited
            ' DoEvents keeps the form handling its messages, including the dialogs and message
            ' boxes that xdotool answers.
            Application.DoEvents()
            If clock.Elapsed.TotalSeconds > 20 Then xdo.Kill() : Return False
            Threading.Thread.Sleep(20)
        Loop
        Return xdo.ExitCode = 0
    End Function

    Private Function Pick(title As String, file As String) As String
        ' ctrl+a selects the dialog's file name text so the typed path replaces it. Each key is
        ' typed with a 5 ms delay, then Return accepts after 0.3 s. The path sits in single
        ' quotes, so a path with a single quote would break the script.
        Return $"wait_for '^{title}$'{vbLf}xdotool key ctrl+a{vbLf}xdotool type --delay 5 '{file}'{vbLf}xdotool sleep 0.3 key Return{vbLf}"
    End Function

    Private Function Opened(file As String) As Form
        Dim form = Shown()
        Check(Click(form, "BtnGetFile", Pick(OpenTitle, file)), "not loaded: " & file)
        Return form
    End Function

    Private Function Settings(form As Form) As String
        ' All settings join into one string of the form "A B p1 … p16|n1|…|n32". Two forms compare
        ' equal only when both inputs, all 16 pairs and all 32 names match.
        Dim all = Ctl(form, "CBIA").SelectedItem & " " & Ctl(form, "CBIB").SelectedItem
        For Each pair In Pairs
            all &= " " & Ctl(form, "CB" & pair).SelectedItem
        Next
        For channel = 1 To 32
            all &= "|" & Ctl(form, "TBCN" & channel).Text
        Next
        Return all
    End Function

    Private Function Header(form As Form) As String()
        ' Splitting on CRLF or LF gives the label's lines. Save and SaveAs compare them with the
        ' first 12 file lines, so the label must hold exactly 12 lines.
        Return Ctl(form, "InstructionLabel").Text.Split({vbCrLf, vbLf}, StringSplitOptions.None)
    End Function

    Private Sub Start()
        Dim form = Shown()
        ' Before any file is loaded, each listed control must be disabled, while Get File itself
        ' stays enabled.
        For Each name In {"BtnSave", "BtnSaveAs", "CBIA", "CBIB", "CB12", "CB3132", "TBCN1", "TBCN32", "BtnMono", "BtnStereo", "BtnChDefault"}
            Check(Not Ctl(form, name).Enabled, name & " is enabled before a load")
        Next
        Check(Ctl(form, "BtnGetFile").Enabled, "Get File is disabled")
    End Sub

    Private Sub GetFile()
        Dim form = Opened(Stub)
        Dim lines = File.ReadAllLines(Stub)
        Check(Ctl(form, "CBIA").SelectedItem = "Internal" AndAlso Ctl(form, "CBIB").SelectedItem = "External", "Input A/B")
        For k = 0 To 15
            Dim box = Ctl(form, "CB" & Pairs(k))
            ' The expected state comes from the stub line itself: a line containing STEREO expects
            ' STEREO in red, and any other line expects MONO in black.
            Dim stereo = lines(14 + k).Contains("STEREO")
            Check(box.SelectedItem = If(stereo, "STEREO", "MONO"), "pair " & Pairs(k))
            Check(If(stereo, Color.Red, Color.Black).Equals(box.ForeColor), "colour of pair " & Pairs(k))
        Next
        For channel = 1 To 32
            Check(Ctl(form, "TBCN" & channel).Text = lines(29 + channel).Substring(13), "name " & channel)
        Next
        For Each name In {"BtnSave", "BtnSaveAs", "CBIA", "CB3132", "TBCN32", "BtnMono", "BtnChDefault"}
            Check(Ctl(form, name).Enabled, name & " is still disabled")
        Next
    End Sub

    Private Sub GetFileErrors()
        Dim shortFile = Path.Combine(Work, "SHORT.TXT")
        ' Forty lines is fewer than the 62 of a full file. The load must end in the message box
        ' and leave the form disabled.
        File.WriteAllLines(shortFile, File.ReadAllLines(Stub).Take(40))
        Dim form = Shown()
        Check(Click(form, "BtnGetFile", Pick(OpenTitle, shortFile) & Message), "no message for a short file")
        Check(Not Ctl(form, "BtnSave").Enabled AndAlso Not Ctl(form, "CB12").Enabled, "a short file enabled the form")

        ' A loaded form with an edit checks two things: Escape must keep the edit and the enabled
        ' state, and a short file must leave every setting as Settings captured it.
        Dim loaded = Opened(Stub)
        Ctl(loaded, "TBCN1").Text = "EDITED"
        Check(Click(loaded, "BtnGetFile", $"wait_for '^{OpenTitle}$'{vbLf}xdotool key Escape"), "dialog not cancelled")
        Check(Ctl(loaded, "TBCN1").Text = "EDITED" AndAlso Ctl(loaded, "BtnSave").Enabled, "Cancel changed the form")
        Dim before = Settings(loaded)
        Check(Click(loaded, "BtnGetFile", Pick(OpenTitle, shortFile) & Message), "no message for a short file after a load")
        Check(Settings(loaded) = before, "a short file changed the loaded settings")
    End Sub

    Private Sub OnePair()
        Dim form = Opened(Stub)
        ' Setting SelectedItem in code must recolour the box just as a user's pick would.
        Ctl(form, "CB12").SelectedItem = "STEREO"
        Ctl(form, "CB34").SelectedItem = "MONO"
        Check(Color.Red.Equals(Ctl(form, "CB12").ForeColor), "STEREO is not red")
        Check(Color.Black.Equals(Ctl(form, "CB34").ForeColor), "MONO is not black")
        Dim saved = Path.Combine(Work, "PAIR.TXT")
        Check(Click(form, "BtnSaveAs", Pick(SaveAsTitle, saved) & Message), "not saved")
        Dim lines = File.ReadAllLines(saved)
        ' Saved pair lines are fixed width: numbers are padded to two characters, and MONO gets
        ' two trailing spaces to match the length of STEREO.
        Check(lines(14) = "CHANNEL  1& 2 = STEREO" AndAlso lines(15) = "CHANNEL  3& 4 = MONO  ", "saved pairs: " & lines(14) & " / " & lines(15))
    End Sub

    Private Sub SetAll()
        Dim form = Opened(Stub)
        For Each choice In {"STEREO", "MONO"}
            ' STEREO is pressed before MONO, so every box changes at least once, whatever the stub
            ' holds.
            Press(form, If(choice = "MONO", "BtnMono", "BtnStereo"))
            For Each pair In Pairs
                Check(Ctl(form, "CB" & pair).SelectedItem = choice, pair & " is not " & choice)
                Check(If(choice = "MONO", Color.Black, Color.Red).Equals(Ctl(form, "CB" & pair).ForeColor), "colour of " & pair)
            Next
        Next
    End Sub

    Private Sub ResetNames()
        Dim form = Opened(Stub)
        Press(form, "BtnChDefault")
        For channel = 1 To 32
            ' ToString("00") pads to two digits: channel 1 becomes "INPUT 01" and 32 stays "INPUT
            ' 32".
            Check(Ctl(form, "TBCN" & channel).Text = "INPUT " & channel.ToString("00"), "name " & channel)
        Next
    End Sub

    Private Sub Save()
        Dim target = Path.Combine(Work, "CONFIG.TXT")
        ' Work gets a copy so the stub is never overwritten. Because the copy exists, the save
        ' dialog asks to overwrite and needs the Overwrite answer.
        File.Copy(Stub, target, True)
        Dim form = Opened(target)
        Ctl(form, "CBIA").SelectedItem = "External"
        Ctl(form, "CB3132").SelectedItem = "MONO"
        Ctl(form, "TBCN32").Text = "DRUMS"
        Check(Click(form, "BtnSave", Pick(SaveTitle, target) & Overwrite & Message), "not saved")
        Dim lines = File.ReadAllLines(target)
        Check(lines.Length = 62 AndAlso lines.Take(12).SequenceEqual(Header(form)), "not the 12-line header and 50 settings")
        Check(lines(12) = "Input A = External" AndAlso lines(29) = "CHANNEL 31&32 = MONO  " AndAlso lines(61) = "CH 32 NAME = DRUMS", "settings not written")
        ' Loading the saved file into a new form must give the same settings string as the edited
        ' form.
        Check(Settings(Opened(target)) = Settings(form), "loads back to other settings")
    End Sub

    Private Sub SaveNewName()
        Dim form = Opened(Stub)
        Dim fresh = Path.Combine(Work, "NEW.TXT")
        ' NEW.TXT does not exist, so no overwrite step is sent. The test expects a message and no
        ' file on disk.
        Check(Click(form, "BtnSave", Pick(SaveTitle, fresh) & Message), "no message")
        Check(Not File.Exists(fresh), "a new file was written")
    End Sub

    Private Sub SaveAs()
        Dim form = Opened(Stub)
        Dim target = Path.Combine(Work, "other name.txt")
        Check(Click(form, "BtnSaveAs", Pick(SaveAsTitle, target) & Message), "not saved")
        Dim lines = File.ReadAllLines(target)
        ' Nothing was edited, so every line after the header must equal the stub. This holds only
        ' if the stub's settings lines are already in the written format.
        Check(lines.Take(12).SequenceEqual(Header(form)) AndAlso lines.Skip(12).SequenceEqual(File.ReadAllLines(Stub).Skip(12)), "not the text Save writes")
        Ctl(form, "TBCN1").Text = "SNARE"
        Check(Click(form, "BtnSaveAs", Pick(SaveAsTitle, target) & Overwrite & Message), "not saved over")
        lines = File.ReadAllLines(target)
        Check(lines.Length = 62 AndAlso lines(30) = "CH 01 NAME = SNARE", "not written over the file")
    End Sub

    Private Sub CloseEnds()
        ' The started program's window opens where this one does, centred on the screen.
        Dim form = Shown()
        Dim button = CType(Ctl(form, "BtnClose"), Button)
        ' The centre of Close is taken in screen coordinates from this form before it is disposed.
        ' The program started next is then clicked at that same point.
        Dim spot = button.PointToScreen(New Point(button.Width \ 2, button.Height \ 2))
        form.Dispose()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HBPROConfig.exe")
        ' mono runs the built program as a separate process, so only that process ending shows
        ' that Close ends the program.
        Dim program = Process.Start(New ProcessStartInfo("mono", $"""{exe}""") With {.UseShellExecute = False})
        Try
            Check(Finish(Xdo($"wait_for '^HBPRO_Config$'{vbLf}xdotool sleep 1.5 mousemove {spot.X} {spot.Y} click 1")), "no window")
            Check(program.WaitForExit(10000), "still running after Close")
        Finally
            ' A program still running after the checks is killed, so its window cannot match a
            ' later test's searches.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    Private Sub Drag()
        Dim form = Shown()
        Dim start = form.Location
        ' This point lies 8 pixels inside the client area's bottom-right corner. GetChildAtPoint
        ' returning Nothing shows it is the form's own background, not a control.
        Dim background As New Point(form.ClientSize.Width - 8, form.ClientSize.Height - 8)
        Check(form.GetChildAtPoint(background) Is Nothing, "not the background")
        Dim grab = form.PointToScreen(background)
        ' The button is held while the cursor moves in two steps of 40 by 30, with pauses between
        ' them. The window must end exactly 80 by 60 from where it started.
        Check(Finish(Xdo($"xdotool mousemove {grab.X} {grab.Y} sleep 0.3 mousedown 1 sleep 0.3 mousemove {grab.X + 40} {grab.Y + 30} sleep 0.3 mousemove {grab.X + 80} {grab.Y + 60} sleep 0.3 mouseup 1")), "xdotool")
        ' DoEvents handles the pending move messages before Location is read.
        Application.DoEvents()
        Check(form.Location = New Point(start.X + 80, start.Y + 60), $"moved from {start} to {form.Location}")
    End Sub
End Module
