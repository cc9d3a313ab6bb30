Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Puts the system arrow back when the pointer leaves DeleteButton. Setting Cursor.Current to
    ''' Cursors.Default takes effect at the moment of exit, and it does so no matter which code
    ''' showed the hand while the pointer was over the button.
    ''' </summary>
    Private Sub DeleteButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.MouseLeave
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' ShowHandCursor has no Handles clause, so it runs only for events that are attached to it at
    ''' run time with AddHandler. It reads neither sender nor e, so a single instance can serve any
    ''' number of controls and does the same work as each named MouseMove handler below.
    ''' </summary>
    Private Sub ShowHandCursor(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Cursor.Current = Cursors.Hand
    End Sub

    ''' <summary>
    ''' This is the same restore as the DeleteButton handler, for ExportButton. MouseLeave fires
    ''' once per exit, so the arrow is set a single time. The hand, by contrast, has to be reapplied
    ''' while the pointer is still moving.
    ''' </summary>
    Private Sub ExportButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportButton.MouseLeave
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' The hand is set on every MouseMove and not once on entry, because Windows Forms puts back
    ''' the control's own Cursor property as the pointer moves, so Cursor.Current does not last by
    ''' itself. The parameter e is typed EventArgs although MouseMove supplies MouseEventArgs.
    ''' Visual Basic's relaxed delegate conversion accepts the wider type, and the body never reads
    ''' it.
    ''' </summary>
    Private Sub FirstButton_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstButton.MouseMove
        Cursor.Current = Cursors.Hand
    End Sub
    ''' <summary>
    ''' This pairs with the MouseMove handler above. Together they make FirstButton show a hand only
    ''' while the pointer is inside it, and the plain cursor once it has left.
    ''' </summary>
    Private Sub FirstButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstButton.MouseLeave
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' SecondButton through SeventhButton repeat the same pair. Only the Handles clause differs,
    ''' and that clause alone decides which button reacts. Another button gets this behaviour only
    ''' if it gets both handlers, or if it is attached to a shared one.
    ''' </summary>
    Private Sub SecondButton_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondButton.MouseMove
        Cursor.Current = Cursors.Hand
    End Sub
    Private Sub SecondButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondButton.MouseLeave
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub ThirdButton_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdButton.MouseMove
        Cursor.Current = Cursors.Hand
    End Sub
    Private Sub ThirdButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdButton.MouseLeave
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub FourthButton_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourthButton.MouseMove
        Cursor.Current = Cursors.Hand
    End Sub
    Private Sub FourthButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourthButton.MouseLeave
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub FifthButton_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FifthButton.MouseMove
        Cursor.Current = Cursors.Hand
    End Sub
    Private Sub FifthButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FifthButton.MouseLeave
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub SixthButton_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixthButton.MouseMove
        Cursor.Current = Cursors.Hand
    End Sub
    Private Sub SixthButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixthButton.MouseLeave
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub SeventhButton_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeventhButton.MouseMove
        Cursor.Current = Cursors.Hand
    End Sub
    Private Sub SeventhButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeventhButton.MouseLeave
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Button01 to Button04 follow exactly the pattern of the named buttons. Each pair sets the
    ''' hand on movement and the arrow on exit, and nothing else.
    ''' </summary>
    Private Sub Button01_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button01.MouseMove
        Cursor.Current = Cursors.Hand
    End Sub
    Private Sub Button01_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button01.MouseLeave
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub Button02_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button02.MouseMove
        Cursor.Current = Cursors.Hand
    End Sub
    Private Sub Button02_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button02.MouseLeave
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub Button03_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button03.MouseMove
        Cursor.Current = Cursors.Hand
    End Sub
    Private Sub Button03_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button03.MouseLeave
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub Button04_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button04.MouseMove
        Cursor.Current = Cursors.Hand
    End Sub

    ''' <summary>
    ''' This is the last cursor handler. The cursor handlers never touch fonts, and ScaleFonts never
    ''' touches cursors, so rescaling text leaves the hover behaviour unchanged and can happen at
    ''' any time.
    ''' </summary>
    Private Sub Button04_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button04.MouseLeave
        Cursor.Current = Cursors.Default

    End Sub
    ''' <summary>
    ''' ScaleFonts rebuilds the font of each control named below. The new font keeps the same family
    ''' name and style and gets the size CInt(current size × factor), so every size ends up a whole
    ''' number. The size is taken from each control's current font, so repeated calls compound. A
    ''' control not named here keeps its size. No value is ever assigned to the result, so callers
    ''' always receive Nothing.
    ''' </summary>
    Public Function ScaleFonts(ByVal factor As Double) As Object
        ' A zero or negative factor, or one small enough that a size rounds to 0, makes the Font
        ' constructor throw ArgumentException, and a product beyond the Integer range makes CInt
        ' throw OverflowException. Either exception ends the method at that statement and is
        ' discarded by the Catch, so the controls already handled keep their new fonts and the
        ' rest keep their old ones.
        Try
            ' Worked example: a 9-point SaveButton with factor 1.25 gives 11.25, which CInt rounds
            ' to 11. With factor 0.5 it gives 4.5, and because CInt rounds halves to the even
            ' neighbour the result is 4, not 5. Font.Size is a Single, so the product is a Double
            ' before rounding.
            SaveButton.Font = New System.Drawing.Font(SaveButton.Font.Name, CInt(SaveButton.Font.Size * factor), SaveButton.Font.Style)
            CancelButton.Font = New System.Drawing.Font(CancelButton.Font.Name, CInt(CancelButton.Font.Size * factor), CancelButton.Font.Style)
            ApplyButton.Font = New System.Drawing.Font(ApplyButton.Font.Name, CInt(ApplyButton.Font.Size * factor), ApplyButton.Font.Style)
            RefreshButton.Font = New System.Drawing.Font(RefreshButton.Font.Name, CInt(RefreshButton.Font.Size * factor), RefreshButton.Font.Style)
            CloseButton.Font = New System.Drawing.Font(CloseButton.Font.Name, CInt(CloseButton.Font.Size * factor), CloseButton.Font.Style)
            BrowseButton.Font = New System.Drawing.Font(BrowseButton.Font.Name, CInt(BrowseButton.Font.Size * factor), BrowseButton.Font.Style)
            CopyButton.Font = New System.Drawing.Font(CopyButton.Font.Name, CInt(CopyButton.Font.Size * factor), CopyButton.Font.Style)
            CreateButton.Font = New System.Drawing.Font(CreateButton.Font.Name, CInt(CreateButton.Font.Size * factor), CreateButton.Font.Style)
            StartButton.Font = New System.Drawing.Font(StartButton.Font.Name, CInt(StartButton.Font.Size * factor), StartButton.Font.Style)
            StopButton.Font = New System.Drawing.Font(StopButton.Font.Name, CInt(StopButton.Font.Size * factor), StopButton.Font.Style)
            NextButton.Font = New System.Drawing.Font(NextButton.Font.Name, CInt(NextButton.Font.Size * factor), NextButton.Font.Style)
            BackButton.Font = New System.Drawing.Font(BackButton.Font.Name, CInt(BackButton.Font.Size * factor), BackButton.Font.Style)
            ' Rounding at each call means a round trip need not restore a size. For example,
            ' factor 0.6 and then 1/0.6 on a 9-point font gives CInt(5.4) = 5, and then
            ' CInt(8.33…) = 8, not 9.
            DeleteButton.Font = New System.Drawing.Font(DeleteButton.Font.Name, CInt(DeleteButton.Font.Size * factor), DeleteButton.Font.Style)
            ExportButton.Font = New System.Drawing.Font(ExportButton.Font.Name, CInt(ExportButton.Font.Size * factor), ExportButton.Font.Style)
            ' Only the family name, the rounded size and the style pass to the new Font. The
            ' constructor used measures the size in points, so the unit, character set and other
            ' settings of the previous font are not carried over.
            FirstButton.Font = New System.Drawing.Font(FirstButton.Font.Name, CInt(FirstButton.Font.Size * factor), FirstButton.Font.Style)
            SecondButton.Font = New System.Drawing.Font(SecondButton.Font.Name, CInt(SecondButton.Font.Size * factor), SecondButton.Font.Style)
            ThirdButton.Font = New System.Drawing.Font(ThirdButton.Font.Name, CInt(ThirdButton.Font.Size * factor), ThirdButton.Font.Style)
            FourthButton.Font = New System.Drawing.Font(FourthButton.Font.Name, CInt(FourthButton.Font.Size * factor), FourthButton.Font.Style)
            FifthButton.Font = New System.Drawing.Font(FifthButton.Font.Name, CInt(FifthButton.Font.Size * factor), FifthButton.Font.Style)
            SixthButton.Font = New System.Drawing.Font(SixthButton.Font.Name, CInt(SixthButton.Font.Size * factor), SixthButton.Font.Style)
            SeventhButton.Font = New System.Drawing.Font(SeventhButton.Font.Name, CInt(SeventhButton.Font.Size * factor), SeventhButton.Font.Style)
            ' Reading a control's Font returns the inherited font when the control has none of its
            ' own, and assigning it then fixes the result on the control. After this call the
            ' control no longer follows its container's font.
            Button01.Font = New System.Drawing.Font(Button01.Font.Name, CInt(Button01.Font.Size * factor), Button01.Font.Style)
            Button02.Font = New System.Drawing.Font(Button02.Font.Name, CInt(Button02.Font.Size * factor), Button02.Font.Style)
            Button03.Font = New System.Drawing.Font(Button03.Font.Name, CInt(Button03.Font.Size * factor), Button03.Font.Style)
            Button04.Font = New System.Drawing.Font(Button04.Font.Name, CInt(Button04.Font.Size * factor), Button04.Font.Style)
            ' Several assignments share one physical line, separated by colons, but each is still
            ' its own statement. If, say, MessageLabel's throws, StatusLabel stays rescaled and
            ' CaptionLabel is never reached.
            StatusLabel.Font = New System.Drawing.Font(StatusLabel.Font.Name, CInt(StatusLabel.Font.Size * factor), StatusLabel.Font.Style) : MessageLabel.Font = New System.Drawing.Font(MessageLabel.Font.Name, CInt(MessageLabel.Font.Size * factor), MessageLabel.Font.Style) : CaptionLabel.Font = New System.Drawing.Font(CaptionLabel.Font.Name, CInt(CaptionLabel.Font.Size * factor), CaptionLabel.Font.Style) : HintLabel.Font = New System.Drawing.Font(HintLabel.Font.Name, CInt(HintLabel.Font.Size * factor), HintLabel.Font.Style) : TimeLabel.Font = New System.Drawing.Font(TimeLabel.Font.Name, CInt(TimeLabel.Font.Size * factor), TimeLabel.Font.Style)
            VersionLabel.Font = New System.Drawing.Font(VersionLabel.Font.Name, CInt(VersionLabel.Font.Size * factor), VersionLabel.Font.Style) : FirstLabel.Font = New System.Drawing.Font(FirstLabel.Font.Name, CInt(FirstLabel.Font.Size * factor), FirstLabel.Font.Style) : SecondLabel.Font = New System.Drawing.Font(SecondLabel.Font.Name, CInt(SecondLabel.Font.Size * factor), SecondLabel.Font.Style) : FourthLabel.Font = New System.Drawing.Font(FourthLabel.Font.Name, CInt(FourthLabel.Font.Size * factor), FourthLabel.Font.Style) : FifthLabel.Font = New System.Drawing.Font(FifthLabel.Font.Name, CInt(FifthLabel.Font.Size * factor), FifthLabel.Font.Style)
            SixthLabel.Font = New System.Drawing.Font(SixthLabel.Font.Name, CInt(SixthLabel.Font.Size * factor), SixthLabel.Font.Style) : SeventhLabel.Font = New System.Drawing.Font(SeventhLabel.Font.Name, CInt(SeventhLabel.Font.Size * factor), SeventhLabel.Font.Style) : EighthLabel.Font = New System.Drawing.Font(EighthLabel.Font.Name, CInt(EighthLabel.Font.Size * factor), EighthLabel.Font.Style) : NinthLabel.Font = New System.Drawing.Font(NinthLabel.Font.Name, CInt(NinthLabel.Font.Size * factor), NinthLabel.Font.Style) : TenthLabel.Font = New System.Drawing.Font(TenthLabel.Font.Name, CInt(TenthLabel.Font.Size * factor), TenthLabel.Font.Style)
            ' ThirteenthLabel comes before TwelfthLabel here. Each label's new size depends only
            ' on its own font, so this order changes nothing unless an exception stops the
            ' sequence between them.
            EleventhLabel.Font = New System.Drawing.Font(EleventhLabel.Font.Name, CInt(EleventhLabel.Font.Size * factor), EleventhLabel.Font.Style) : ThirteenthLabel.Font = New System.Drawing.Font(ThirteenthLabel.Font.Name, CInt(ThirteenthLabel.Font.Size * factor), ThirteenthLabel.Font.Style) : TwelfthLabel.Font = New System.Drawing.Font(TwelfthLabel.Font.Name, CInt(TwelfthLabel.Font.Size * factor), TwelfthLabel.Font.Style) : Label01.Font = New System.Drawing.Font(Label01.Font.Name, CInt(Label01.Font.Size * factor), Label01.Font.Style) : Label02.Font = New System.Drawing.Font(Label02.Font.Name, CInt(Label02.Font.Size * factor), Label02.Font.Style)
            ' A label with AutoSize on grows or shrinks with its new font. A label of fixed size
            ' keeps its bounds, so larger text may be clipped inside it.
            Label03.Font = New System.Drawing.Font(Label03.Font.Name, CInt(Label03.Font.Size * factor), Label03.Font.Style) : FourteenthLabel.Font = New System.Drawing.Font(FourteenthLabel.Font.Name, CInt(FourteenthLabel.Font.Size * factor), FourteenthLabel.Font.Style) : FifteenthLabel.Font = New System.Drawing.Font(FifteenthLabel.Font.Name, CInt(FifteenthLabel.Font.Size * factor), FifteenthLabel.Font.Style) : HelpLink.Font = New System.Drawing.Font(HelpLink.Font.Name, CInt(HelpLink.Font.Size * factor), HelpLink.Font.Style) : ContactLink.Font = New System.Drawing.Font(ContactLink.Font.Name, CInt(ContactLink.Font.Size * factor), ContactLink.Font.Style)
            ForumLink.Font = New System.Drawing.Font(ForumLink.Font.Name, CInt(ForumLink.Font.Size * factor), ForumLink.Font.Style) : DocsLink.Font = New System.Drawing.Font(DocsLink.Font.Name, CInt(DocsLink.Font.Size * factor), DocsLink.Font.Style) : LicenseLink.Font = New System.Drawing.Font(LicenseLink.Font.Name, CInt(LicenseLink.Font.Size * factor), LicenseLink.Font.Style) : SupportLink.Font = New System.Drawing.Font(SupportLink.Font.Name, CInt(SupportLink.Font.Size * factor), SupportLink.Font.Style) : GithubLink.Font = New System.Drawing.Font(GithubLink.Font.Name, CInt(GithubLink.Font.Size * factor), GithubLink.Font.Style)
            WebsiteLink.Font = New System.Drawing.Font(WebsiteLink.Font.Name, CInt(WebsiteLink.Font.Size * factor), WebsiteLink.Font.Style) : FirstLinkLabel.Font = New System.Drawing.Font(FirstLinkLabel.Font.Name, CInt(FirstLinkLabel.Font.Size * factor), FirstLinkLabel.Font.Style) : SecondLinkLabel.Font = New System.Drawing.Font(SecondLinkLabel.Font.Name, CInt(SecondLinkLabel.Font.Size * factor), SecondLinkLabel.Font.Style) : ThirdLinkLabel.Font = New System.Drawing.Font(ThirdLinkLabel.Font.Name, CInt(ThirdLinkLabel.Font.Size * factor), ThirdLinkLabel.Font.Style) : FourthLinkLabel.Font = New System.Drawing.Font(FourthLinkLabel.Font.Name, CInt(FourthLinkLabel.Font.Size * factor), FourthLinkLabel.Font.Style)
            FifthLinkLabel.Font = New System.Drawing.Font(FifthLinkLabel.Font.Name, CInt(FifthLinkLabel.Font.Size * factor), FifthLinkLabel.Font.Style) : SixthLinkLabel.Font = New System.Drawing.Font(SixthLinkLabel.Font.Name, CInt(SixthLinkLabel.Font.Size * factor), SixthLinkLabel.Font.Style) : SeventhLinkLabel.Font = New System.Drawing.Font(SeventhLinkLabel.Font.Name, CInt(SeventhLinkLabel.Font.Size * factor), SeventhLinkLabel.Font.Style) : EighthLinkLabel.Font = New System.Drawing.Font(EighthLinkLabel.Font.Name, CInt(EighthLinkLabel.Font.Size * factor), EighthLinkLabel.Font.Style) : NinthLinkLabel.Font = New System.Drawing.Font(NinthLinkLabel.Font.Name, CInt(NinthLinkLabel.Font.Size * factor), NinthLinkLabel.Font.Style)
            TenthLinkLabel.Font = New System.Drawing.Font(TenthLinkLabel.Font.Name, CInt(TenthLinkLabel.Font.Size * factor), TenthLinkLabel.Font.Style) : LinkLabel01.Font = New System.Drawing.Font(LinkLabel01.Font.Name, CInt(LinkLabel01.Font.Size * factor), LinkLabel01.Font.Style)
            ' Check boxes are listed one by one, so the list alone decides coverage. A check box
            ' not named here keeps its old size even when every other one is scaled.
            OptionCheckBox.Font = New System.Drawing.Font(OptionCheckBox.Font.Name, CInt(OptionCheckBox.Font.Size * factor), OptionCheckBox.Font.Style)
            FirstCheckBox.Font = New System.Drawing.Font(FirstCheckBox.Font.Name, CInt(FirstCheckBox.Font.Size * factor), FirstCheckBox.Font.Style)
            SecondCheckBox.Font = New System.Drawing.Font(SecondCheckBox.Font.Name, CInt(SecondCheckBox.Font.Size * factor), SecondCheckBox.Font.Style)
            ThirdCheckBox.Font = New System.Drawing.Font(ThirdCheckBox.Font.Name, CInt(ThirdCheckBox.Font.Size * factor), ThirdCheckBox.Font.Style)
            CheckBox01.Font = New System.Drawing.Font(CheckBox01.Font.Name, CInt(CheckBox01.Font.Size * factor), CheckBox01.Font.Style)
            CheckBox02.Font = New System.Drawing.Font(CheckBox02.Font.Name, CInt(CheckBox02.Font.Size * factor), CheckBox02.Font.Style)
            CheckBox03.Font = New System.Drawing.Font(CheckBox03.Font.Name, CInt(CheckBox03.Font.Size * factor), CheckBox03.Font.Style)
            ' The numbered check boxes run 01 to 03, then 15 down to 04, then 23 down to 16, then
            ' 24 up to 27. Each of the 27 appears exactly once, so none is scaled twice in one
            ' call.
            CheckBox15.Font = New System.Drawing.Font(CheckBox15.Font.Name, CInt(CheckBox15.Font.Size * factor), CheckBox15.Font.Style)
            CheckBox14.Font = New System.Drawing.Font(CheckBox14.Font.Name, CInt(CheckBox14.Font.Size * factor), CheckBox14.Font.Style)
            CheckBox13.Font = New System.Drawing.Font(CheckBox13.Font.Name, CInt(CheckBox13.Font.Size * factor), CheckBox13.Font.Style)
            CheckBox12.Font = New System.Drawing.Font(CheckBox12.Font.Name, CInt(CheckBox12.Font.Size * factor), CheckBox12.Font.Style)
            CheckBox11.Font = New System.Drawing.Font(CheckBox11.Font.Name, CInt(CheckBox11.Font.Size * factor), CheckBox11.Font.Style)
            CheckBox10.Font = New System.Drawing.Font(CheckBox10.Font.Name, CInt(CheckBox10.Font.Size * factor), CheckBox10.Font.Style)
            CheckBox09.Font = New System.Drawing.Font(CheckBox09.Font.Name, CInt(CheckBox09.Font.Size * factor), CheckBox09.Font.Style)
            CheckBox08.Font = New System.Drawing.Font(CheckBox08.Font.Name, CInt(CheckBox08.Font.Size * factor), CheckBox08.Font.Style)
            CheckBox07.Font = New System.Drawing.Font(CheckBox07.Font.Name, CInt(CheckBox07.Font.Size * factor), CheckBox07.Font.Style)
            CheckBox06.Font = New System.Drawing.Font(CheckBox06.Font.Name, CInt(CheckBox06.Font.Size * factor), CheckBox06.Font.Style)
            CheckBox05.Font = New System.Drawing.Font(CheckBox05.Font.Name, CInt(CheckBox05.Font.Size * factor), CheckBox05.Font.Style)
            CheckBox04.Font = New System.Drawing.Font(CheckBox04.Font.Name, CInt(CheckBox04.Font.Size * factor), CheckBox04.Font.Style)
            CheckBox23.Font = New System.Drawing.Font(CheckBox23.Font.Name, CInt(CheckBox23.Font.Size * factor), CheckBox23.Font.Style)
            CheckBox22.Font = New System.Drawing.Font(CheckBox22.Font.Name, CInt(CheckBox22.Font.Size * factor), CheckBox22.Font.Style)
            CheckBox21.Font = New System.Drawing.Font(CheckBox21.Font.Name, CInt(CheckBox21.Font.Size * factor), CheckBox21.Font.Style)
            CheckBox20.Font = New System.Drawing.Font(CheckBox20.Font.Name, CInt(CheckBox20.Font.Size * factor), CheckBox20.Font.Style)
            CheckBox19.Font = New System.Drawing.Font(CheckBox19.Font.Name, CInt(CheckBox19.Font.Size * factor), CheckBox19.Font.Style)
            CheckBox18.Font = New System.Drawing.Font(CheckBox18.Font.Name, CInt(CheckBox18.Font.Size * factor), CheckBox18.Font.Style)
            CheckBox17.Font = New System.Drawing.Font(CheckBox17.Font.Name, CInt(CheckBox17.Font.Size * factor), CheckBox17.Font.Style)
            CheckBox16.Font = New System.Drawing.Font(CheckBox16.Font.Name, CInt(CheckBox16.Font.Size * factor), CheckBox16.Font.Style)
            ' CheckBox24 to CheckBox27 complete the numbered series. Like the rest, each size is
            ' computed only from that check box's own current font.
            CheckBox24.Font = New System.Drawing.Font(CheckBox24.Font.Name, CInt(CheckBox24.Font.Size * factor), CheckBox24.Font.Style)
            CheckBox25.Font = New System.Drawing.Font(CheckBox25.Font.Name, CInt(CheckBox25.Font.Size * factor), CheckBox25.Font.Style)
            CheckBox26.Font = New System.Drawing.Font(CheckBox26.Font.Name, CInt(CheckBox26.Font.Size * factor), CheckBox26.Font.Style)
            CheckBox27.Font = New System.Drawing.Font(CheckBox27.Font.Name, CInt(CheckBox27.Font.Size * factor), CheckBox27.Font.Style)
            ' A TabControl's Font is ambient, so tab pages and any children that have no font of
            ' their own take on the new size too. If any control listed above sits inside one of
            ' these tab controls, it was already given its own font and is not scaled a second
            ' time. Moving the tab controls ahead of their contents would scale such children
            ' twice.
            MainTabs.Font = New System.Drawing.Font(MainTabs.Font.Name, CInt(MainTabs.Font.Size * factor), MainTabs.Font.Style)
            OptionsTabs.Font = New System.Drawing.Font(OptionsTabs.Font.Name, CInt(OptionsTabs.Font.Size * factor), OptionsTabs.Font.Style)
            FirstTabControl.Font = New System.Drawing.Font(FirstTabControl.Font.Name, CInt(FirstTabControl.Font.Size * factor), FirstTabControl.Font.Style)
            SecondTabControl.Font = New System.Drawing.Font(SecondTabControl.Font.Name, CInt(SecondTabControl.Font.Size * factor), SecondTabControl.Font.Style)
            ThirdTabControl.Font = New System.Drawing.Font(ThirdTabControl.Font.Name, CInt(ThirdTabControl.Font.Size * factor), ThirdTabControl.Font.Style)
            FourthTabControl.Font = New System.Drawing.Font(FourthTabControl.Font.Name, CInt(FourthTabControl.Font.Size * factor), FourthTabControl.Font.Style)
            ' FifthTabControl is the last statement in the Try. Reaching the end of it means every
            ' listed control was rescaled with the same factor.
            FifthTabControl.Font = New System.Drawing.Font(FifthTabControl.Font.Name, CInt(FifthTabControl.Font.Size * factor), FifthTabControl.Font.Style)
        Catch ex As Exception
        End Try
    End Function
End Class
