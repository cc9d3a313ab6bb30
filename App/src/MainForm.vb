Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Folder prefix joined directly to the file names "links.txt" and the selected group name,
    ''' with no separator added, so it must already end with a path separator for the files to land
    ''' inside that folder.
    ''' </summary>
    Private _basePath As String

    ''' <summary>
    ''' Caption of the Save Links question, set at load from ComposeCaption.
    ''' </summary>
    Private ttl As String

    ''' <summary>
    ''' Gives DeleteButton and ExportButton the hand on MouseMove through ShowHandCursor, reads the
    ''' install folder that the setup program wrote, sets the caption and fills ItemList
    ''' with the group names in nam_dict.txt, one name a line.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler DeleteButton.MouseMove, AddressOf ShowHandCursor
        AddHandler ExportButton.MouseMove, AddressOf ShowHandCursor
        Try
            ttl = ComposeCaption()
            _basePath = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CB", "InstallDir", Nothing)
            ItemList.Items.AddRange(IO.File.ReadAllLines(_basePath & "nam_dict.txt"))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Leaves the program's title in captionStart and a space and its version in captionEnd.
    ''' </summary>
    Private Sub FillCaptionParts(ByRef captionStart As String, ByRef captionEnd As String)
        captionStart = My.Application.Info.Title
        captionEnd = " " & My.Application.Info.Version.ToString()
    End Sub

    ''' <summary>
    ''' Builds a caption by joining, start first, the two strings FillCaptionParts leaves in its two
    ''' arguments; any exception gives an empty string.
    ''' </summary>
    Public Function ComposeCaption()
        Try
            Dim captionStart As String = ""
            Dim captionEnd As String = ""
            ' Both parts start empty, so whatever FillCaptionParts does not set adds nothing to
            ' the result.
            FillCaptionParts(captionStart, captionEnd)
            ComposeCaption = captionStart & captionEnd
        Catch ex As Exception
            ' Errors are swallowed here, so callers only ever see a string, possibly empty.
            ComposeCaption = ""
        End Try
    End Function

    ''' <summary>
    ''' Appends every line of links.txt to the text file named after the group selected in ItemList,
    ''' while the picture-box animation runs. Links are never removed from links.txt, so pressing it
    ''' twice writes each link into the group file twice.
    ''' </summary>
    Private Sub ExportSelectedRecords(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveLinksButton.Click
        Try
            ' Started before the question so the animation shows at once; modal message boxes keep
            ' pumping messages, so Tick keeps firing while either dialog is open.
            Timer01.Start()
            Dim answer As DialogResult = MessageBox.Show("Are you sure you want to save all Your Links?", ttl, MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk)
            If answer = DialogResult.Yes Then
                Dim linksFile As String
                Dim fileNumber As Integer = FreeFile()
                linksFile = _basePath + "links.txt"
                ' Example: with _basePath "D:\Links\" the source is "D:\Links\links.txt"; with
                ' "Work" selected the target is "D:\Links\Work.txt".
                FileOpen(fileNumber, linksFile, OpenMode.Input)

                ' A Do...Loop While body runs before EOF is first tested, so LineInput is called
                ' once even on an empty file.
                Do
                    Dim linkLine As String
                    linkLine = LineInput(fileNumber)
                    Dim groupFile As String
                    ' The selected item is read again on every pass, so the target follows the
                    ' current selection.
                    groupFile = _basePath & ItemList.SelectedItem
                    Dim groupFileNumber As Integer = FreeFile()
                    ' Append mode creates the group file if needed and adds to its end; it is
                    ' opened and closed per line, and because the source file is still open,
                    ' FreeFile hands out a different number here.
                    FileOpen(groupFileNumber, groupFile & ".txt", OpenMode.Append)
                    PrintLine(groupFileNumber, linkLine)
                    FileClose(groupFileNumber)
                Loop While EOF(fileNumber) = False


                ' Closed only after the loop has read through to EOF.
                FileClose(fileNumber)

                MessageBox.Show("All links have been saved!")
            End If
            ' Runs whether or not the user answered Yes, so the animation always stops once the
            ' method gets past the dialog.
            Timer01.Stop()

            ' Hides whichever picture box the last Tick left showing, so the animation leaves
            ' nothing behind.
            HideAllPanels()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Places RichTextBox02 at the mouse and shows tipText in it, acting as a hand-made tooltip
    ''' shared by all the EnterTip handlers and hidden again by the LeaveTip handlers. It always
    ''' returns Nothing.
    ''' </summary>
    Public Function ShowTooltip(ByVal tipText As String)
        Try
            Dim pos As Point

            Dim X As Integer
            Dim Y As Integer


            ' Cursor.Position is in screen coordinates; subtracting the form's Location turns it
            ' into an offset from the form window's outer corner, which is then used as the box's
            ' position inside the form.
            pos = Cursor.Position
            X = pos.X - Me.Location.X
            Y = pos.Y - Me.Location.Y
            RichTextBox02.Text = tipText
            ' Width is fixed at 160 and height assumes about 28 characters per 15-pixel line plus
            ' 15 pixels. Example: a 100-character tip gives 15 + 100/28*15 = 68.57, which CInt
            ' rounds to 69.
            RichTextBox02.Size = New Size(160, CInt(15 + tipText.Length / 28 * 15))
            RichTextBox02.Location = New Point(X, Y)
            RichTextBox02.Visible = True

            ' Brings the box above sibling controls so the tip is not hidden behind the control
            ' being hovered.
            RichTextBox02.BringToFront()


        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Each EnterTip/LeaveTip pair shows one fixed help text on MouseHover and hides the shared
    ''' RichTextBox02 on MouseLeave, switching between hand and default cursor.
    ''' </summary>
    Private Sub EnterTip01(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupNameTextBox.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("When the 'New Group' button is pressed: The value inside this text box will name the new group.")
    End Sub
    ''' <summary>
    ''' GroupNameTextBox.MouseLeave is also handled by SetDefaultCursor02; Visual Basic runs both
    ''' handlers.
    ''' </summary>
    Private Sub LeaveTip01(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupNameTextBox.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    Private Sub EnterTip02(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewGroupCheckBox.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("When the 'New Group' button is pressed: Ticking this box will create a new group. Unticking this box will delete the selected group for you.")
    End Sub
    Private Sub LeaveTip02(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewGroupCheckBox.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    Private Sub EnterTip03(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveLinksButton.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("Press to save all of your links.")
    End Sub
    Private Sub LeaveTip03(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveLinksButton.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    Private Sub EnterTip04(ByVal sender As Object, ByVal e As System.EventArgs) Handles CutButton.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("Press to 'cut' all of the selected text.")
    End Sub
    Private Sub LeaveTip04(ByVal sender As Object, ByVal e As System.EventArgs) Handles CutButton.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    Private Sub EnterTip05(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyButton.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("Press to copy to your clipboard all of the selected text.")
    End Sub
    Private Sub LeaveTip05(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyButton.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    Private Sub EnterTip06(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasteButton.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("Press to 'paste' in the text contained in your clipboard")
    End Sub
    Private Sub LeaveTip06(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasteButton.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    Private Sub EnterTip07(ByVal sender As Object, ByVal e As System.EventArgs) Handles ApplyButton.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("Press to select all of the text inside of the 'Browse Tab'")
    End Sub
    Private Sub LeaveTip07(ByVal sender As Object, ByVal e As System.EventArgs) Handles ApplyButton.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    ''' <summary>
    ''' Changes only the cursor for HoverControl01; no tip is shown.
    ''' </summary>
    Private Sub SetHandCursor01(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl01.MouseHover
        Cursor.Current = Cursors.Hand

    End Sub
    Private Sub SetDefaultCursor01(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl01.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub
    Private Sub EnterTip08(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshButton.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("This button takes you to the 'Information Tab'")
    End Sub
    Private Sub LeaveTip08(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshButton.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    Private Sub EnterTip09(ByVal sender As Object, ByVal e As System.EventArgs) Handles BrowseTabButton.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("This button takes you to the 'Browse Tab'")
    End Sub
    Private Sub LeaveTip09(ByVal sender As Object, ByVal e As System.EventArgs) Handles BrowseTabButton.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    Private Sub EnterTip10(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClipboardTextBox.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("This is your Clipboard that contains all of the text that can be 'pasted in' after you press control+V.")
    End Sub
    Private Sub LeaveTip10(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClipboardTextBox.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached to an event with AddHandler; it shows the
    ''' same text as EnterTip12.
    ''' </summary>
    Private Sub EnterTip11(ByVal sender As Object, ByVal e As System.EventArgs)
        Cursor.Current = Cursors.Hand
        ShowTooltip("Note: Do not place 'www.__________' inside  of this area, only place the files name")

    End Sub
    Private Sub LeaveTip11(ByVal sender As Object, ByVal e As System.EventArgs)
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    Private Sub EnterTip12(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileNameTextBox.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("Note: Do not place 'www.__________' inside  of this area, only place the files name")
    End Sub
    Private Sub LeaveTip12(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileNameTextBox.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    ''' <summary>
    ''' Hides the tip when leaving HoverControl02; no handler here shows a tip for that control.
    ''' </summary>
    Private Sub HoverControl02_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl02.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    Private Sub EnterTip13(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("Press this button to close this program!")
    End Sub
    Private Sub LeaveTip13(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    Private Sub EnterTip14(ByVal sender As Object, ByVal e As System.EventArgs) Handles RestoreLinksButton.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("Press to quickly restore all of your links.")
    End Sub
    Private Sub LeaveTip14(ByVal sender As Object, ByVal e As System.EventArgs) Handles RestoreLinksButton.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    Private Sub EnterTip15(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinimizeHintControl.MouseHover
        Cursor.Current = Cursors.Hand
        ShowTooltip("To minimize this program, press ctrl + m When your cursor is active.")

    End Sub
    ''' <summary>
    ''' Hides RichTextBox02 whichever control last showed it.
    ''' </summary>
    Private Sub LeaveTip15(ByVal sender As Object, ByVal e As System.EventArgs) Handles MinimizeHintControl.MouseLeave
        Cursor.Current = Cursors.Default
        RichTextBox02.Visible = False
    End Sub
    ''' <summary>
    ''' On each Tick moves the single visible picture box one step along 1, 2, 3, 4 and back to 1,
    ''' giving the busy animation that ExportSelectedRecords starts and stops.
    ''' </summary>
    Private Sub CyclePanelVisibility(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer01.Tick

        Try
            ' Set on every tick, so only the first tick uses whatever interval the timer started
            ' with; after that steps come every 200 ms.
            Timer01.Interval = 200
            ' Local flag, reset to 0 on each tick, letting at most one of the four step blocks
            ' below fire per tick.
            Dim stepTaken As Int32 = 0

            ' With nothing visible, PictureBox01 is shown and the last block then moves straight
            ' on to PictureBox02 in the same tick, so a fresh start first displays PictureBox02.
            If PictureBox01.Visible = False And PictureBox02.Visible = False And PictureBox03.Visible = False And PictureBox04.Visible = False Then
                PictureBox01.Visible = True
            End If

            ' Blocks test 4, 3, 2, 1 in that order; if several boxes are visible, the
            ' highest-numbered one decides the step and the rest are hidden.
            If PictureBox04.Visible = True And stepTaken = 0 Then
                PictureBox01.Visible = True
                PictureBox02.Visible = False
                PictureBox03.Visible = False
                PictureBox04.Visible = False
                stepTaken = 1
            End If

            If PictureBox03.Visible = True And stepTaken = 0 Then
                PictureBox01.Visible = False
                PictureBox02.Visible = False
                PictureBox03.Visible = False
                PictureBox04.Visible = True
                stepTaken = 1
            End If

            If PictureBox02.Visible = True And stepTaken = 0 Then
                PictureBox01.Visible = False
                PictureBox02.Visible = False
                PictureBox03.Visible = True
                PictureBox04.Visible = False
                stepTaken = 1
            End If

            ' Example trace: 1 visible gives 2; next tick 2 gives 3, then 3 gives 4, then 4 gives
            ' 1 again.
            If PictureBox01.Visible = True And stepTaken = 0 Then
                PictureBox01.Visible = False
                PictureBox02.Visible = True
                PictureBox03.Visible = False
                PictureBox04.Visible = False
                stepTaken = 1
            End If



        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Hides all four picture boxes; if Timer01 ticks again, the all-hidden case in
    ''' CyclePanelVisibility restarts the cycle. Always returns Nothing.
    ''' </summary>
    Public Function HideAllPanels()
        Try
            PictureBox01.Visible = False
            PictureBox02.Visible = False
            PictureBox03.Visible = False
            PictureBox04.Visible = False

        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Rewrites filePath without its lineNumber-th line, counting from 1; a number outside 1 to the
    ''' line count leaves the file untouched. Always returns Nothing.
    ''' </summary>
    Public Function RemoveLineFromFile(ByVal filePath As String, ByVal lineNumber As Integer)
        ' Variables
        Dim allLines() As String
        Dim allLinesStr As String
        Dim writeCount As Integer
        Dim assigned As Boolean
        Try
            ' Read all the lines and split the string into an array of strings
            allLinesStr = My.Computer.FileSystem.ReadAllText(filePath,
            System.Text.Encoding.Default)
            ' Splits only on CR LF, so lines ended by LF alone count as one line. A trailing CR LF
            ' yields an empty last element, which is counted as a line.
            allLines = allLinesStr.Split(New String() {vbCrLf}, StringSplitOptions.None)
            ' Check to see whether line to delete is in the range given just in case
            If lineNumber > 0 AndAlso lineNumber <= allLines.Length Then
                ' Declared outside the inner Try so Finally can see it and close it.
                Dim writeFile As System.IO.StreamWriter = Nothing
                Try
                    ' Open file - false argument replaces file rather than appending
                    writeFile = New System.IO.StreamWriter(filePath, False,
                    System.Text.Encoding.Default)
                    ' This flag says whether we actually wrote anything yet
                    assigned = False
                    ' Loop through all the lines and write to file
                    For writeCount = 0 To allLines.Length - 1
                        ' Skip the line we want to exclude
                        If (writeCount + 1) <> lineNumber Then
                            If assigned Then
                                ' If file not empty write carriage return
                                writeFile.Write(vbCrLf)
                            End If
                            ' Lines are written back unchanged, and with the same Encoding.Default
                            ' used for reading.
                            writeFile.Write(allLines(writeCount))
                            ' Write out line
                            assigned = True
                            ' Set flag to indicate we have written
                        End If
                    Next writeCount
                    ' Loop back to get next line
                Catch excDel As Exception
                    ' Whatever went wrong, catch it here
                Finally
                    ' Runs even when writing throws, so the writer is always closed once it has
                    ' been created.
                    If Not IsNothing(writeFile) Then ' Is it open?
                        writeFile.Close()
                        ' Yes, so close it
                    End If
                End Try
            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' MouseMove fires over and over while the pointer moves over the control, so the hand cursor
    ''' is set again on every move.
    ''' </summary>
    Private Sub SetHandCursor02(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupNameTextBox.MouseMove
        Cursor.Current = Cursors.Hand

    End Sub

    ''' <summary>
    ''' Pairs with SetHandCursor02 and restores the arrow cursor when the pointer leaves the text
    ''' box.
    ''' </summary>
    Private Sub SetDefaultCursor02(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupNameTextBox.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub SetHandCursor03(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasteButton.MouseMove
        Cursor.Current = Cursors.Hand

    End Sub

    Private Sub SetDefaultCursor03(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasteButton.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub SetHandCursor04(ByVal sender As Object, ByVal e As System.EventArgs) Handles ApplyButton.MouseMove
        Cursor.Current = Cursors.Hand

    End Sub

    Private Sub SetDefaultCursor04(ByVal sender As Object, ByVal e As System.EventArgs) Handles ApplyButton.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub SetHandCursor05(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshButton.MouseMove
        Cursor.Current = Cursors.Hand

    End Sub

    Private Sub SetDefaultCursor05(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshButton.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub SetHandCursor06(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl03.MouseMove
        Cursor.Current = Cursors.Hand

    End Sub

    Private Sub SetDefaultCursor06(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl03.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub SetHandCursor07(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl04.MouseMove
        Cursor.Current = Cursors.Hand

    End Sub

    Private Sub SetDefaultCursor07(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl04.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub SetHandCursor08(ByVal sender As Object, ByVal e As System.EventArgs) Handles CutButton.MouseMove
        Cursor.Current = Cursors.Hand

    End Sub

    Private Sub SetDefaultCursor08(ByVal sender As Object, ByVal e As System.EventArgs) Handles CutButton.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub SetHandCursor09(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl05.MouseMove
        Cursor.Current = Cursors.Hand

    End Sub

    Private Sub SetDefaultCursor09(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl05.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub SetHandCursor10(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewGroupCheckBox.MouseMove
        Cursor.Current = Cursors.Hand

    End Sub

    Private Sub SetDefaultCursor10(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewGroupCheckBox.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub SetHandCursor11(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl06.MouseMove
        Cursor.Current = Cursors.Hand

    End Sub

    Private Sub SetDefaultCursor11(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl06.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub SetHandCursor12(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl07.MouseMove
        Cursor.Current = Cursors.Hand

    End Sub

    Private Sub SetDefaultCursor12(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl07.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub SetHandCursor13(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl08.MouseMove
        Cursor.Current = Cursors.Hand

    End Sub

    Private Sub SetDefaultCursor13(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl08.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Sets the hand cursor over HoverControl09; no MouseLeave handler is shown for this control.
    ''' </summary>
    Private Sub SetHandCursor14(ByVal sender As Object, ByVal e As System.EventArgs) Handles HoverControl09.MouseMove
        Cursor.Current = Cursors.Hand

    End Sub

End Class
