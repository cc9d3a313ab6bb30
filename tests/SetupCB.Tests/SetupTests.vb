''' <summary>
''' The setup program's jobs through Form3 and Form4, as the program joins them. The install
''' writes the current user's registry value and desktop shortcut, as the program does.
''' </summary>
Public Class SetupTests
    Implements IDisposable

    Private ReadOnly _folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly _desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)

    Public Sub Dispose() Implements IDisposable.Dispose
        My.Forms.Form4 = Nothing
        My.Forms.Form3 = Nothing
        My.Computer.Registry.CurrentUser.DeleteSubKeyTree("Software\CB", False)
        If IO.Directory.Exists(_folder) Then IO.Directory.Delete(_folder, True)
        If IO.File.Exists(_folder) Then IO.File.Delete(_folder)
    End Sub

    Private Shared Function InstallDir() As Object
        Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CB", "InstallDir", Nothing)
    End Function

    ''' <summary>
    ''' Runs the program on a thread of its own, as its start does: presses Weiter once Form3 shows,
    ''' then hands Form4 to onForm4. True when the program has ended within 20 seconds.
    ''' </summary>
    Private Shared Function RunSetup(ByVal onForm4 As Action(Of Form3, Form4)) As Boolean
        Dim program As New Threading.Thread(
            Sub()
                Dim steps As New Timer With {.Interval = 200}
                AddHandler steps.Tick,
                    Sub()
                        If Form4.Visible Then
                            steps.Stop()
                            onForm4(Form3, Form4)
                        ElseIf Form3.Visible Then
                            Form3.Button1.PerformClick()
                        End If
                    End Sub
                AddHandler My.Application.Startup, Sub() steps.Start()
                My.Application.Run({})
            End Sub)
        program.SetApartmentState(Threading.ApartmentState.STA)
        program.IsBackground = True
        program.Start()
        Return program.Join(20000)
    End Function

    <Fact>
    Public Sub StartShowsForm3AndItsButtonHandsOverToForm4()
        Dim form3Visible As Boolean = True
        Assert.True(RunSetup(Sub(first, second)
                                 form3Visible = first.Visible
                                 second.Close()
                             End Sub))
        Assert.False(form3Visible)
    End Sub

    <Theory>
    <InlineData("Button2")>
    <InlineData("Button3")>
    Public Sub AbbrechenAndSchliessenEndTheProgram(ByVal button As String)
        Assert.True(RunSetup(Sub(first, second) CType(second.Controls(button), Button).PerformClick()))
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("\")>
    Public Sub InstallWritesProgramShortcutAndInstallDir(ByVal typedEnd As String)
        IO.Directory.CreateDirectory(_desktop)
        Form3.TextBox1.Text = _folder & typedEnd
        Form4.Show()
        Form4.Button1.PerformClick()
        Dim shortcut = IO.File.ReadAllLines(_desktop & "\CB.lnk")
        Dim program = shortcut(0)
        Assert.Equal({_folder & "\" & IO.Path.GetFileName(program.Replace("\", "/")), "1", program & ",0", _folder & "\"}, shortcut)
        Assert.Equal(IO.File.ReadAllBytes(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../App/src/bin/App.exe")), IO.File.ReadAllBytes(program))
        Assert.Equal("Work", IO.File.ReadAllLines(_folder & "\nam_dict.txt")(0))
        Assert.Equal(3, IO.Directory.GetFiles(_folder).Length)
        Assert.Equal(_folder & "\", InstallDir())
        Assert.Equal(100, Form4.ProgressBar1.Value)
        Assert.False(Form4.Button1.Enabled Or Form4.Button2.Enabled)
        Assert.True(Form4.Button3.Visible)
    End Sub

    ''' <summary>
    ''' An install that cannot write: no folder typed, a folder under a file, which cannot be made, or
    ''' a program file in use. The error is shown; no shortcut and no InstallDir are made.
    ''' </summary>
    <Theory>
    <InlineData("", 10)>
    <InlineData("\CB", 10)>
    <InlineData("in use", 20)>
    Public Sub InstallThatCannotWriteShowsTheErrorAndMakesNoShortcut(ByVal typed As String, ByVal bar As Integer)
        IO.Directory.CreateDirectory(_desktop)
        IO.File.Delete(_desktop & "\CB.lnk")
        Dim held As IO.FileStream = Nothing
        If typed = "\CB" Then
            IO.File.WriteAllText(_folder, "")
            typed = _folder & typed
        ElseIf typed = "in use" Then
            IO.Directory.CreateDirectory(_folder)
            held = IO.File.Create(_folder & "\nam_dict.txt")
            typed = _folder
        End If
        Form3.TextBox1.Text = typed
        Form4.Show()
        Using boxes As New MessageBoxAnswerer("OK")
            Form4.Button1.PerformClick()
            held?.Dispose()
            Assert.Single(boxes.Messages)
        End Using
        Assert.Equal(bar, Form4.ProgressBar1.Value)
        Assert.False(IO.File.Exists(_desktop & "\CB.lnk"))
        Assert.Null(InstallDir())
        Assert.True(Form4.Button1.Enabled)
    End Sub

    <Fact>
    Public Sub RegistryCallsShowDeleteAndWriteTheValues()
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CB", "InstallDir", _folder & "\")
        Using boxes As New MessageBoxAnswerer("OK")
            Form4.GetRegistryValue()
            Assert.Equal("The value is " & _folder & "\", boxes.Messages.Single())
        End Using
        Form4.DeleteRegistry()
        Assert.Null(My.Computer.Registry.CurrentUser.OpenSubKey("Software\CB"))
        My.Computer.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run").Close()
        Form4.StartMenue()
        Assert.Equal(Application.ExecutablePath, My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "CB", Nothing))
    End Sub
End Class
