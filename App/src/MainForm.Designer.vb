<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FirstPictureBox = New System.Windows.Forms.PictureBox
        Me.FirstLabel = New System.Windows.Forms.Label
        Me.SecondLabel = New System.Windows.Forms.Label
        Me.SecondPictureBox = New System.Windows.Forms.PictureBox
        Me.ThirdLabel = New System.Windows.Forms.Label
        Me.FirstCheckBox = New System.Windows.Forms.CheckBox
        Me.FirstProgressBar = New System.Windows.Forms.ProgressBar
        Me.SecondCheckBox = New System.Windows.Forms.CheckBox
        Me.FirstButton = New System.Windows.Forms.Button
        Me.SecondButton = New System.Windows.Forms.Button
        Me.FourthLabel = New System.Windows.Forms.Label
        Me.FirstTextBox = New System.Windows.Forms.TextBox
        Me.ThirdButton = New System.Windows.Forms.Button
        Me.SecondProgressBar = New System.Windows.Forms.ProgressBar
        Me.FifthLabel = New System.Windows.Forms.Label
        Me.FirstLinkLabel = New System.Windows.Forms.LinkLabel
        Me.SixthLabel = New System.Windows.Forms.Label
        Me.FirstComboBox = New System.Windows.Forms.ComboBox
        Me.SecondLinkLabel = New System.Windows.Forms.LinkLabel
        Me.FirstTabControl = New System.Windows.Forms.TabControl
        Me.FirstTabPage = New System.Windows.Forms.TabPage
        Me.FourthButton = New System.Windows.Forms.Button
        Me.SeventhLabel = New System.Windows.Forms.Label
        Me.SecondTextBox = New System.Windows.Forms.TextBox
        Me.ThirdTextBox = New System.Windows.Forms.TextBox
        Me.EighthLabel = New System.Windows.Forms.Label
        Me.ThirdPictureBox = New System.Windows.Forms.PictureBox
        Me.NinthLabel = New System.Windows.Forms.Label
        Me.ThirdLinkLabel = New System.Windows.Forms.LinkLabel
        Me.FourthLinkLabel = New System.Windows.Forms.LinkLabel
        Me.FifthButton = New System.Windows.Forms.Button
        Me.TenthLabel = New System.Windows.Forms.Label
        Me.FourthTextBox = New System.Windows.Forms.TextBox
        Me.SecondTabControl = New System.Windows.Forms.TabControl
        Me.SecondTabPage = New System.Windows.Forms.TabPage
        Me.FourthPictureBox = New System.Windows.Forms.PictureBox
        Me.FifthLinkLabel = New System.Windows.Forms.LinkLabel
        Me.SixthLinkLabel = New System.Windows.Forms.LinkLabel
        Me.FifthTextBox = New System.Windows.Forms.TextBox
        Me.EleventhLabel = New System.Windows.Forms.Label
        Me.ThirdTabControl = New System.Windows.Forms.TabControl
        Me.ThirdTabPage = New System.Windows.Forms.TabPage
        Me.SeventhLinkLabel = New System.Windows.Forms.LinkLabel
        Me.EighthLinkLabel = New System.Windows.Forms.LinkLabel
        Me.FifthPictureBox = New System.Windows.Forms.PictureBox
        Me.FourthTabControl = New System.Windows.Forms.TabControl
        Me.FourthTabPage = New System.Windows.Forms.TabPage
        Me.SixthButton = New System.Windows.Forms.Button
        Me.SixthTextBox = New System.Windows.Forms.TextBox
        Me.SeventhTextBox = New System.Windows.Forms.TextBox
        Me.EighthTextBox = New System.Windows.Forms.TextBox
        Me.NinthTextBox = New System.Windows.Forms.TextBox
        Me.TenthTextBox = New System.Windows.Forms.TextBox
        Me.EleventhTextBox = New System.Windows.Forms.TextBox
        Me.TwelfthLabel = New System.Windows.Forms.Label
        Me.ThirteenthLabel = New System.Windows.Forms.Label
        Me.TwelfthTextBox = New System.Windows.Forms.TextBox
        Me.ThirteenthTextBox = New System.Windows.Forms.TextBox
        Me.SixthPictureBox = New System.Windows.Forms.PictureBox
        Me.NinthLinkLabel = New System.Windows.Forms.LinkLabel
        Me.FifthTabControl = New System.Windows.Forms.TabControl
        Me.FifthTabPage = New System.Windows.Forms.TabPage
        Me.SeventhButton = New System.Windows.Forms.Button
        Me.FourteenthLabel = New System.Windows.Forms.Label
        Me.FourteenthTextBox = New System.Windows.Forms.TextBox
        Me.TenthLinkLabel = New System.Windows.Forms.LinkLabel
        Me.SeventhPictureBox = New System.Windows.Forms.PictureBox
        Me.FifteenthTextBox = New System.Windows.Forms.TextBox
        Me.SixteenthTextBox = New System.Windows.Forms.TextBox
        Me.SeventeenthTextBox = New System.Windows.Forms.TextBox
        Me.FifteenthLabel = New System.Windows.Forms.Label
        Me.EighteenthTextBox = New System.Windows.Forms.TextBox
        Me.NineteenthTextBox = New System.Windows.Forms.TextBox
        Me.ThirdCheckBox = New System.Windows.Forms.CheckBox
        Me.TwentiethTextBox = New System.Windows.Forms.TextBox
        Me.TwentyFirstTextBox = New System.Windows.Forms.TextBox
        Me.TwentySecondTextBox = New System.Windows.Forms.TextBox
        Me.TwentyThirdTextBox = New System.Windows.Forms.TextBox
        Me.TwentyFourthTextBox = New System.Windows.Forms.TextBox
        Me.TwentyFifthTextBox = New System.Windows.Forms.TextBox
        Me.TwentySixthTextBox = New System.Windows.Forms.TextBox
        Me.TwentySeventhTextBox = New System.Windows.Forms.TextBox
        Me.TwentyEighthTextBox = New System.Windows.Forms.TextBox
        Me.TwentyNinthTextBox = New System.Windows.Forms.TextBox
        Me.ThirtiethTextBox = New System.Windows.Forms.TextBox
        Me.ThirtyFirstTextBox = New System.Windows.Forms.TextBox
        Me.ThirtySecondTextBox = New System.Windows.Forms.TextBox
        Me.ThirtyThirdTextBox = New System.Windows.Forms.TextBox
        Me.ThirtyFourthTextBox = New System.Windows.Forms.TextBox
        Me.ThirtyFifthTextBox = New System.Windows.Forms.TextBox
        Me.ApplyButton = New System.Windows.Forms.Button
        Me.BackButton = New System.Windows.Forms.Button
        Me.BrowseButton = New System.Windows.Forms.Button
        Me.BrowseTabButton = New System.Windows.Forms.Button
        Me.Button01 = New System.Windows.Forms.Button
        Me.Button02 = New System.Windows.Forms.Button
        Me.Button03 = New System.Windows.Forms.Button
        Me.Button04 = New System.Windows.Forms.Button
        Me.CancelButton = New System.Windows.Forms.Button
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.CheckBox01 = New System.Windows.Forms.CheckBox
        Me.CheckBox02 = New System.Windows.Forms.CheckBox
        Me.CheckBox03 = New System.Windows.Forms.CheckBox
        Me.CheckBox04 = New System.Windows.Forms.CheckBox
        Me.CheckBox05 = New System.Windows.Forms.CheckBox
        Me.CheckBox06 = New System.Windows.Forms.CheckBox
        Me.CheckBox07 = New System.Windows.Forms.CheckBox
        Me.CheckBox08 = New System.Windows.Forms.CheckBox
        Me.CheckBox09 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.ClipboardTextBox = New System.Windows.Forms.TextBox
        Me.CloseButton = New System.Windows.Forms.Button
        Me.ContactLink = New System.Windows.Forms.LinkLabel
        Me.CopyButton = New System.Windows.Forms.Button
        Me.CreateButton = New System.Windows.Forms.Button
        Me.CutButton = New System.Windows.Forms.Button
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.DocsLink = New System.Windows.Forms.LinkLabel
        Me.ExportButton = New System.Windows.Forms.Button
        Me.FileNameTextBox = New System.Windows.Forms.TextBox
        Me.ForumLink = New System.Windows.Forms.LinkLabel
        Me.GithubLink = New System.Windows.Forms.LinkLabel
        Me.GroupNameTextBox = New System.Windows.Forms.TextBox
        Me.HelpLink = New System.Windows.Forms.LinkLabel
        Me.HintLabel = New System.Windows.Forms.Label
        Me.HoverControl01 = New System.Windows.Forms.Label
        Me.HoverControl02 = New System.Windows.Forms.Label
        Me.HoverControl03 = New System.Windows.Forms.Label
        Me.HoverControl04 = New System.Windows.Forms.Label
        Me.HoverControl05 = New System.Windows.Forms.Label
        Me.HoverControl06 = New System.Windows.Forms.Label
        Me.HoverControl07 = New System.Windows.Forms.Label
        Me.HoverControl08 = New System.Windows.Forms.Label
        Me.HoverControl09 = New System.Windows.Forms.Label
        Me.ItemList = New System.Windows.Forms.ListBox
        Me.Label01 = New System.Windows.Forms.Label
        Me.Label02 = New System.Windows.Forms.Label
        Me.Label03 = New System.Windows.Forms.Label
        Me.LicenseLink = New System.Windows.Forms.LinkLabel
        Me.LinkLabel01 = New System.Windows.Forms.LinkLabel
        Me.MainTabs = New System.Windows.Forms.TabControl
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.MinimizeHintControl = New System.Windows.Forms.Label
        Me.NewGroupCheckBox = New System.Windows.Forms.CheckBox
        Me.NextButton = New System.Windows.Forms.Button
        Me.OptionCheckBox = New System.Windows.Forms.CheckBox
        Me.OptionsTabs = New System.Windows.Forms.TabControl
        Me.PasteButton = New System.Windows.Forms.Button
        Me.PictureBox01 = New System.Windows.Forms.PictureBox
        Me.PictureBox02 = New System.Windows.Forms.PictureBox
        Me.PictureBox03 = New System.Windows.Forms.PictureBox
        Me.PictureBox04 = New System.Windows.Forms.PictureBox
        Me.RefreshButton = New System.Windows.Forms.Button
        Me.RestoreLinksButton = New System.Windows.Forms.Button
        Me.RichTextBox02 = New System.Windows.Forms.RichTextBox
        Me.SaveButton = New System.Windows.Forms.Button
        Me.SaveLinksButton = New System.Windows.Forms.Button
        Me.StartButton = New System.Windows.Forms.Button
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.StopButton = New System.Windows.Forms.Button
        Me.SupportLink = New System.Windows.Forms.LinkLabel
        Me.TimeLabel = New System.Windows.Forms.Label
        Me.Timer01 = New System.Windows.Forms.Timer
        Me.VersionLabel = New System.Windows.Forms.Label
        Me.WebsiteLink = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'FirstPictureBox
        '
        Me.FirstPictureBox.Location = New System.Drawing.Point(8, 8)
        Me.FirstPictureBox.Size = New System.Drawing.Size(100, 23)
        '
        'FirstLabel
        '
        Me.FirstLabel.Location = New System.Drawing.Point(133, 8)
        '
        'SecondLabel
        '
        Me.SecondLabel.Location = New System.Drawing.Point(258, 8)
        '
        'SecondPictureBox
        '
        Me.SecondPictureBox.Location = New System.Drawing.Point(383, 8)
        Me.SecondPictureBox.Size = New System.Drawing.Size(100, 23)
        '
        'ThirdLabel
        '
        Me.ThirdLabel.Location = New System.Drawing.Point(508, 8)
        '
        'FirstCheckBox
        '
        Me.FirstCheckBox.Location = New System.Drawing.Point(633, 8)
        '
        'FirstProgressBar
        '
        Me.FirstProgressBar.Location = New System.Drawing.Point(758, 8)
        '
        'SecondCheckBox
        '
        Me.SecondCheckBox.Location = New System.Drawing.Point(883, 8)
        '
        'FirstButton
        '
        Me.FirstButton.Location = New System.Drawing.Point(8, 36)
        '
        'SecondButton
        '
        Me.SecondButton.Location = New System.Drawing.Point(133, 36)
        '
        'FourthLabel
        '
        Me.FourthLabel.Location = New System.Drawing.Point(258, 36)
        '
        'FirstTextBox
        '
        Me.FirstTextBox.Location = New System.Drawing.Point(383, 36)
        '
        'ThirdButton
        '
        Me.ThirdButton.Location = New System.Drawing.Point(508, 36)
        '
        'SecondProgressBar
        '
        Me.SecondProgressBar.Location = New System.Drawing.Point(633, 36)
        '
        'FifthLabel
        '
        Me.FifthLabel.Location = New System.Drawing.Point(758, 36)
        '
        'FirstLinkLabel
        '
        Me.FirstLinkLabel.Location = New System.Drawing.Point(883, 36)
        '
        'SixthLabel
        '
        Me.SixthLabel.Location = New System.Drawing.Point(8, 64)
        '
        'FirstComboBox
        '
        Me.FirstComboBox.Location = New System.Drawing.Point(133, 64)
        '
        'SecondLinkLabel
        '
        Me.SecondLinkLabel.Location = New System.Drawing.Point(258, 64)
        '
        'FirstTabControl
        '
        Me.FirstTabControl.Controls.Add(Me.FirstTabPage)
        Me.FirstTabControl.Location = New System.Drawing.Point(383, 64)
        Me.FirstTabControl.Size = New System.Drawing.Size(120, 26)
        '
        'FourthButton
        '
        Me.FourthButton.Location = New System.Drawing.Point(508, 64)
        '
        'SeventhLabel
        '
        Me.SeventhLabel.Location = New System.Drawing.Point(633, 64)
        '
        'SecondTextBox
        '
        Me.SecondTextBox.Location = New System.Drawing.Point(758, 64)
        '
        'ThirdTextBox
        '
        Me.ThirdTextBox.Location = New System.Drawing.Point(883, 64)
        '
        'EighthLabel
        '
        Me.EighthLabel.Location = New System.Drawing.Point(8, 92)
        '
        'ThirdPictureBox
        '
        Me.ThirdPictureBox.Location = New System.Drawing.Point(133, 92)
        Me.ThirdPictureBox.Size = New System.Drawing.Size(100, 23)
        '
        'NinthLabel
        '
        Me.NinthLabel.Location = New System.Drawing.Point(258, 92)
        '
        'ThirdLinkLabel
        '
        Me.ThirdLinkLabel.Location = New System.Drawing.Point(383, 92)
        '
        'FourthLinkLabel
        '
        Me.FourthLinkLabel.Location = New System.Drawing.Point(508, 92)
        '
        'FifthButton
        '
        Me.FifthButton.Location = New System.Drawing.Point(633, 92)
        '
        'TenthLabel
        '
        Me.TenthLabel.Location = New System.Drawing.Point(758, 92)
        '
        'FourthTextBox
        '
        Me.FourthTextBox.Location = New System.Drawing.Point(883, 92)
        '
        'SecondTabControl
        '
        Me.SecondTabControl.Controls.Add(Me.SecondTabPage)
        Me.SecondTabControl.Location = New System.Drawing.Point(8, 120)
        Me.SecondTabControl.Size = New System.Drawing.Size(120, 26)
        '
        'FourthPictureBox
        '
        Me.FourthPictureBox.Location = New System.Drawing.Point(133, 120)
        Me.FourthPictureBox.Size = New System.Drawing.Size(100, 23)
        '
        'FifthLinkLabel
        '
        Me.FifthLinkLabel.Location = New System.Drawing.Point(258, 120)
        '
        'SixthLinkLabel
        '
        Me.SixthLinkLabel.Location = New System.Drawing.Point(383, 120)
        '
        'FifthTextBox
        '
        Me.FifthTextBox.Location = New System.Drawing.Point(508, 120)
        '
        'EleventhLabel
        '
        Me.EleventhLabel.Location = New System.Drawing.Point(633, 120)
        '
        'ThirdTabControl
        '
        Me.ThirdTabControl.Controls.Add(Me.ThirdTabPage)
        Me.ThirdTabControl.Location = New System.Drawing.Point(758, 120)
        Me.ThirdTabControl.Size = New System.Drawing.Size(120, 26)
        '
        'SeventhLinkLabel
        '
        Me.SeventhLinkLabel.Location = New System.Drawing.Point(883, 120)
        '
        'EighthLinkLabel
        '
        Me.EighthLinkLabel.Location = New System.Drawing.Point(8, 148)
        '
        'FifthPictureBox
        '
        Me.FifthPictureBox.Location = New System.Drawing.Point(133, 148)
        Me.FifthPictureBox.Size = New System.Drawing.Size(100, 23)
        '
        'FourthTabControl
        '
        Me.FourthTabControl.Controls.Add(Me.FourthTabPage)
        Me.FourthTabControl.Location = New System.Drawing.Point(258, 148)
        Me.FourthTabControl.Size = New System.Drawing.Size(120, 26)
        '
        'SixthButton
        '
        Me.SixthButton.Location = New System.Drawing.Point(383, 148)
        '
        'SixthTextBox
        '
        Me.SixthTextBox.Location = New System.Drawing.Point(508, 148)
        '
        'SeventhTextBox
        '
        Me.SeventhTextBox.Location = New System.Drawing.Point(633, 148)
        '
        'EighthTextBox
        '
        Me.EighthTextBox.Location = New System.Drawing.Point(758, 148)
        '
        'NinthTextBox
        '
        Me.NinthTextBox.Location = New System.Drawing.Point(883, 148)
        '
        'TenthTextBox
        '
        Me.TenthTextBox.Location = New System.Drawing.Point(8, 176)
        '
        'EleventhTextBox
        '
        Me.EleventhTextBox.Location = New System.Drawing.Point(133, 176)
        '
        'TwelfthLabel
        '
        Me.TwelfthLabel.Location = New System.Drawing.Point(258, 176)
        '
        'ThirteenthLabel
        '
        Me.ThirteenthLabel.Location = New System.Drawing.Point(383, 176)
        '
        'TwelfthTextBox
        '
        Me.TwelfthTextBox.Location = New System.Drawing.Point(508, 176)
        '
        'ThirteenthTextBox
        '
        Me.ThirteenthTextBox.Location = New System.Drawing.Point(633, 176)
        '
        'SixthPictureBox
        '
        Me.SixthPictureBox.Location = New System.Drawing.Point(758, 176)
        Me.SixthPictureBox.Size = New System.Drawing.Size(100, 23)
        '
        'NinthLinkLabel
        '
        Me.NinthLinkLabel.Location = New System.Drawing.Point(883, 176)
        '
        'FifthTabControl
        '
        Me.FifthTabControl.Controls.Add(Me.FifthTabPage)
        Me.FifthTabControl.Location = New System.Drawing.Point(8, 204)
        Me.FifthTabControl.Size = New System.Drawing.Size(120, 26)
        '
        'SeventhButton
        '
        Me.SeventhButton.Location = New System.Drawing.Point(133, 204)
        '
        'FourteenthLabel
        '
        Me.FourteenthLabel.Location = New System.Drawing.Point(258, 204)
        '
        'FourteenthTextBox
        '
        Me.FourteenthTextBox.Location = New System.Drawing.Point(383, 204)
        '
        'TenthLinkLabel
        '
        Me.TenthLinkLabel.Location = New System.Drawing.Point(508, 204)
        '
        'SeventhPictureBox
        '
        Me.SeventhPictureBox.Location = New System.Drawing.Point(633, 204)
        Me.SeventhPictureBox.Size = New System.Drawing.Size(100, 23)
        '
        'FifteenthTextBox
        '
        Me.FifteenthTextBox.Location = New System.Drawing.Point(758, 204)
        '
        'SixteenthTextBox
        '
        Me.SixteenthTextBox.Location = New System.Drawing.Point(883, 204)
        '
        'SeventeenthTextBox
        '
        Me.SeventeenthTextBox.Location = New System.Drawing.Point(8, 232)
        '
        'FifteenthLabel
        '
        Me.FifteenthLabel.Location = New System.Drawing.Point(133, 232)
        '
        'EighteenthTextBox
        '
        Me.EighteenthTextBox.Location = New System.Drawing.Point(258, 232)
        '
        'NineteenthTextBox
        '
        Me.NineteenthTextBox.Location = New System.Drawing.Point(383, 232)
        '
        'ThirdCheckBox
        '
        Me.ThirdCheckBox.Location = New System.Drawing.Point(508, 232)
        '
        'TwentiethTextBox
        '
        Me.TwentiethTextBox.Location = New System.Drawing.Point(633, 232)
        '
        'TwentyFirstTextBox
        '
        Me.TwentyFirstTextBox.Location = New System.Drawing.Point(758, 232)
        '
        'TwentySecondTextBox
        '
        Me.TwentySecondTextBox.Location = New System.Drawing.Point(883, 232)
        '
        'TwentyThirdTextBox
        '
        Me.TwentyThirdTextBox.Location = New System.Drawing.Point(8, 260)
        '
        'TwentyFourthTextBox
        '
        Me.TwentyFourthTextBox.Location = New System.Drawing.Point(133, 260)
        '
        'TwentyFifthTextBox
        '
        Me.TwentyFifthTextBox.Location = New System.Drawing.Point(258, 260)
        '
        'TwentySixthTextBox
        '
        Me.TwentySixthTextBox.Location = New System.Drawing.Point(383, 260)
        '
        'TwentySeventhTextBox
        '
        Me.TwentySeventhTextBox.Location = New System.Drawing.Point(508, 260)
        '
        'TwentyEighthTextBox
        '
        Me.TwentyEighthTextBox.Location = New System.Drawing.Point(633, 260)
        '
        'TwentyNinthTextBox
        '
        Me.TwentyNinthTextBox.Location = New System.Drawing.Point(758, 260)
        '
        'ThirtiethTextBox
        '
        Me.ThirtiethTextBox.Location = New System.Drawing.Point(883, 260)
        '
        'ThirtyFirstTextBox
        '
        Me.ThirtyFirstTextBox.Location = New System.Drawing.Point(8, 288)
        '
        'ThirtySecondTextBox
        '
        Me.ThirtySecondTextBox.Location = New System.Drawing.Point(133, 288)
        '
        'ThirtyThirdTextBox
        '
        Me.ThirtyThirdTextBox.Location = New System.Drawing.Point(258, 288)
        '
        'ThirtyFourthTextBox
        '
        Me.ThirtyFourthTextBox.Location = New System.Drawing.Point(383, 288)
        '
        'ThirtyFifthTextBox
        '
        Me.ThirtyFifthTextBox.Location = New System.Drawing.Point(508, 288)
        '
        'ApplyButton
        '
        Me.ApplyButton.Location = New System.Drawing.Point(633, 288)
        Me.ApplyButton.Text = "Apply"
        '
        'BackButton
        '
        Me.BackButton.Location = New System.Drawing.Point(758, 288)
        '
        'BrowseButton
        '
        Me.BrowseButton.Location = New System.Drawing.Point(883, 288)
        '
        'BrowseTabButton
        '
        Me.BrowseTabButton.Location = New System.Drawing.Point(8, 316)
        Me.BrowseTabButton.Text = "Browse Tab"
        '
        'Button01
        '
        Me.Button01.Location = New System.Drawing.Point(133, 316)
        '
        'Button02
        '
        Me.Button02.Location = New System.Drawing.Point(258, 316)
        '
        'Button03
        '
        Me.Button03.Location = New System.Drawing.Point(383, 316)
        '
        'Button04
        '
        Me.Button04.Location = New System.Drawing.Point(508, 316)
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(633, 316)
        '
        'CaptionLabel
        '
        Me.CaptionLabel.Location = New System.Drawing.Point(758, 316)
        '
        'CheckBox01
        '
        Me.CheckBox01.Location = New System.Drawing.Point(883, 316)
        '
        'CheckBox02
        '
        Me.CheckBox02.Location = New System.Drawing.Point(8, 344)
        '
        'CheckBox03
        '
        Me.CheckBox03.Location = New System.Drawing.Point(133, 344)
        '
        'CheckBox04
        '
        Me.CheckBox04.Location = New System.Drawing.Point(258, 344)
        '
        'CheckBox05
        '
        Me.CheckBox05.Location = New System.Drawing.Point(383, 344)
        '
        'CheckBox06
        '
        Me.CheckBox06.Location = New System.Drawing.Point(508, 344)
        '
        'CheckBox07
        '
        Me.CheckBox07.Location = New System.Drawing.Point(633, 344)
        '
        'CheckBox08
        '
        Me.CheckBox08.Location = New System.Drawing.Point(758, 344)
        '
        'CheckBox09
        '
        Me.CheckBox09.Location = New System.Drawing.Point(883, 344)
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(8, 372)
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(133, 372)
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(258, 372)
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(383, 372)
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(508, 372)
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(633, 372)
        '
        'CheckBox16
        '
        Me.CheckBox16.Location = New System.Drawing.Point(758, 372)
        '
        'CheckBox17
        '
        Me.CheckBox17.Location = New System.Drawing.Point(883, 372)
        '
        'CheckBox18
        '
        Me.CheckBox18.Location = New System.Drawing.Point(8, 400)
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(133, 400)
        '
        'CheckBox20
        '
        Me.CheckBox20.Location = New System.Drawing.Point(258, 400)
        '
        'CheckBox21
        '
        Me.CheckBox21.Location = New System.Drawing.Point(383, 400)
        '
        'CheckBox22
        '
        Me.CheckBox22.Location = New System.Drawing.Point(508, 400)
        '
        'CheckBox23
        '
        Me.CheckBox23.Location = New System.Drawing.Point(633, 400)
        '
        'CheckBox24
        '
        Me.CheckBox24.Location = New System.Drawing.Point(758, 400)
        '
        'CheckBox25
        '
        Me.CheckBox25.Location = New System.Drawing.Point(883, 400)
        '
        'CheckBox26
        '
        Me.CheckBox26.Location = New System.Drawing.Point(8, 428)
        '
        'CheckBox27
        '
        Me.CheckBox27.Location = New System.Drawing.Point(133, 428)
        '
        'ClipboardTextBox
        '
        Me.ClipboardTextBox.Location = New System.Drawing.Point(258, 428)
        Me.ClipboardTextBox.Text = "Clipboard"
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(383, 428)
        Me.CloseButton.Text = "Close"
        '
        'ContactLink
        '
        Me.ContactLink.Location = New System.Drawing.Point(508, 428)
        '
        'CopyButton
        '
        Me.CopyButton.Location = New System.Drawing.Point(633, 428)
        Me.CopyButton.Text = "Copy"
        '
        'CreateButton
        '
        Me.CreateButton.Location = New System.Drawing.Point(758, 428)
        '
        'CutButton
        '
        Me.CutButton.Location = New System.Drawing.Point(883, 428)
        Me.CutButton.Text = "Cut"
        '
        'DeleteButton
        '
        Me.DeleteButton.Location = New System.Drawing.Point(8, 456)
        '
        'DocsLink
        '
        Me.DocsLink.Location = New System.Drawing.Point(133, 456)
        '
        'ExportButton
        '
        Me.ExportButton.Location = New System.Drawing.Point(258, 456)
        '
        'FileNameTextBox
        '
        Me.FileNameTextBox.Location = New System.Drawing.Point(383, 456)
        Me.FileNameTextBox.Text = "File name"
        '
        'ForumLink
        '
        Me.ForumLink.Location = New System.Drawing.Point(508, 456)
        '
        'GithubLink
        '
        Me.GithubLink.Location = New System.Drawing.Point(633, 456)
        '
        'GroupNameTextBox
        '
        Me.GroupNameTextBox.Location = New System.Drawing.Point(758, 456)
        Me.GroupNameTextBox.Text = "Group name"
        '
        'HelpLink
        '
        Me.HelpLink.Location = New System.Drawing.Point(883, 456)
        '
        'HintLabel
        '
        Me.HintLabel.Location = New System.Drawing.Point(8, 484)
        '
        'HoverControl01
        '
        Me.HoverControl01.Location = New System.Drawing.Point(133, 484)
        '
        'HoverControl02
        '
        Me.HoverControl02.Location = New System.Drawing.Point(258, 484)
        '
        'HoverControl03
        '
        Me.HoverControl03.Location = New System.Drawing.Point(383, 484)
        '
        'HoverControl04
        '
        Me.HoverControl04.Location = New System.Drawing.Point(508, 484)
        '
        'HoverControl05
        '
        Me.HoverControl05.Location = New System.Drawing.Point(633, 484)
        '
        'HoverControl06
        '
        Me.HoverControl06.Location = New System.Drawing.Point(758, 484)
        '
        'HoverControl07
        '
        Me.HoverControl07.Location = New System.Drawing.Point(883, 484)
        '
        'HoverControl08
        '
        Me.HoverControl08.Location = New System.Drawing.Point(8, 512)
        '
        'HoverControl09
        '
        Me.HoverControl09.Location = New System.Drawing.Point(133, 512)
        '
        'ItemList
        '
        Me.ItemList.Location = New System.Drawing.Point(1008, 8)
        Me.ItemList.Size = New System.Drawing.Size(120, 200)
        '
        'Label01
        '
        Me.Label01.Location = New System.Drawing.Point(258, 512)
        '
        'Label02
        '
        Me.Label02.Location = New System.Drawing.Point(383, 512)
        '
        'Label03
        '
        Me.Label03.Location = New System.Drawing.Point(508, 512)
        '
        'LicenseLink
        '
        Me.LicenseLink.Location = New System.Drawing.Point(633, 512)
        '
        'LinkLabel01
        '
        Me.LinkLabel01.Location = New System.Drawing.Point(758, 512)
        '
        'MainTabs
        '
        Me.MainTabs.Location = New System.Drawing.Point(883, 512)
        Me.MainTabs.Size = New System.Drawing.Size(120, 26)
        '
        'MessageLabel
        '
        Me.MessageLabel.Location = New System.Drawing.Point(8, 540)
        '
        'MinimizeHintControl
        '
        Me.MinimizeHintControl.Location = New System.Drawing.Point(133, 540)
        '
        'NewGroupCheckBox
        '
        Me.NewGroupCheckBox.Location = New System.Drawing.Point(258, 540)
        Me.NewGroupCheckBox.Text = "New Group"
        '
        'NextButton
        '
        Me.NextButton.Location = New System.Drawing.Point(383, 540)
        '
        'OptionCheckBox
        '
        Me.OptionCheckBox.Location = New System.Drawing.Point(508, 540)
        '
        'OptionsTabs
        '
        Me.OptionsTabs.Location = New System.Drawing.Point(633, 540)
        Me.OptionsTabs.Size = New System.Drawing.Size(120, 26)
        '
        'PasteButton
        '
        Me.PasteButton.Location = New System.Drawing.Point(758, 540)
        Me.PasteButton.Text = "Paste"
        '
        'PictureBox01
        '
        Me.PictureBox01.Location = New System.Drawing.Point(883, 540)
        Me.PictureBox01.Size = New System.Drawing.Size(100, 23)
        Me.PictureBox01.Visible = False
        '
        'PictureBox02
        '
        Me.PictureBox02.Location = New System.Drawing.Point(8, 568)
        Me.PictureBox02.Size = New System.Drawing.Size(100, 23)
        Me.PictureBox02.Visible = False
        '
        'PictureBox03
        '
        Me.PictureBox03.Location = New System.Drawing.Point(133, 568)
        Me.PictureBox03.Size = New System.Drawing.Size(100, 23)
        Me.PictureBox03.Visible = False
        '
        'PictureBox04
        '
        Me.PictureBox04.Location = New System.Drawing.Point(258, 568)
        Me.PictureBox04.Size = New System.Drawing.Size(100, 23)
        Me.PictureBox04.Visible = False
        '
        'RefreshButton
        '
        Me.RefreshButton.Location = New System.Drawing.Point(383, 568)
        Me.RefreshButton.Text = "Refresh"
        '
        'RestoreLinksButton
        '
        Me.RestoreLinksButton.Location = New System.Drawing.Point(508, 568)
        Me.RestoreLinksButton.Size = New System.Drawing.Size(100, 23)
        Me.RestoreLinksButton.Text = "Restore Links"
        '
        'RichTextBox02
        '
        Me.RichTextBox02.Location = New System.Drawing.Point(633, 568)
        Me.RichTextBox02.Size = New System.Drawing.Size(100, 23)
        Me.RichTextBox02.Visible = False
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(758, 568)
        '
        'SaveLinksButton
        '
        Me.SaveLinksButton.Location = New System.Drawing.Point(883, 568)
        Me.SaveLinksButton.Text = "Save Links"
        '
        'StartButton
        '
        Me.StartButton.Location = New System.Drawing.Point(8, 596)
        '
        'StatusLabel
        '
        Me.StatusLabel.Location = New System.Drawing.Point(133, 596)
        '
        'StopButton
        '
        Me.StopButton.Location = New System.Drawing.Point(258, 596)
        '
        'SupportLink
        '
        Me.SupportLink.Location = New System.Drawing.Point(383, 596)
        '
        'TimeLabel
        '
        Me.TimeLabel.Location = New System.Drawing.Point(508, 596)
        '
        'VersionLabel
        '
        Me.VersionLabel.Location = New System.Drawing.Point(633, 596)
        '
        'WebsiteLink
        '
        Me.WebsiteLink.Location = New System.Drawing.Point(758, 596)
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(1136, 632)
        Me.Controls.Add(Me.FirstPictureBox)
        Me.Controls.Add(Me.FirstLabel)
        Me.Controls.Add(Me.SecondLabel)
        Me.Controls.Add(Me.SecondPictureBox)
        Me.Controls.Add(Me.ThirdLabel)
        Me.Controls.Add(Me.FirstCheckBox)
        Me.Controls.Add(Me.FirstProgressBar)
        Me.Controls.Add(Me.SecondCheckBox)
        Me.Controls.Add(Me.FirstButton)
        Me.Controls.Add(Me.SecondButton)
        Me.Controls.Add(Me.FourthLabel)
        Me.Controls.Add(Me.FirstTextBox)
        Me.Controls.Add(Me.ThirdButton)
        Me.Controls.Add(Me.SecondProgressBar)
        Me.Controls.Add(Me.FifthLabel)
        Me.Controls.Add(Me.FirstLinkLabel)
        Me.Controls.Add(Me.SixthLabel)
        Me.Controls.Add(Me.FirstComboBox)
        Me.Controls.Add(Me.SecondLinkLabel)
        Me.Controls.Add(Me.FirstTabControl)
        Me.Controls.Add(Me.FourthButton)
        Me.Controls.Add(Me.SeventhLabel)
        Me.Controls.Add(Me.SecondTextBox)
        Me.Controls.Add(Me.ThirdTextBox)
        Me.Controls.Add(Me.EighthLabel)
        Me.Controls.Add(Me.ThirdPictureBox)
        Me.Controls.Add(Me.NinthLabel)
        Me.Controls.Add(Me.ThirdLinkLabel)
        Me.Controls.Add(Me.FourthLinkLabel)
        Me.Controls.Add(Me.FifthButton)
        Me.Controls.Add(Me.TenthLabel)
        Me.Controls.Add(Me.FourthTextBox)
        Me.Controls.Add(Me.SecondTabControl)
        Me.Controls.Add(Me.FourthPictureBox)
        Me.Controls.Add(Me.FifthLinkLabel)
        Me.Controls.Add(Me.SixthLinkLabel)
        Me.Controls.Add(Me.FifthTextBox)
        Me.Controls.Add(Me.EleventhLabel)
        Me.Controls.Add(Me.ThirdTabControl)
        Me.Controls.Add(Me.SeventhLinkLabel)
        Me.Controls.Add(Me.EighthLinkLabel)
        Me.Controls.Add(Me.FifthPictureBox)
        Me.Controls.Add(Me.FourthTabControl)
        Me.Controls.Add(Me.SixthButton)
        Me.Controls.Add(Me.SixthTextBox)
        Me.Controls.Add(Me.SeventhTextBox)
        Me.Controls.Add(Me.EighthTextBox)
        Me.Controls.Add(Me.NinthTextBox)
        Me.Controls.Add(Me.TenthTextBox)
        Me.Controls.Add(Me.EleventhTextBox)
        Me.Controls.Add(Me.TwelfthLabel)
        Me.Controls.Add(Me.ThirteenthLabel)
        Me.Controls.Add(Me.TwelfthTextBox)
        Me.Controls.Add(Me.ThirteenthTextBox)
        Me.Controls.Add(Me.SixthPictureBox)
        Me.Controls.Add(Me.NinthLinkLabel)
        Me.Controls.Add(Me.FifthTabControl)
        Me.Controls.Add(Me.SeventhButton)
        Me.Controls.Add(Me.FourteenthLabel)
        Me.Controls.Add(Me.FourteenthTextBox)
        Me.Controls.Add(Me.TenthLinkLabel)
        Me.Controls.Add(Me.SeventhPictureBox)
        Me.Controls.Add(Me.FifteenthTextBox)
        Me.Controls.Add(Me.SixteenthTextBox)
        Me.Controls.Add(Me.SeventeenthTextBox)
        Me.Controls.Add(Me.FifteenthLabel)
        Me.Controls.Add(Me.EighteenthTextBox)
        Me.Controls.Add(Me.NineteenthTextBox)
        Me.Controls.Add(Me.ThirdCheckBox)
        Me.Controls.Add(Me.TwentiethTextBox)
        Me.Controls.Add(Me.TwentyFirstTextBox)
        Me.Controls.Add(Me.TwentySecondTextBox)
        Me.Controls.Add(Me.TwentyThirdTextBox)
        Me.Controls.Add(Me.TwentyFourthTextBox)
        Me.Controls.Add(Me.TwentyFifthTextBox)
        Me.Controls.Add(Me.TwentySixthTextBox)
        Me.Controls.Add(Me.TwentySeventhTextBox)
        Me.Controls.Add(Me.TwentyEighthTextBox)
        Me.Controls.Add(Me.TwentyNinthTextBox)
        Me.Controls.Add(Me.ThirtiethTextBox)
        Me.Controls.Add(Me.ThirtyFirstTextBox)
        Me.Controls.Add(Me.ThirtySecondTextBox)
        Me.Controls.Add(Me.ThirtyThirdTextBox)
        Me.Controls.Add(Me.ThirtyFourthTextBox)
        Me.Controls.Add(Me.ThirtyFifthTextBox)
        Me.Controls.Add(Me.ApplyButton)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.BrowseButton)
        Me.Controls.Add(Me.BrowseTabButton)
        Me.Controls.Add(Me.Button01)
        Me.Controls.Add(Me.Button02)
        Me.Controls.Add(Me.Button03)
        Me.Controls.Add(Me.Button04)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.CaptionLabel)
        Me.Controls.Add(Me.CheckBox01)
        Me.Controls.Add(Me.CheckBox02)
        Me.Controls.Add(Me.CheckBox03)
        Me.Controls.Add(Me.CheckBox04)
        Me.Controls.Add(Me.CheckBox05)
        Me.Controls.Add(Me.CheckBox06)
        Me.Controls.Add(Me.CheckBox07)
        Me.Controls.Add(Me.CheckBox08)
        Me.Controls.Add(Me.CheckBox09)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.CheckBox14)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.CheckBox16)
        Me.Controls.Add(Me.CheckBox17)
        Me.Controls.Add(Me.CheckBox18)
        Me.Controls.Add(Me.CheckBox19)
        Me.Controls.Add(Me.CheckBox20)
        Me.Controls.Add(Me.CheckBox21)
        Me.Controls.Add(Me.CheckBox22)
        Me.Controls.Add(Me.CheckBox23)
        Me.Controls.Add(Me.CheckBox24)
        Me.Controls.Add(Me.CheckBox25)
        Me.Controls.Add(Me.CheckBox26)
        Me.Controls.Add(Me.CheckBox27)
        Me.Controls.Add(Me.ClipboardTextBox)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.ContactLink)
        Me.Controls.Add(Me.CopyButton)
        Me.Controls.Add(Me.CreateButton)
        Me.Controls.Add(Me.CutButton)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.DocsLink)
        Me.Controls.Add(Me.ExportButton)
        Me.Controls.Add(Me.FileNameTextBox)
        Me.Controls.Add(Me.ForumLink)
        Me.Controls.Add(Me.GithubLink)
        Me.Controls.Add(Me.GroupNameTextBox)
        Me.Controls.Add(Me.HelpLink)
        Me.Controls.Add(Me.HintLabel)
        Me.Controls.Add(Me.HoverControl01)
        Me.Controls.Add(Me.HoverControl02)
        Me.Controls.Add(Me.HoverControl03)
        Me.Controls.Add(Me.HoverControl04)
        Me.Controls.Add(Me.HoverControl05)
        Me.Controls.Add(Me.HoverControl06)
        Me.Controls.Add(Me.HoverControl07)
        Me.Controls.Add(Me.HoverControl08)
        Me.Controls.Add(Me.HoverControl09)
        Me.Controls.Add(Me.ItemList)
        Me.Controls.Add(Me.Label01)
        Me.Controls.Add(Me.Label02)
        Me.Controls.Add(Me.Label03)
        Me.Controls.Add(Me.LicenseLink)
        Me.Controls.Add(Me.LinkLabel01)
        Me.Controls.Add(Me.MainTabs)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.MinimizeHintControl)
        Me.Controls.Add(Me.NewGroupCheckBox)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.OptionCheckBox)
        Me.Controls.Add(Me.OptionsTabs)
        Me.Controls.Add(Me.PasteButton)
        Me.Controls.Add(Me.PictureBox01)
        Me.Controls.Add(Me.PictureBox02)
        Me.Controls.Add(Me.PictureBox03)
        Me.Controls.Add(Me.PictureBox04)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.RestoreLinksButton)
        Me.Controls.Add(Me.RichTextBox02)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.SaveLinksButton)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.StopButton)
        Me.Controls.Add(Me.SupportLink)
        Me.Controls.Add(Me.TimeLabel)
        Me.Controls.Add(Me.VersionLabel)
        Me.Controls.Add(Me.WebsiteLink)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FirstPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents SecondPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents FirstCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FirstProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents SecondCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents FirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents SecondProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents FirstLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SixthLabel As System.Windows.Forms.Label
    Friend WithEvents FirstComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SecondLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents FirstTabControl As System.Windows.Forms.TabControl
    Friend WithEvents FirstTabPage As System.Windows.Forms.TabPage
    Friend WithEvents FourthButton As System.Windows.Forms.Button
    Friend WithEvents SeventhLabel As System.Windows.Forms.Label
    Friend WithEvents SecondTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EighthLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NinthLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents FourthLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents FifthButton As System.Windows.Forms.Button
    Friend WithEvents TenthLabel As System.Windows.Forms.Label
    Friend WithEvents FourthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondTabControl As System.Windows.Forms.TabControl
    Friend WithEvents SecondTabPage As System.Windows.Forms.TabPage
    Friend WithEvents FourthPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FifthLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents SixthLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents FifthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EleventhLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdTabControl As System.Windows.Forms.TabControl
    Friend WithEvents ThirdTabPage As System.Windows.Forms.TabPage
    Friend WithEvents SeventhLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents EighthLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents FifthPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FourthTabControl As System.Windows.Forms.TabControl
    Friend WithEvents FourthTabPage As System.Windows.Forms.TabPage
    Friend WithEvents SixthButton As System.Windows.Forms.Button
    Friend WithEvents SixthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SeventhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EighthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NinthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EleventhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TwelfthLabel As System.Windows.Forms.Label
    Friend WithEvents ThirteenthLabel As Label
    Friend WithEvents TwelfthTextBox As TextBox
    Friend WithEvents ThirteenthTextBox As TextBox
    Friend WithEvents SixthPictureBox As PictureBox
    Friend WithEvents NinthLinkLabel As LinkLabel
    Friend WithEvents FifthTabControl As TabControl
    Friend WithEvents FifthTabPage As TabPage
    Friend WithEvents SeventhButton As Button
    Friend WithEvents FourteenthLabel As Label
    Friend WithEvents FourteenthTextBox As TextBox
    Friend WithEvents TenthLinkLabel As LinkLabel
    Friend WithEvents SeventhPictureBox As PictureBox
    Friend WithEvents FifteenthTextBox As TextBox
    Friend WithEvents SixteenthTextBox As TextBox
    Friend WithEvents SeventeenthTextBox As TextBox
    Friend WithEvents FifteenthLabel As Label
    Friend WithEvents EighteenthTextBox As TextBox
    Friend WithEvents NineteenthTextBox As TextBox
    Friend WithEvents ThirdCheckBox As CheckBox
    Friend WithEvents TwentiethTextBox As TextBox
    Friend WithEvents TwentyFirstTextBox As TextBox
    Friend WithEvents TwentySecondTextBox As TextBox
    Friend WithEvents TwentyThirdTextBox As TextBox
    Friend WithEvents TwentyFourthTextBox As TextBox
    Friend WithEvents TwentyFifthTextBox As TextBox
    Friend WithEvents TwentySixthTextBox As TextBox
    Friend WithEvents TwentySeventhTextBox As TextBox
    Friend WithEvents TwentyEighthTextBox As TextBox
    Friend WithEvents TwentyNinthTextBox As TextBox
    Friend WithEvents ThirtiethTextBox As TextBox
    Friend WithEvents ThirtyFirstTextBox As TextBox
    Friend WithEvents ThirtySecondTextBox As TextBox
    Friend WithEvents ThirtyThirdTextBox As TextBox
    Friend WithEvents ThirtyFourthTextBox As TextBox
    Friend WithEvents ThirtyFifthTextBox As TextBox
    Friend WithEvents ApplyButton As Button
    Friend WithEvents BackButton As Button
    Friend WithEvents BrowseButton As Button
    Friend WithEvents BrowseTabButton As Button
    Friend WithEvents Button01 As Button
    Friend WithEvents Button02 As Button
    Friend WithEvents Button03 As Button
    Friend WithEvents Button04 As Button
    Friend WithEvents CancelButton As Button
    Friend WithEvents CaptionLabel As Label
    Friend WithEvents CheckBox01 As CheckBox
    Friend WithEvents CheckBox02 As CheckBox
    Friend WithEvents CheckBox03 As CheckBox
    Friend WithEvents CheckBox04 As CheckBox
    Friend WithEvents CheckBox05 As CheckBox
    Friend WithEvents CheckBox06 As CheckBox
    Friend WithEvents CheckBox07 As CheckBox
    Friend WithEvents CheckBox08 As CheckBox
    Friend WithEvents CheckBox09 As CheckBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents CheckBox11 As CheckBox
    Friend WithEvents CheckBox12 As CheckBox
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents CheckBox14 As CheckBox
    Friend WithEvents CheckBox15 As CheckBox
    Friend WithEvents CheckBox16 As CheckBox
    Friend WithEvents CheckBox17 As CheckBox
    Friend WithEvents CheckBox18 As CheckBox
    Friend WithEvents CheckBox19 As CheckBox
    Friend WithEvents CheckBox20 As CheckBox
    Friend WithEvents CheckBox21 As CheckBox
    Friend WithEvents CheckBox22 As CheckBox
    Friend WithEvents CheckBox23 As CheckBox
    Friend WithEvents CheckBox24 As CheckBox
    Friend WithEvents CheckBox25 As CheckBox
    Friend WithEvents CheckBox26 As CheckBox
    Friend WithEvents CheckBox27 As CheckBox
    Friend WithEvents ClipboardTextBox As TextBox
    Friend WithEvents CloseButton As Button
    Friend WithEvents ContactLink As LinkLabel
    Friend WithEvents CopyButton As Button
    Friend WithEvents CreateButton As Button
    Friend WithEvents CutButton As Button
    Friend WithEvents DeleteButton As Button
    Friend WithEvents DocsLink As LinkLabel
    Friend WithEvents ExportButton As Button
    Friend WithEvents FileNameTextBox As TextBox
    Friend WithEvents ForumLink As LinkLabel
    Friend WithEvents GithubLink As LinkLabel
    Friend WithEvents GroupNameTextBox As TextBox
    Friend WithEvents HelpLink As LinkLabel
    Friend WithEvents HintLabel As Label
    Friend WithEvents HoverControl01 As Label
    Friend WithEvents HoverControl02 As Label
    Friend WithEvents HoverControl03 As Label
    Friend WithEvents HoverControl04 As Label
    Friend WithEvents HoverControl05 As Label
    Friend WithEvents HoverControl06 As Label
    Friend WithEvents HoverControl07 As Label
    Friend WithEvents HoverControl08 As Label
    Friend WithEvents HoverControl09 As Label
    Friend WithEvents ItemList As ListBox
    Friend WithEvents Label01 As Label
    Friend WithEvents Label02 As Label
    Friend WithEvents Label03 As Label
    Friend WithEvents LicenseLink As LinkLabel
    Friend WithEvents LinkLabel01 As LinkLabel
    Friend WithEvents MainTabs As TabControl
    Friend WithEvents MessageLabel As Label
    Friend WithEvents MinimizeHintControl As Label
    Friend WithEvents NewGroupCheckBox As CheckBox
    Friend WithEvents NextButton As Button
    Friend WithEvents OptionCheckBox As CheckBox
    Friend WithEvents OptionsTabs As TabControl
    Friend WithEvents PasteButton As Button
    Friend WithEvents PictureBox01 As PictureBox
    Friend WithEvents PictureBox02 As PictureBox
    Friend WithEvents PictureBox03 As PictureBox
    Friend WithEvents PictureBox04 As PictureBox
    Friend WithEvents RefreshButton As Button
    Friend WithEvents RestoreLinksButton As Button
    Friend WithEvents RichTextBox02 As RichTextBox
    Friend WithEvents SaveButton As Button
    Friend WithEvents SaveLinksButton As Button
    Friend WithEvents StartButton As Button
    Friend WithEvents StatusLabel As Label
    Friend WithEvents StopButton As Button
    Friend WithEvents SupportLink As LinkLabel
    Friend WithEvents TimeLabel As Label
    Friend WithEvents Timer01 As System.Windows.Forms.Timer
    Friend WithEvents VersionLabel As Label
    Friend WithEvents WebsiteLink As LinkLabel
End Class
