''' <summary>
''' Shows whether five build tools are present (Cordova, Gradle, the Android SDK, the JDK and
''' Node.js) and lets the user test each one again. On load, every status label takes its text and
''' colour from the stored boolean settings. A Check button stores a tool index in Check, disables
''' all five Check buttons, starts BwCheck and shows a modal progress dialog. The worker runs one
''' command through cmd.exe, judges the captured output and error text, and writes the verdict both
''' to the tool's label, through thread-marshalling helpers, and to the matching setting. When the
''' worker completes, the buttons are enabled again and the dialog closes; the install buttons open
''' one help page per tool.
''' </summary>
Public Class PanelDepend
    ''' <summary>
    ''' These delegate types let SetString and SetColor re-post themselves to the UI thread with the
    ''' same arguments.
    ''' </summary>
    Public Delegate Sub SetStringDelegate(ByVal control As Control, ByVal value As String)
    Public Delegate Sub SetColorDelegate(ByVal control As Control, ByVal value As Color)

    ''' <summary>
    ''' Index of the tool under test: 0 Cordova, 1 Gradle, 2 Android SDK, 3 JDK, 4 Node.js. A click
    ''' handler writes it on the UI thread before the worker starts, and the worker only reads it,
    ''' so it must not change while a check is running.
    ''' </summary>
    Private Check As Integer = 0
    ''' <summary>
    ''' A single progress dialog is created with the panel and reused by every check; the click
    ''' handlers show it modally, and it closes when the worker's completion sets its DialogResult.
    ''' </summary>
    Private Dialog As New ProgressDialog


    ''' <summary>
    ''' Sets a control's text from any thread. When called from the worker, InvokeRequired is true,
    ''' so the call is wrapped in a delegate and run on the thread that owns the panel, where it
    ''' re-enters this method and takes the Else branch. Invoke waits for that call, so the label is
    ''' updated before the worker moves on.
    ''' </summary>
    Private Sub SetString(ByVal control As Control, value As String)
        If control.InvokeRequired Then
            Dim d As New SetStringDelegate(AddressOf SetString)
            Invoke(d, New Object() {control, value})
        Else
            control.Text = value
        End If

    End Sub

    ''' <summary>
    ''' Uses the same marshalling pattern for the foreground colour; the worker always calls
    ''' SetString before SetColor, so a label's text changes before its colour.
    ''' </summary>
    Private Sub SetColor(ByVal control As Control, value As Color)
        If control.InvokeRequired Then
            Dim d As New SetColorDelegate(AddressOf SetColor)
            Invoke(d, New Object() {control, value})
        Else
            control.ForeColor = value
        End If
    End Sub

    ''' <summary>
    ''' Fills every caption from the language table and shows each tool's last known state without
    ''' running any command, so the labels reflect the settings saved by earlier checks.
    ''' </summary>
    Private Sub PanelDepend_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' This step only switches the panel's direct children to right-to-left, and it runs before
        ' the Try, so a failure in this lookup is not caught below.
        If Main.Language.GetBoolean("RIGHT_TO_LEFT") Then
            For Each c As Control In Me.Controls
                c.RightToLeft = RightToLeft.Yes
            Next
        End If

        ' A failed lookup stops the remaining captions from being set and is reported in a message
        ' box titled with the localized error word.
        Try

            ' set text values
            GbCordova.Text = Main.Language.GetString2("OPTION", "CORDOVA")
            GbGradle.Text = Main.Language.GetString2("OPTION", "GRADLE")
            GbSdk.Text = Main.Language.GetString2("OPTION", "SDK")
            GbJdk.Text = Main.Language.GetString2("OPTION", "JDK")
            GbNode.Text = Main.Language.GetString2("OPTION", "NODEJS")

            ' Each tool follows the same rule: a True setting shows the installed text in green,
            ' and False shows the not-installed text in red, matching what BwCheck_DoWork writes.
            If My.Settings.Cordova Then
                LabelCordova.Text = Main.Language.GetString2("OPTION", "CORDOVA_INSTALLED")
                LabelCordova.ForeColor = Color.Green
            Else
                LabelCordova.Text = Main.Language.GetString2("OPTION", "CORDOVA_NOT_INSTALLED")
                LabelCordova.ForeColor = Color.Red
            End If

            If My.Settings.Gradle Then
                LabelGradle.Text = Main.Language.GetString2("OPTION", "GRADLE_INSTALLED")
                LabelGradle.ForeColor = Color.Green
            Else
                LabelGradle.Text = Main.Language.GetString2("OPTION", "GRADLE_NOT_INSTALLED")
                LabelGradle.ForeColor = Color.Red
            End If

            If My.Settings.AndroidSdk Then
                LabelSdk.Text = Main.Language.GetString2("OPTION", "SDK_INSTALLED")
                LabelSdk.ForeColor = Color.Green
            Else
                LabelSdk.Text = Main.Language.GetString2("OPTION", "SDK_NOT_INSTALLED")
                LabelSdk.ForeColor = Color.Red
            End If

            If My.Settings.Jdk Then
                LabelJdk.Text = Main.Language.GetString2("OPTION", "JDK_INSTALLED")
                LabelJdk.ForeColor = Color.Green
            Else
                LabelJdk.Text = Main.Language.GetString2("OPTION", "JDK_NOT_INSTALLED")
                LabelJdk.ForeColor = Color.Red
            End If

            If My.Settings.Node Then
                LabelNode.Text = Main.Language.GetString2("OPTION", "NODEJS_INSTALLED")
                LabelNode.ForeColor = Color.Green
            Else
                LabelNode.Text = Main.Language.GetString2("OPTION", "NODEJS_NOT_INSTALLED")
                LabelNode.ForeColor = Color.Red
            End If

            BtnCheckCordova.Text = Main.Language.GetString2("OPTION", "CHECK")
            BtnInstallCordova.Text = Main.Language.GetString2("OPTION", "HOW_TO_INSTALL")

            BtnCheckGradle.Text = Main.Language.GetString2("OPTION", "CHECK")
            BtnInstallGradle.Text = Main.Language.GetString2("OPTION", "HOW_TO_INSTALL")

            BtnCheckSdk.Text = Main.Language.GetString2("OPTION", "CHECK")
            BtnInstallSdk.Text = Main.Language.GetString2("OPTION", "HOW_TO_INSTALL")

            BtnCheckJdk.Text = Main.Language.GetString2("OPTION", "CHECK")
            BtnInstallJdk.Text = Main.Language.GetString2("OPTION", "HOW_TO_INSTALL")

            BtnCheckNode.Text = Main.Language.GetString2("OPTION", "CHECK")
            BtnInstallNode.Text = Main.Language.GetString2("OPTION", "HOW_TO_INSTALL")

        Catch ex As Exception
            MsgBox(ex.Message, , Main.Language.GetString2("MESSAGES", "ERROR"))
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the background thread. It builds one cmd.exe command from Check, captures both
    ''' output streams, decides whether the tool is installed, and then updates that tool's label
    ''' and setting.
    ''' </summary>
    Private Sub BwCheck_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BwCheck.DoWork

        Dim Pro As Process = New Process()
        Pro.StartInfo.FileName = "cmd.exe"
        ' Index to command: 0 runs cordova --version, 1 gradle -version, 3 javac -version and 4
        ' node -v. For index 2 no tool is run; only the ANDROID_HOME variable is echoed.
        If Check = 0 Then
            Pro.StartInfo.Arguments = "/c cordova --version && exit"
        ElseIf Check = 1 Then
            Pro.StartInfo.Arguments = "/c gradle -version && exit"
        ElseIf Check = 2 Then
            Pro.StartInfo.Arguments = "/c echo %ANDROID_HOME% && exit"
        ElseIf Check = 3 Then
            Pro.StartInfo.Arguments = "/c javac -version && exit"
        ElseIf Check = 4 Then
            Pro.StartInfo.Arguments = "/c node -v && exit"
        End If


        ' UseShellExecute must be False for the stream redirections below to be allowed, and
        ' CreateNoWindow keeps a console window from appearing during the check.
        Pro.StartInfo.UseShellExecute = False
        Pro.StartInfo.CreateNoWindow = True
        Pro.StartInfo.RedirectStandardOutput = True
        Pro.StartInfo.RedirectStandardError = True
        Pro.StartInfo.WorkingDirectory = Main.PathData
        Pro.Start()
        ' Both pipes are drained before the wait, the error stream alongside the output: a tool
        ' that fills either pipe would otherwise block and never exit.
        Dim ErrorRead = Pro.StandardError.ReadToEndAsync()
        Dim Output As String = Pro.StandardOutput.ReadToEnd()
        Dim [Error] As String = ErrorRead.Result
        ' WaitForExit comes after the reads, when both streams have already reached their end;
        ' Dispose then releases the process before the results are judged.
        Pro.WaitForExit()
        Pro.Dispose()


        ' A check fails when the error stream holds any text that does not mention _JAVA_OPTIONS,
        ' or when the output contains "internal". Example: error "" and output "v18.0.0" give
        ' False Or False, so the tool counts as installed; error text containing "_JAVA_OPTIONS"
        ' with output "1.8" also counts as installed.
        Dim Failed As Boolean = ([Error].Length > 0 And Not [Error].Contains("_JAVA_OPTIONS")) Or Output.Contains("internal")

        If Failed Then

            If Check = 0 Then
                SetString(LabelCordova, Main.Language.GetString2("OPTION", "CORDOVA_NOT_INSTALLED"))
                SetColor(LabelCordova, Color.Red)
                My.Settings.Cordova = False
            ElseIf Check = 1 Then
                SetString(LabelGradle, Main.Language.GetString2("OPTION", "GRADLE_NOT_INSTALLED"))
                SetColor(LabelGradle, Color.Red)
                My.Settings.Gradle = False
            ElseIf Check = 2 Then
                SetString(LabelSdk, Main.Language.GetString2("OPTION", "SDK_NOT_INSTALLED"))
                SetColor(LabelSdk, Color.Red)
                My.Settings.AndroidSdk = False
            ElseIf Check = 3 Then
                ' A JDK failure is looked at again: error text that contains "javac" but not
                ' "internal" is still taken as an installed JDK, so a version line printed on the
                ' error stream does not mark the JDK missing.
                If [Error].Contains("javac") And Not [Error].Contains("internal") Then
                    SetString(LabelJdk, Main.Language.GetString2("OPTION", "JDK_INSTALLED"))
                    SetColor(LabelJdk, Color.Green)
                    My.Settings.Jdk = True
                Else
                    SetString(LabelJdk, Main.Language.GetString2("OPTION", "JDK_NOT_INSTALLED"))
                    SetColor(LabelJdk, Color.Red)
                    My.Settings.Jdk = False
                End If


            ElseIf Check = 4 Then
                SetString(LabelNode, Main.Language.GetString2("OPTION", "NODEJS_NOT_INSTALLED"))
                SetColor(LabelNode, Color.Red)
                My.Settings.Node = False
            End If
        Else
            If Check = 0 Then
                SetString(LabelCordova, Main.Language.GetString2("OPTION", "CORDOVA_INSTALLED"))
                SetColor(LabelCordova, Color.Green)
                My.Settings.Cordova = True
            ElseIf Check = 1 Then
                SetString(LabelGradle, Main.Language.GetString2("OPTION", "GRADLE_INSTALLED"))
                SetColor(LabelGradle, Color.Green)
                My.Settings.Gradle = True
            ElseIf Check = 2 Then
                ' When ANDROID_HOME is unset, cmd echoes the name unchanged, so output containing
                ' "%ANDROID_HOME%" means no SDK path is set. Any other value counts as installed,
                ' without checking that the path exists.
                If Output.Contains("%ANDROID_HOME%") Then
                    SetString(LabelSdk, Main.Language.GetString2("OPTION", "SDK_NOT_INSTALLED"))
                    SetColor(LabelSdk, Color.Red)
                    My.Settings.AndroidSdk = False
                Else
                    SetString(LabelSdk, Main.Language.GetString2("OPTION", "SDK_INSTALLED"))
                    SetColor(LabelSdk, Color.Green)
                    My.Settings.AndroidSdk = True
                End If
            ElseIf Check = 3 Then
                SetString(LabelJdk, Main.Language.GetString2("OPTION", "JDK_INSTALLED"))
                SetColor(LabelJdk, Color.Green)
                My.Settings.Jdk = True
            ElseIf Check = 4 Then
                SetString(LabelNode, Main.Language.GetString2("OPTION", "NODEJS_INSTALLED"))
                SetColor(LabelNode, Color.Green)
                My.Settings.Node = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' Runs on the UI thread after DoWork returns; BackgroundWorker raises this event even when
    ''' DoWork threw, so the Check buttons are always enabled again.
    ''' </summary>
    Private Sub BwCheck_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BwCheck.RunWorkerCompleted
        BtnCheckCordova.Enabled = True
        BtnCheckGradle.Enabled = True
        BtnCheckSdk.Enabled = True
        BtnCheckJdk.Enabled = True
        BtnCheckNode.Enabled = True
        ' Setting DialogResult on the modally shown dialog closes it, which lets ShowDialog return
        ' in the click handler that opened it.
        Dialog.DialogResult = DialogResult.OK
    End Sub


    ''' <summary>
    ''' The five Check handlers differ only in the index they store. Check is set before
    ''' RunWorkerAsync so that the worker reads the right tool.
    ''' </summary>
    Private Sub BtnCheckCordova_Click(sender As Object, e As EventArgs) Handles BtnCheckCordova.Click
        Check = 0
        BtnCheckCordova.Enabled = False
        BtnCheckGradle.Enabled = False
        BtnCheckSdk.Enabled = False
        BtnCheckJdk.Enabled = False
        BtnCheckNode.Enabled = False
        ' Disabling every Check button keeps RunWorkerAsync from being called again while BwCheck
        ' is busy, which would throw.
        BwCheck.WorkerSupportsCancellation = False
        ' The worker must start before ShowDialog, because ShowDialog blocks until
        ' RunWorkerCompleted sets Dialog.DialogResult.
        BwCheck.RunWorkerAsync()
        Dialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Index 1 selects the gradle -version command.
    ''' </summary>
    Private Sub BtnCheckGradle_Click(sender As Object, e As EventArgs) Handles BtnCheckGradle.Click
        Check = 1
        BtnCheckCordova.Enabled = False
        BtnCheckGradle.Enabled = False
        BtnCheckSdk.Enabled = False
        BtnCheckJdk.Enabled = False
        BtnCheckNode.Enabled = False
        BwCheck.WorkerSupportsCancellation = False
        BwCheck.RunWorkerAsync()
        Dialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Index 2 selects the ANDROID_HOME echo rather than running a tool.
    ''' </summary>
    Private Sub BtnCheckSdk_Click(sender As Object, e As EventArgs) Handles BtnCheckSdk.Click
        Check = 2
        BtnCheckCordova.Enabled = False
        BtnCheckGradle.Enabled = False
        BtnCheckSdk.Enabled = False
        BtnCheckJdk.Enabled = False
        BtnCheckNode.Enabled = False
        BwCheck.WorkerSupportsCancellation = False
        BwCheck.RunWorkerAsync()
        Dialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Index 3 selects javac -version, whose verdict also looks at the error text.
    ''' </summary>
    Private Sub BtnCheckJdk_Click(sender As Object, e As EventArgs) Handles BtnCheckJdk.Click
        Check = 3
        BtnCheckCordova.Enabled = False
        BtnCheckGradle.Enabled = False
        BtnCheckSdk.Enabled = False
        BtnCheckJdk.Enabled = False
        BtnCheckNode.Enabled = False
        BwCheck.WorkerSupportsCancellation = False
        BwCheck.RunWorkerAsync()
        Dialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Index 4 selects the node -v command.
    ''' </summary>
    Private Sub BtnCheckNode_Click(sender As Object, e As EventArgs) Handles BtnCheckNode.Click
        Check = 4
        BtnCheckCordova.Enabled = False
        BtnCheckGradle.Enabled = False
        BtnCheckSdk.Enabled = False
        BtnCheckJdk.Enabled = False
        BtnCheckNode.Enabled = False
        BwCheck.WorkerSupportsCancellation = False
        BwCheck.RunWorkerAsync()
        Dialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each install button passes a help page address to the shell, which opens it in the default
    ''' browser; no check state or setting is touched.
    ''' </summary>
    Private Sub BtnInstallCordova_Click(sender As Object, e As EventArgs) Handles BtnInstallCordova.Click
        Process.Start("http://docs.example/help/install_cordova.php")
    End Sub

    Private Sub BtnInstallGradle_Click(sender As Object, e As EventArgs) Handles BtnInstallGradle.Click
        Process.Start("http://docs.example/help/install_gradle.php")
    End Sub

    Private Sub BtnInstallJdk_Click(sender As Object, e As EventArgs) Handles BtnInstallJdk.Click
        Process.Start("http://docs.example/help/install_jdk.php")
    End Sub

    Private Sub BtnInstallSdk_Click(sender As Object, e As EventArgs) Handles BtnInstallSdk.Click
        Process.Start("http://docs.example/help/install_sdk.php")
    End Sub

    Private Sub BtnInstallNode_Click(sender As Object, e As EventArgs) Handles BtnInstallNode.Click
        Process.Start("http://docs.example/help/install_nodejs.php")
    End Sub

End Class
