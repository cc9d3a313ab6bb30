''' <summary>
''' MainForm's jobs, as the program runs them: the install folder comes from the registry value
''' that the setup program writes, and the form is the one My.Forms hands out.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly _folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()) & "\"
    Private ReadOnly _form As MainForm

    Public Sub New()
        IO.Directory.CreateDirectory(_folder)
        IO.File.WriteAllLines(_folder & "nam_dict.txt", {"Work", "Family"})
        IO.File.WriteAllLines(_folder & "links.txt", {"http://one.example/", "http://two.example/"})
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CB", "InstallDir", _folder)
        _form = My.Forms.MainForm
        _form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        My.Forms.MainForm = Nothing
        My.Computer.Registry.CurrentUser.DeleteSubKeyTree("Software\CB")
        IO.Directory.Delete(_folder, True)
    End Sub

    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal args As EventArgs = Nothing)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    <Fact>
    Public Sub StartShowsEveryControlInAPlaceOfItsOwnAndListsTheGroups()
        Dim controls = GetType(MainForm).GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly).Where(Function(f) GetType(Control).IsAssignableFrom(f.FieldType)).Select(Function(f) CType(f.GetValue(_form), Control)).ToList()
        Assert.Equal(181, controls.Count)
        Assert.All(controls, Sub(c) Assert.NotNull(c.Parent))
        Dim onForm = _form.Controls.Cast(Of Control)().ToList()
        For Each c In onForm
            Assert.DoesNotContain(onForm, Function(o) o IsNot c AndAlso o.Bounds.IntersectsWith(c.Bounds))
        Next
        Assert.Equal({"Work", "Family"}, _form.ItemList.Items.Cast(Of String)())
    End Sub

    <Theory>
    <InlineData("Yes")>
    <InlineData("No")>
    Public Sub SaveLinksAppendsTheLinksToTheGroupOnlyOnYes(ByVal answer As String)
        Dim animated As Boolean
        Dim pictures = {_form.PictureBox01, _form.PictureBox02, _form.PictureBox03, _form.PictureBox04}
        _form.ItemList.SelectedItem = "Family"
        Using boxes As New MessageBoxAnswerer(answer, "OK")
            boxes.OnAnswer = Sub() animated = animated Or pictures.Any(Function(p) p.Visible)
            _form.SaveLinksButton.PerformClick()
            Assert.Equal(_form.ComposeCaption(), boxes.Captions(0))
            If answer = "Yes" Then
                Assert.Equal({"http://one.example/", "http://two.example/"}, IO.File.ReadAllLines(_folder & "Family.txt"))
                Assert.Equal("All links have been saved!", boxes.Messages(1))
            Else
                Assert.False(IO.File.Exists(_folder & "Family.txt"))
                Assert.Single(boxes.Captions)
            End If
        End Using
        Assert.True(animated)
        Assert.False(_form.Timer01.Enabled)
        Assert.DoesNotContain(pictures, Function(p) p.Visible)
    End Sub

    <Fact>
    Public Sub HoverShowsTheHelpTextAndLeaveHidesIt()
        Raise(_form.SaveLinksButton, "OnMouseHover")
        Assert.True(_form.RichTextBox02.Visible)
        Assert.Equal("Press to save all of your links.", _form.RichTextBox02.Text)
        Assert.Equal(Cursors.Hand, Cursor.Current)
        Raise(_form.SaveLinksButton, "OnMouseLeave")
        Assert.False(_form.RichTextBox02.Visible)
        Assert.Equal(Cursors.Default, Cursor.Current)
        Raise(_form.MinimizeHintControl, "OnMouseHover")
        Assert.Equal("To minimize this program, press ctrl + m When your cursor is active.", _form.RichTextBox02.Text)
        For Each c As Control In {_form.HoverControl03, _form.DeleteButton}
            Raise(c, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
            Assert.Equal(Cursors.Hand, Cursor.Current)
            Raise(c, "OnMouseLeave")
            Assert.Equal(Cursors.Default, Cursor.Current)
        Next
    End Sub

    <Fact>
    Public Sub EachTickMovesTheOneVisiblePictureBoxOnAndHideAllPanelsHidesThem()
        Dim boxes = {_form.PictureBox01, _form.PictureBox02, _form.PictureBox03, _form.PictureBox04}
        For Each expected In {2, 3, 4, 1, 2}
            Raise(_form.Timer01, "OnTick")
            Assert.Equal({expected}, Enumerable.Range(1, 4).Where(Function(n) boxes(n - 1).Visible))
        Next
        _form.HideAllPanels()
        Assert.DoesNotContain(boxes, Function(p) p.Visible)
    End Sub

    <Theory>
    <InlineData(2, "a" & vbCrLf & "c")>
    <InlineData(0, "a" & vbCrLf & "b" & vbCrLf & "c")>
    <InlineData(4, "a" & vbCrLf & "b" & vbCrLf & "c")>
    Public Sub RemoveLineFromFileDropsOnlyALineInRange(ByVal lineNumber As Integer, ByVal expected As String)
        IO.File.WriteAllText(_folder & "lines.txt", "a" & vbCrLf & "b" & vbCrLf & "c")
        _form.RemoveLineFromFile(_folder & "lines.txt", lineNumber)
        Assert.Equal(expected, IO.File.ReadAllText(_folder & "lines.txt"))
    End Sub

    <Fact>
    Public Sub ComposeCaptionJoinsTitleAndVersion()
        Assert.Equal(My.Application.Info.Title & " " & GetType(MainForm).Assembly.GetName().Version.ToString(), _form.ComposeCaption())
    End Sub

    <Theory>
    <InlineData(1.25, 11)>
    <InlineData(0, 9)>
    Public Sub ScaleFontsRescalesEveryNamedControlOrNoneForAZeroFactor(ByVal factor As Double, ByVal expected As Single)
        _form.Font = New Font(_form.Font.Name, 9)
        _form.ScaleFonts(factor)
        For Each c As Control In {_form.SaveButton, _form.Label02, _form.CheckBox27, _form.FifthTabControl}
            Assert.Equal(expected, c.Font.Size)
        Next
    End Sub
End Class
