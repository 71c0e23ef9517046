' Loads a text configuration of at least 62 lines describing two clock inputs and 32 audio
' channels, lets the user edit it on one form, and writes it back in the same line layout.
' BtnGetFile_Click reads the chosen file into a list and maps fixed line numbers, through
' ReadLine, onto the combo boxes and text boxes. Only after every line has parsed does it call
' Enable_form, so the editing controls stay locked from Form1_Load until a load finishes without
' an exception. BtnSave_Click and BtnSaveAs_Click build identical text from InstructionLabel.Text
' and the controls: Save replaces an existing file, while Save As writes to any chosen path. Each
' channel-pair combo box shows STEREO in red and MONO in black; the loader, the bulk buttons and
' each box's own change handler all apply that colour. The form is moved by dragging its surface
' with the left button, using the cursor offset saved on mouse down.
Imports System.IO
Public Class Form1
    ''' <summary>
    ''' Scratch point reused by Form1_MouseMove: it is loaded with the cursor's screen position,
    ''' shifted by the saved offset, and then assigned to Me.Location.
    ''' </summary>
    Private newpoint As New Point
    ''' <summary>
    ''' Pixel offset of the cursor from the form's top-left corner, captured in Form1_MouseDown and
    ''' subtracted on every drag step so the form keeps the same grip point under the cursor.
    ''' </summary>
    Private x As Integer, y As Integer
    Private clockAExt As String
    Private clockBExt As String

    ''' <summary>
    ''' End stops the whole process at once, so form closing events are not raised and unsaved edits
    ''' are dropped without a prompt.
    ''' </summary>
    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        End
    End Sub

    ''' <summary>
    ''' MousePosition is in screen coordinates, as is Location for a top-level form, so the
    ''' difference is the grip offset. Example: form at (100, 200), click at screen (130, 215),
    ''' giving x = 30 and y = 15.
    ''' </summary>
    Private Sub Form1_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        x = MousePosition.X - Me.Location.X
        y = MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Locks every editing control: Save, Save As, both clock combo boxes, all 16 channel-pair
    ''' combo boxes, all 32 name boxes and the three bulk buttons. BtnGetFile is left enabled so a
    ''' file can still be loaded.
    ''' </summary>
    Private Sub Disable_form()
        BtnSave.Enabled = False
        BtnSaveAs.Enabled = False
        CBIA.Enabled = False
        CBIB.Enabled = False
        CB12.Enabled = False
        CB34.Enabled = False
        CB56.Enabled = False
        CB78.Enabled = False
        CB910.Enabled = False
        CB1112.Enabled = False
        CB1314.Enabled = False
        CB1516.Enabled = False
        CB1718.Enabled = False
        CB1920.Enabled = False
        CB2122.Enabled = False
        CB2324.Enabled = False
        CB2526.Enabled = False
        CB2728.Enabled = False
        CB2930.Enabled = False
        CB3132.Enabled = False
        TBCN1.Enabled = False
        TBCN2.Enabled = False
        TBCN3.Enabled = False
        TBCN4.Enabled = False
        TBCN5.Enabled = False
        TBCN6.Enabled = False
        TBCN7.Enabled = False
        TBCN8.Enabled = False
        TBCN9.Enabled = False
        TBCN10.Enabled = False
        TBCN11.Enabled = False
        TBCN12.Enabled = False
        TBCN13.Enabled = False
        TBCN14.Enabled = False
        TBCN15.Enabled = False
        TBCN16.Enabled = False
        TBCN17.Enabled = False
        TBCN18.Enabled = False
        TBCN19.Enabled = False
        TBCN20.Enabled = False
        TBCN21.Enabled = False
        TBCN22.Enabled = False
        TBCN23.Enabled = False
        TBCN24.Enabled = False
        TBCN25.Enabled = False
        TBCN26.Enabled = False
        TBCN27.Enabled = False
        TBCN28.Enabled = False
        TBCN29.Enabled = False
        TBCN30.Enabled = False
        TBCN31.Enabled = False
        TBCN32.Enabled = False
        BtnMono.Enabled = False
        BtnStereo.Enabled = False
        BtnChDefault.Enabled = False

    End Sub
    ''' <summary>
    ''' Mirror of Disable_form and must name the same controls. A control added to only one of the
    ''' two lists stays locked for good, or is open before any file has loaded.
    ''' </summary>
    Private Sub Enable_form()
        BtnSave.Enabled = True
        BtnSaveAs.Enabled = True
        CBIA.Enabled = True
        CBIB.Enabled = True
        CB12.Enabled = True
        CB34.Enabled = True
        CB56.Enabled = True
        CB78.Enabled = True
        CB910.Enabled = True
        CB1112.Enabled = True
        CB1314.Enabled = True
        CB1516.Enabled = True
        CB1718.Enabled = True
        CB1920.Enabled = True
        CB2122.Enabled = True
        CB2324.Enabled = True
        CB2526.Enabled = True
        CB2728.Enabled = True
        CB2930.Enabled = True
        CB3132.Enabled = True
        TBCN1.Enabled = True
        TBCN2.Enabled = True
        TBCN3.Enabled = True
        TBCN4.Enabled = True
        TBCN5.Enabled = True
        TBCN6.Enabled = True
        TBCN7.Enabled = True
        TBCN8.Enabled = True
        TBCN9.Enabled = True
        TBCN10.Enabled = True
        TBCN11.Enabled = True
        TBCN12.Enabled = True
        TBCN13.Enabled = True
        TBCN14.Enabled = True
        TBCN15.Enabled = True
        TBCN16.Enabled = True
        TBCN17.Enabled = True
        TBCN18.Enabled = True
        TBCN19.Enabled = True
        TBCN20.Enabled = True
        TBCN21.Enabled = True
        TBCN22.Enabled = True
        TBCN23.Enabled = True
        TBCN24.Enabled = True
        TBCN25.Enabled = True
        TBCN26.Enabled = True
        TBCN27.Enabled = True
        TBCN28.Enabled = True
        TBCN29.Enabled = True
        TBCN30.Enabled = True
        TBCN31.Enabled = True
        TBCN32.Enabled = True
        BtnMono.Enabled = True
        BtnStereo.Enabled = True
        BtnChDefault.Enabled = True

    End Sub
    ''' <summary>
    ''' The parameter has no type, so it is Object and ForeColor is resolved by late binding at run
    ''' time. Any control with a ForeColor property works; anything else raises an exception on the
    ''' call.
    ''' </summary>
    Private Sub ChangeDropDownForecolor_Red(dropDown)
        dropDown.ForeColor = Color.Red
    End Sub
    Private Sub ChangeDropDownForecolor_Black(dropDown)
        dropDown.ForeColor = Color.Black
    End Sub

    Private Sub OpenFD_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFD.FileOk

    End Sub

    Private Sub BtnGetFile_Click(sender As Object, e As EventArgs) Handles BtnGetFile.Click
        ' A relative start folder is resolved against the process's current directory, not against
        ' the folder of the executable.
        OpenFD.InitialDirectory = "../"
        OpenFD.Title = "Open PRO Config.txt File"
        OpenFD.FileName = "CONFIG.TXT"
        OpenFD.Filter = "TXT|*.txt"
        ' RestoreDirectory puts the current directory back after the dialog closes, so browsing
        ' elsewhere does not move the base that "../" is resolved against next time.
        OpenFD.RestoreDirectory = True
        OpenFD.Multiselect = False


        ' If the user cancels, nothing is read and the form keeps its current values and enabled
        ' state.
        If OpenFD.ShowDialog() = DialogResult.OK Then
            Try
                Dim filename = OpenFD.FileName
                Dim objReader As StreamReader
                ' Any failure while opening or reading the file, such as a missing or locked path,
                ' is caught by the same Catch and reported with the wrong-file message.
                objReader = New StreamReader(filename)
                Dim Lines As New List(Of String)

                'load the lines into an indexed structure
                Do While objReader.EndOfStream = False
                    Lines.Add(objReader.ReadLine())
                Loop
                ' The reader is closed before parsing begins, so the file is no longer held open
                ' while the controls are filled.
                objReader.Close()
                ' Reading the last line first makes a file with too few lines fail before any
                ' control is filled.
                ReadLine(62, Lines)

                Dim i As Integer = 0

                'Populate Clock parameters
                For i = 13 To 14 'line #s to be pulled  

                    ' InStr returns the 1-based position of the first match, or 0 when there is
                    ' none. Example: "Input A = External" gives n = 11, which selects External. An
                    ' empty line, or one reading "Internal", gives 0.
                    Dim n As Long = InStr(ReadLine(i, Lines), "External") ' defining n/check status of  External flag
                    Select Case i
                        Case 13
                            'Clock A Configuration
                            If n = 0 Then
                                ' Every line that lacks the word "External" maps to Internal,
                                ' whatever else it contains.
                                CBIA.SelectedItem = "Internal"
                            Else
                                CBIA.SelectedItem = "External"
                            End If

                        Case 14
                            'Clock B Configuration
                            If n = 0 Then
                                CBIB.SelectedItem = "Internal"
                            Else
                                CBIB.SelectedItem = "External"
                            End If

                    End Select
                Next

                'Channels can have ONY a M or m in the "M" position their name.
                ' if there is no "M" then channel is stereo
                ' if there is a "M" or an "m" channel is mono.

                'Populate Channel Mono/Stereo Setting
                For i = 15 To 30 'line #s to be pulled  

                    Dim lineText As String = ReadLine(i, Lines)
                    ' m and m1 together test for a capital or a small M anywhere in the whole
                    ' line, label included. "CHANNEL  1& 2 = MONO" has an M at position 17, so the
                    ' pair is set to MONO. "CHANNEL  1& 2 = STEREO" contains neither letter, so
                    ' both values are 0 and the pair is set to STEREO.
                    Dim m As Long = InStr(lineText, "M")
                    Dim m1 As Long = InStr(lineText, "m")
                    Select Case i
                        Case 15
                            'Channel Setting 1-2
                            If (m = 0) And (m1 = 0) Then
                                CB12.SelectedItem = "STEREO"
                                ' The colour is set here as well as in the SelectedValueChanged
                                ' handlers, so every pair ends with STEREO shown in red and MONO
                                ' in black after loading.
                                ChangeDropDownForecolor_Red(CB12)
                            Else
                                CB12.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB12)
                            End If
                        Case 16
                            'Channel Setting 3-4
                            If (m = 0) And (m1 = 0) Then
                                CB34.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB34)
                            Else
                                CB34.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB34)
                            End If
                        Case 17
                            'Channel Setting 5-6
                            If (m = 0) And (m1 = 0) Then
                                CB56.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB56)
                            Else
                                CB56.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB56)
                            End If
                        Case 18
                            'Channel Setting 7-8
                            If (m = 0) And (m1 = 0) Then
                                CB78.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB78)
                            Else
                                CB78.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB78)
                            End If
                        Case 19
                            'Channel Setting 9-10
                            If (m = 0) And (m1 = 0) Then
                                CB910.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB910)
                            Else
                                CB910.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB910)
                            End If
                        Case 20
                            'Channel Setting 11-12
                            If (m = 0) And (m1 = 0) Then
                                CB1112.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB1112)
                            Else
                                CB1112.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB1112)
                            End If
                        Case 21
                            'Channel Setting 13-14
                            If (m = 0) And (m1 = 0) Then
                                CB1314.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB1314)
                            Else
                                CB1314.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB1314)
                            End If
                        Case 22
                            'Channel Setting 15-16
                            If (m = 0) And (m1 = 0) Then
                                CB1516.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB1516)
                            Else
                                CB1516.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB1516)
                            End If
                        Case 23
                            'Channel Setting 17-18
                            If (m = 0) And (m1 = 0) Then
                                CB1718.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB1718)
                            Else
                                CB1718.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB1718)
                            End If
                        Case 24
                            'Channel Setting 19-20
                            If (m = 0) And (m1 = 0) Then
                                CB1920.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB1920)
                            Else
                                CB1920.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB1920)
                            End If
                        Case 25
                            'Channel Setting 21-22
                            If (m = 0) And (m1 = 0) Then
                                CB2122.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB2122)
                            Else
                                CB2122.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB2122)
                            End If
                        Case 26
                            'Channel Setting 23-24
                            If (m = 0) And (m1 = 0) Then
                                CB2324.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB2324)
                            Else
                                CB2324.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB2324)
                            End If
                        Case 27
                            'Channel Setting 25-26
                            If (m = 0) And (m1 = 0) Then
                                CB2526.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB2526)
                            Else
                                CB2526.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB2526)
                            End If
                        Case 28
                            'Channel Setting 27-28
                            If (m = 0) And (m1 = 0) Then
                                CB2728.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB2728)
                            Else
                                CB2728.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB2728)
                            End If
                        Case 29
                            'Channel Setting 29-30
                            If (m = 0) And (m1 = 0) Then
                                CB2930.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB2930)
                            Else
                                CB2930.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB2930)
                            End If
                        Case 30
                            'Channel Setting 31-32
                            If (m = 0) And (m1 = 0) Then
                                CB3132.SelectedItem = "STEREO"
                                ChangeDropDownForecolor_Red(CB3132)
                            Else
                                CB3132.SelectedItem = "MONO"
                                ChangeDropDownForecolor_Black(CB3132)
                            End If
                    End Select
                Next

                ' Begin updating channel names from the file.  Get the string, remove the record # (n) and set the name to the next line.
                For i = 31 To 62 'line #s to be pulled

                    Dim lineText As String = ReadLine(i, Lines)
                    ' Drops the first 13 characters, which is exactly the length of the saved
                    ' prefix "CH 01 NAME = ". Example: "CH 07 NAME = KICK" gives "KICK". A line
                    ' shorter than 13 characters throws ArgumentOutOfRangeException, which is
                    ' caught below.
                    Dim channelName As String = lineText.Substring(13)

                    Select Case i
                        Case 31
                            TBCN1.Text = channelName
                        Case 32
                            TBCN2.Text = channelName
                        Case 33
                            TBCN3.Text = channelName
                        Case 34
                            TBCN4.Text = channelName
                        Case 35
                            TBCN5.Text = channelName
                        Case 36
                            TBCN6.Text = channelName
                        Case 37
                            TBCN7.Text = channelName
                        Case 38
                            TBCN8.Text = channelName
                        Case 39
                            TBCN9.Text = channelName
                        Case 40
                            TBCN10.Text = channelName
                        Case 41
                            TBCN11.Text = channelName
                        Case 42
                            TBCN12.Text = channelName
                        Case 43
                            TBCN13.Text = channelName
                        Case 44
                            TBCN14.Text = channelName
                        Case 45
                            TBCN15.Text = channelName
                        Case 46
                            TBCN16.Text = channelName
                        Case 47
                            TBCN17.Text = channelName
                        Case 48
                            TBCN18.Text = channelName
                        Case 49
                            TBCN19.Text = channelName
                        Case 50
                            TBCN20.Text = channelName
                        Case 51
                            TBCN21.Text = channelName
                        Case 52
                            TBCN22.Text = channelName
                        Case 53
                            TBCN23.Text = channelName
                        Case 54
                            TBCN24.Text = channelName
                        Case 55
                            TBCN25.Text = channelName
                        Case 56
                            TBCN26.Text = channelName
                        Case 57
                            TBCN27.Text = channelName
                        Case 58
                            TBCN28.Text = channelName
                        Case 59
                            TBCN29.Text = channelName
                        Case 60
                            TBCN30.Text = channelName
                        Case 61
                            TBCN31.Text = channelName
                        Case 62
                            TBCN32.Text = channelName
                    End Select

                Next
                'If file is sucessfully imported Then, enable the rest of the form.
                Enable_form()

            Catch ex As Exception
                ' Every exception in the Try lands here, whether from opening, reading, too few
                ' lines or a short name line. Controls already filled before the failure keep
                ' their new values, and Enable_form is not called, so the form keeps whatever
                ' enabled state it had before this load.
                MsgBox("Error: File not a Hear Back PRO 'CONFIG.TXT' file")

            End Try
        End If
    End Sub


    ''' <summary>
    ''' Line numbers are 1-based, as they are counted in the file, so ReadLine(13, Lines) returns
    ''' Lines(12). If the file has fewer than 62 lines, the loader's first call, for line 62,
    ''' throws ArgumentOutOfRangeException and the Catch reports a wrong file.
    ''' </summary>
    Function ReadLine(lineNumber As Integer, lines As List(Of String)) As String
        Return lines(lineNumber - 1)
    End Function

    ''' <summary>
    ''' The form starts locked so that nothing can be edited or saved until BtnGetFile_Click has
    ''' loaded a file.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Disable_form()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole file from the current control values, asks for a target path, deletes the
    ''' file there and writes the new text in its place. The text layout must match the line
    ''' positions that BtnGetFile_Click reads, or a saved file will not load back correctly.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click

        ' set up the text string based on HB's format
        Dim outtext As String = InstructionLabel.Text & Environment.NewLine
        outtext &= "Input A = " & CBIA.SelectedItem & Environment.NewLine
        outtext &= "Input B = " & CBIB.SelectedItem & Environment.NewLine

        ' Neither "CHANNEL" nor "STEREO" contains an M or m, and "MONO" does, which is the only
        ' thing the loader checks. The two trailing spaces on the later lines do not affect that
        ' check.
        outtext &= "CHANNEL  1& 2 = " & CB12.SelectedItem & Environment.NewLine
        outtext &= "CHANNEL  3& 4 = " & CB34.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL  5& 6 = " & CB56.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL  7& 8 = " & CB78.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL  9&10 = " & CB910.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 11&12 = " & CB1112.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 13&14 = " & CB1314.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 15&16 = " & CB1516.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 17&18 = " & CB1718.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 19&20 = " & CB1920.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 21&22 = " & CB2122.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 23&24 = " & CB2324.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 25&26 = " & CB2526.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 27&28 = " & CB2728.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 29&30 = " & CB2930.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 31&32 = " & CB3132.SelectedItem & "  " & Environment.NewLine

        ' Each prefix is exactly 13 characters long, which is what Substring(13) in the loader
        ' strips. If a name's text contained a line break, it would add a line and shift every
        ' later line out of position.
        outtext &= "CH 01 NAME = " & TBCN1.Text & Environment.NewLine
        outtext &= "CH 02 NAME = " & TBCN2.Text & Environment.NewLine
        outtext &= "CH 03 NAME = " & TBCN3.Text & Environment.NewLine
        outtext &= "CH 04 NAME = " & TBCN4.Text & Environment.NewLine
        outtext &= "CH 05 NAME = " & TBCN5.Text & Environment.NewLine
        outtext &= "CH 06 NAME = " & TBCN6.Text & Environment.NewLine
        outtext &= "CH 07 NAME = " & TBCN7.Text & Environment.NewLine
        outtext &= "CH 08 NAME = " & TBCN8.Text & Environment.NewLine
        outtext &= "CH 09 NAME = " & TBCN9.Text & Environment.NewLine
        outtext &= "CH 10 NAME = " & TBCN10.Text & Environment.NewLine
        outtext &= "CH 11 NAME = " & TBCN11.Text & Environment.NewLine
        outtext &= "CH 12 NAME = " & TBCN12.Text & Environment.NewLine
        outtext &= "CH 13 NAME = " & TBCN13.Text & Environment.NewLine
        outtext &= "CH 14 NAME = " & TBCN14.Text & Environment.NewLine
        outtext &= "CH 15 NAME = " & TBCN15.Text & Environment.NewLine
        outtext &= "CH 16 NAME = " & TBCN16.Text & Environment.NewLine
        outtext &= "CH 17 NAME = " & TBCN17.Text & Environment.NewLine
        outtext &= "CH 18 NAME = " & TBCN18.Text & Environment.NewLine
        outtext &= "CH 19 NAME = " & TBCN19.Text & Environment.NewLine
        outtext &= "CH 20 NAME = " & TBCN20.Text & Environment.NewLine
        outtext &= "CH 21 NAME = " & TBCN21.Text & Environment.NewLine
        outtext &= "CH 22 NAME = " & TBCN22.Text & Environment.NewLine
        outtext &= "CH 23 NAME = " & TBCN23.Text & Environment.NewLine
        outtext &= "CH 24 NAME = " & TBCN24.Text & Environment.NewLine
        outtext &= "CH 25 NAME = " & TBCN25.Text & Environment.NewLine
        outtext &= "CH 26 NAME = " & TBCN26.Text & Environment.NewLine
        outtext &= "CH 27 NAME = " & TBCN27.Text & Environment.NewLine
        outtext &= "CH 28 NAME = " & TBCN28.Text & Environment.NewLine
        outtext &= "CH 29 NAME = " & TBCN29.Text & Environment.NewLine
        outtext &= "CH 30 NAME = " & TBCN30.Text & Environment.NewLine
        outtext &= "CH 31 NAME = " & TBCN31.Text & Environment.NewLine
        outtext &= "CH 32 NAME = " & TBCN32.Text & Environment.NewLine

        ' bring up dialog to save file
        SaveFileDialog.InitialDirectory = "../"
        ' Both save handlers share one SaveFileDialog, so each sets every dialog property again
        ' rather than relying on what the other left behind.
        SaveFileDialog.Title = "Save PRO Config.txt File"
        SaveFileDialog.FileName = "CONFIG.TXT"
        SaveFileDialog.Filter = "TXT|*.txt"
        SaveFileDialog.RestoreDirectory = True


        ' If the user cancels, nothing is deleted or written.
        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            ' if sucessfully saved then Delete old config.txt and write new file
            Try
                ' DeleteFile throws if the chosen file does not exist. The Catch then runs and
                ' nothing is written, so Save only replaces a file that already exists, while Save
                ' As can also create one.
                My.Computer.FileSystem.DeleteFile(SaveFileDialog.FileName)
                ' The old file was just deleted, so writing in append mode (True) creates a fresh
                ' file holding only the new text.
                My.Computer.FileSystem.WriteAllText(SaveFileDialog.FileName, outtext, True)
                MsgBox("File Saved")
            Catch ex As Exception
                ' Every failure reaches this message, including a missing target file, access
                ' errors and a failed write after a successful delete.
                MsgBox("Error: File name must be 'CONFIG.TXT'")

            End Try
        End If


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Runs whenever the selection changes, whether the user picked it or code set SelectedItem.
    ''' Only the exact string "STEREO" turns the box red; MONO and no selection both turn it black.
    ''' The handlers below apply the same rule to their own pairs.
    ''' </summary>
    Private Sub CB12_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB12.SelectedValueChanged
        If CB12.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB12)
        Else
            ChangeDropDownForecolor_Black(CB12)
        End If

    End Sub

    ''' <summary>
    ''' Same red-for-STEREO rule as the CB12 handler, applied to channels 3 and 4.
    ''' </summary>
    Private Sub CB34_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB34.SelectedValueChanged
        If CB34.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB34)
        Else
            ChangeDropDownForecolor_Black(CB34)
        End If

    End Sub

    Private Sub CB56_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB56.SelectedValueChanged
        If CB56.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB56)
        Else
            ChangeDropDownForecolor_Black(CB56)
        End If
    End Sub

    Private Sub CB78_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB78.SelectedValueChanged
        If CB78.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB78)
        Else
            ChangeDropDownForecolor_Black(CB78)
        End If
    End Sub

    ''' <summary>
    ''' Same colour rule for channels 9 and 10. Each of the 16 pair boxes has its own handler, so a
    ''' new pair box also needs one.
    ''' </summary>
    Private Sub CB910_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB910.SelectedValueChanged
        If CB910.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB910)
        Else
            ChangeDropDownForecolor_Black(CB910)
        End If
    End Sub

    Private Sub CB1112_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB1112.SelectedValueChanged
        If CB1112.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB1112)
        Else
            ChangeDropDownForecolor_Black(CB1112)
        End If
    End Sub

    Private Sub CB1314_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB1314.SelectedValueChanged
        If CB1314.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB1314)
        Else
            ChangeDropDownForecolor_Black(CB1314)
        End If
    End Sub

    Private Sub CB1516_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB1516.SelectedValueChanged
        If CB1516.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB1516)
        Else
            ChangeDropDownForecolor_Black(CB1516)
        End If
    End Sub

    Private Sub CB1718_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB1718.SelectedValueChanged
        If CB1718.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB1718)
        Else
            ChangeDropDownForecolor_Black(CB1718)
        End If
    End Sub

    Private Sub CB1920_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB1920.SelectedValueChanged
        If CB1920.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB1920)
        Else
            ChangeDropDownForecolor_Black(CB1920)
        End If
    End Sub
    ''' <summary>
    ''' Same colour rule for channels 21 and 22.
    ''' </summary>
    Private Sub CB2122_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB2122.SelectedValueChanged
        If CB2122.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB2122)
        Else
            ChangeDropDownForecolor_Black(CB2122)
        End If
    End Sub
    Private Sub CB2324_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB2324.SelectedValueChanged
        If CB2324.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB2324)
        Else
            ChangeDropDownForecolor_Black(CB2324)
        End If
    End Sub
    Private Sub CB2526_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB2526.SelectedValueChanged
        If CB2526.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB2526)
        Else
            ChangeDropDownForecolor_Black(CB2526)
        End If
    End Sub
    Private Sub CB2728_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB2728.SelectedValueChanged
        If CB2728.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB2728)
        Else
            ChangeDropDownForecolor_Black(CB2728)
        End If
    End Sub
    ''' <summary>
    ''' Same colour rule for channels 29 and 30.
    ''' </summary>
    Private Sub CB2930_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB2930.SelectedValueChanged
        If CB2930.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB2930)

        Else
            ChangeDropDownForecolor_Black(CB2930)
        End If
    End Sub

    ''' <summary>
    ''' Same colour rule for channels 31 and 32, the last of the 16 pairs.
    ''' </summary>
    Private Sub CB3132_SelectedValueChanged(sender As Object, e As EventArgs) Handles CB3132.SelectedValueChanged
        If CB3132.SelectedItem = "STEREO" Then
            ChangeDropDownForecolor_Red(CB3132)
        Else
            ChangeDropDownForecolor_Black(CB3132)
        End If
    End Sub

    ''' <summary>
    ''' Sets all 16 pairs to MONO and colours them black. The explicit colour calls give the same
    ''' result as the change handlers, so the boxes end up black whether or not a change event
    ''' fires.
    ''' </summary>
    Private Sub BtnMono_Click(sender As Object, e As EventArgs) Handles BtnMono.Click
        CB12.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB12)
        CB34.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB34)
        CB56.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB56)
        CB78.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB78)
        CB910.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB910)
        CB1112.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB1112)
        CB1314.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB1314)
        CB1516.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB1516)
        CB1718.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB1718)
        CB1920.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB1920)
        CB2122.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB2122)
        CB2324.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB2324)
        CB2526.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB2526)
        CB2728.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB2728)
        CB2930.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB2930)
        CB3132.SelectedItem = "MONO"
        ChangeDropDownForecolor_Black(CB3132)
    End Sub

    ''' <summary>
    ''' Sets all 16 pairs to STEREO and colours them red, the opposite of BtnMono_Click.
    ''' </summary>
    Private Sub BtnStereo_Click(sender As Object, e As EventArgs) Handles BtnStereo.Click
        CB12.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB12)
        CB34.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB34)
        CB56.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB56)
        CB78.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB78)
        CB910.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB910)
        CB1112.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB1112)
        CB1314.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB1314)
        CB1516.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB1516)
        CB1718.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB1718)
        CB1920.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB1920)
        CB2122.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB2122)
        CB2324.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB2324)
        CB2526.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB2526)
        CB2728.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB2728)
        CB2930.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB2930)
        CB3132.SelectedItem = "STEREO"
        ChangeDropDownForecolor_Red(CB3132)
    End Sub

    ''' <summary>
    ''' Restores all 32 names to "INPUT nn" with two-digit numbers. Only the name boxes change; the
    ''' clock and mono or stereo settings are left as they are.
    ''' </summary>
    Private Sub BtnChDefault_Click(sender As Object, e As EventArgs) Handles BtnChDefault.Click
        TBCN1.Text = "INPUT 01"
        TBCN2.Text = "INPUT 02"
        TBCN3.Text = "INPUT 03"
        TBCN4.Text = "INPUT 04"
        TBCN5.Text = "INPUT 05"
        TBCN6.Text = "INPUT 06"
        TBCN7.Text = "INPUT 07"
        TBCN8.Text = "INPUT 08"
        TBCN9.Text = "INPUT 09"
        TBCN10.Text = "INPUT 10"
        TBCN11.Text = "INPUT 11"
        TBCN12.Text = "INPUT 12"
        TBCN13.Text = "INPUT 13"
        TBCN14.Text = "INPUT 14"
        TBCN15.Text = "INPUT 15"
        TBCN16.Text = "INPUT 16"
        TBCN17.Text = "INPUT 17"
        TBCN18.Text = "INPUT 18"
        TBCN19.Text = "INPUT 19"
        TBCN20.Text = "INPUT 20"
        TBCN21.Text = "INPUT 21"
        TBCN22.Text = "INPUT 22"
        TBCN23.Text = "INPUT 23"
        TBCN24.Text = "INPUT 24"
        TBCN25.Text = "INPUT 25"
        TBCN26.Text = "INPUT 26"
        TBCN27.Text = "INPUT 27"
        TBCN28.Text = "INPUT 28"
        TBCN29.Text = "INPUT 29"
        TBCN30.Text = "INPUT 30"
        TBCN31.Text = "INPUT 31"
        TBCN32.Text = "INPUT 32"


    End Sub

    ''' <summary>
    ''' Builds the same text as BtnSave_Click. It differs only in the dialog title, in not deleting
    ''' the target first, and in writing with append off, so it can create a new file or overwrite
    ''' an existing one.
    ''' </summary>
    Private Sub BtnSaveAs_Click(sender As Object, e As EventArgs) Handles BtnSaveAs.Click

        ' set up the text string based on HB's format
        Dim outtext As String = InstructionLabel.Text & Environment.NewLine
        outtext &= "Input A = " & CBIA.SelectedItem & Environment.NewLine
        outtext &= "Input B = " & CBIB.SelectedItem & Environment.NewLine

        outtext &= "CHANNEL  1& 2 = " & CB12.SelectedItem & Environment.NewLine
        outtext &= "CHANNEL  3& 4 = " & CB34.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL  5& 6 = " & CB56.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL  7& 8 = " & CB78.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL  9&10 = " & CB910.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 11&12 = " & CB1112.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 13&14 = " & CB1314.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 15&16 = " & CB1516.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 17&18 = " & CB1718.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 19&20 = " & CB1920.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 21&22 = " & CB2122.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 23&24 = " & CB2324.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 25&26 = " & CB2526.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 27&28 = " & CB2728.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 29&30 = " & CB2930.SelectedItem & "  " & Environment.NewLine
        outtext &= "CHANNEL 31&32 = " & CB3132.SelectedItem & "  " & Environment.NewLine

        outtext &= "CH 01 NAME = " & TBCN1.Text & Environment.NewLine
        outtext &= "CH 02 NAME = " & TBCN2.Text & Environment.NewLine
        outtext &= "CH 03 NAME = " & TBCN3.Text & Environment.NewLine
        outtext &= "CH 04 NAME = " & TBCN4.Text & Environment.NewLine
        outtext &= "CH 05 NAME = " & TBCN5.Text & Environment.NewLine
        outtext &= "CH 06 NAME = " & TBCN6.Text & Environment.NewLine
        outtext &= "CH 07 NAME = " & TBCN7.Text & Environment.NewLine
        outtext &= "CH 08 NAME = " & TBCN8.Text & Environment.NewLine
        outtext &= "CH 09 NAME = " & TBCN9.Text & Environment.NewLine
        outtext &= "CH 10 NAME = " & TBCN10.Text & Environment.NewLine
        outtext &= "CH 11 NAME = " & TBCN11.Text & Environment.NewLine
        outtext &= "CH 12 NAME = " & TBCN12.Text & Environment.NewLine
        outtext &= "CH 13 NAME = " & TBCN13.Text & Environment.NewLine
        outtext &= "CH 14 NAME = " & TBCN14.Text & Environment.NewLine
        outtext &= "CH 15 NAME = " & TBCN15.Text & Environment.NewLine
        outtext &= "CH 16 NAME = " & TBCN16.Text & Environment.NewLine
        outtext &= "CH 17 NAME = " & TBCN17.Text & Environment.NewLine
        outtext &= "CH 18 NAME = " & TBCN18.Text & Environment.NewLine
        outtext &= "CH 19 NAME = " & TBCN19.Text & Environment.NewLine
        outtext &= "CH 20 NAME = " & TBCN20.Text & Environment.NewLine
        outtext &= "CH 21 NAME = " & TBCN21.Text & Environment.NewLine
        outtext &= "CH 22 NAME = " & TBCN22.Text & Environment.NewLine
        outtext &= "CH 23 NAME = " & TBCN23.Text & Environment.NewLine
        outtext &= "CH 24 NAME = " & TBCN24.Text & Environment.NewLine
        outtext &= "CH 25 NAME = " & TBCN25.Text & Environment.NewLine
        outtext &= "CH 26 NAME = " & TBCN26.Text & Environment.NewLine
        outtext &= "CH 27 NAME = " & TBCN27.Text & Environment.NewLine
        outtext &= "CH 28 NAME = " & TBCN28.Text & Environment.NewLine
        outtext &= "CH 29 NAME = " & TBCN29.Text & Environment.NewLine
        outtext &= "CH 30 NAME = " & TBCN30.Text & Environment.NewLine
        outtext &= "CH 31 NAME = " & TBCN31.Text & Environment.NewLine
        outtext &= "CH 32 NAME = " & TBCN32.Text & Environment.NewLine

        ' bring up dialog to save file
        SaveFileDialog.InitialDirectory = "../"
        SaveFileDialog.Title = "Save Config File As"
        SaveFileDialog.FileName = "CONFIG.TXT"
        SaveFileDialog.Filter = "TXT|*.txt"
        SaveFileDialog.RestoreDirectory = True


        If SaveFileDialog.ShowDialog() = DialogResult.OK Then
            ' if sucessfully saved then save as new file name
            Try
                ' With append set to False, an existing file is overwritten and a missing one is
                ' created, so unlike Save no DeleteFile step is needed.
                My.Computer.FileSystem.WriteAllText(SaveFileDialog.FileName, outtext, False)
                MsgBox("File Saved")
            Catch ex As Exception
                ' Every write failure, such as a denied or invalid path, shows this message,
                ' whatever name was chosen.
                MsgBox("Error: File name must be '*.TXT'")

            End Try
        End If


    End Sub

    ''' <summary>
    ''' Moves the form so the cursor stays at the grip offset saved in Form1_MouseDown. Example:
    ''' with x = 30, y = 15 and the cursor at screen (300, 400), the form moves to (270, 385). Only
    ''' mouse events on the form's own surface reach this handler, not events on its child controls.
    ''' </summary>
    Private Sub Form1_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        ' Moving the mouse with no button held, or with another button, leaves the form where it
        ' is.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Me.Location = newpoint
        End If
    End Sub


End Class
