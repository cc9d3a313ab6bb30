' Installs three embedded resource files into the folder typed on Form3, then adds desktop and
' Start menu shortcuts to the main program and records the folder under HKCU\Software\CB. Button1
' runs the whole sequence and moves the progress bar to 10, 20 and 100. The folder must exist and
' end in a backslash before the files are written, because every path is built by plain
' concatenation. The shortcut and registry helpers handle their own errors, so a failure there
' does not stop the install from reaching 100.
Imports Microsoft.Win32

Public Class Form4

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MaximizeBox = False
        MinimizeBox = False
    End Sub

    ''' <summary>
    ''' Button2 is disabled after a successful install, so from then on only Button3 closes the
    ''' program.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Application.Exit()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ProgressBar1.Value = 10
            If IO.Directory.Exists(Form3.TextBox1.Text) = False Then
                ' A failed create goes on to the outer Catch, which shows the error.
                Try
                    IO.Directory.CreateDirectory(Form3.TextBox1.Text)
                Catch ex As Exception
                    Throw
                End Try

            End If
            ' An empty folder path has already failed at CreateDirectory, so Substring finds a last
            ' character here.
            If Form3.TextBox1.Text.Substring(Form3.TextBox1.Text.Length - 1, 1) = "\" Then
            Else
                ' The backslash is written back into Form3's box, so the file names, the shortcut
                ' working directory and InstallDir all get it; for example C:\CB becomes C:\CB\
                ' and the file paths become C:\CB\ plus each name.
                Form3.TextBox1.Text = Form3.TextBox1.Text & "\"
            End If

            ProgressBar1.Value = 20


            ' One Try covers all three writes, so a failure skips every file after it and goes on to
            ' the outer Catch before any shortcut or registry value is made.
            Try
                ' WriteAllBytes overwrites any existing file of the same name, so running the
                ' install again replaces the files.
                System.IO.File.WriteAllBytes(Form3.TextBox1.Text & "XiThinder Groups.exe", My.Resources.XiThinder_Groups)
                System.IO.File.WriteAllBytes(Form3.TextBox1.Text & "XiThinder_Groups_Update01.exe", My.Resources.XiThinder_Groups_Update01)
                System.IO.File.WriteAllBytes(Form3.TextBox1.Text & "nam_dict.txt", My.Resources.nam_dict)
            Catch ex As Exception
                Throw
            End Try


            Dim desktop As String
            desktop = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            ' MakeShortcut shows its own errors in a message box, so a failed desktop shortcut
            ' still lets the Start menu shortcut and the registry write go ahead.
            MakeShortcut(Form3.TextBox1.Text & "XiThinder Groups.exe", desktop, "CB", Form3.TextBox1.Text)
            Dim startmenue As String
            startmenue = Environment.GetFolderPath(Environment.SpecialFolder.StartMenu)
            MakeStartMenue(Form3.TextBox1.Text & "XiThinder Groups.exe", startmenue, "CB", Form3.TextBox1.Text)
            ' Errors here are dropped silently, so a missing InstallDir value raises no message.
            RegistrySchluesselErstellen()

            Button1.Enabled = False
            Button2.Enabled = False
            Button3.Visible = True
            ProgressBar1.Value = 100
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Function StartMenue()

        Try
            Dim registry As Microsoft.Win32.RegistryKey
            ' Writing under LocalMachine needs administrator rights; that failure, or a missing
            ' key (OpenSubKey returns Nothing), ends in the empty Catch.
            registry = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
            Dim value As String
            value = CStr(registry.GetValue("CB"))
            ' The Run value is only written when it differs from this program's path.
            If value <> Application.ExecutablePath Then
                registry.CreateSubKey("CB")
                registry.SetValue("CB", Application.ExecutablePath)
            End If
        Catch ex As Exception

        End Try

    End Function
    Private Function MakeShortcut(ByVal File As String, ByVal ShortcutFolder As String, ByVal Name As String, ByVal WorkDirectory As String)
        Try
            Dim WshShell As Object
            Dim shortcut As Object
            ' The members below are late-bound COM calls on the WScript.Shell object.
            WshShell = CreateObject("WScript.Shell")

            'Make the shortcut
            shortcut = WshShell.CreateShortcut(ShortcutFolder & "\" & Name & ".lnk")
            'set the shortcut's target path
            shortcut.TargetPath = File
            shortcut.WindowStyle = 1
            ' ",0" selects the first icon stored in the target file; WindowStyle 1 opens a normal
            ' window.
            shortcut.IconLocation = File & ",0"
            shortcut.WorkingDirectory = WorkDirectory
            shortcut.Save()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' This does the same as MakeShortcut; the calls differ only in the folder they pass.
    ''' </summary>
    Private Function MakeStartMenue(ByVal File As String, ByVal ShortcutFolder As String, ByVal Name As String, ByVal WorkDirectory As String)

        Try
            Dim WshShell As Object
            Dim shortcut As Object
            WshShell = CreateObject("WScript.Shell")

            'Make the shortcut
            shortcut = WshShell.CreateShortcut(ShortcutFolder & "\" & Name & ".lnk")
            'set the shortcut's target path
            shortcut.TargetPath = File
            shortcut.WindowStyle = 1
            shortcut.IconLocation = File & ",0"
            shortcut.WorkingDirectory = WorkDirectory
            shortcut.Save()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Function

    Function RegistrySchluesselErstellen()
        Try
            Registry.SetValue("HKEY_CURRENT_USER\Software\CB", "InstallDir", Form3.TextBox1.Text)

        Catch ex As Exception

        End Try

    End Function

    Function DeleteRegistry()
        Try
            ' DeleteSubKey throws if the key is missing or has subkeys; either case is ignored.
            My.Computer.Registry.CurrentUser.DeleteSubKey("Software\CB")
        Catch ex As Exception
        End Try
    End Function

    Function GetRegistryValue()
        Try
            Dim KeyValue As String
            ' If the key or value is missing, GetValue returns Nothing and the message ends after
            ' "The value is ".
            KeyValue = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CB", _
                        "InstallDir", Nothing)

            MsgBox("The value is " & KeyValue)
        Catch ex As Exception

        End Try


    End Function

    ''' <summary>
    ''' Button3 is only made visible after a successful install.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Application.Exit()

    End Sub
End Class
