''' <summary>
''' Lets the user either point at an existing keystore, whose path, passwords and alias are copied
''' into My.Settings as they are typed, or create a new one by running keytool with a 2048-bit RSA
''' key. Load sets localized captions and refills the four fields from the saved settings. Generate
''' checks the create fields, disables itself and starts BackgroundWorker1. Its DoWork builds the
''' keytool command line from the fields through CleanArg, runs keytool without a window and shows
''' what it printed. RunWorkerCompleted then turns the button back on.
''' </summary>
Public Class PanelKeystore

    Delegate Sub SetEnableDelegate(ByVal enable As Boolean)

    Private Sub PanelKeystore_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the panel's direct child controls are set here; controls nested inside the group
        ' boxes are not touched by this loop.
        If Main.Language.GetBoolean("RIGHT_TO_LEFT") Then
            For Each Ctl As Control In Me.Controls
                Ctl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            Next
        End If

        ' Any exception ends the whole block silently, so every caption after a failing lookup
        ' keeps its designer text.
        Try
            GbLoadKeystore.Text = Main.Language.GetString2("OPTION", "LOAD_KEYSTORE")
            GbCreateKeystore.Text = Main.Language.GetString2("OPTION", "CREATE_KEYSTORE")
            GbCertificate.Text = Main.Language.GetString2("OPTION", "CERTIFICATE")

            LabelKeystorePath.Text = Main.Language.GetString2("OPTION", "KEYSTORE_LOCATION") & ":"
            LabelKeystorePass.Text = Main.Language.GetString2("OPTION", "KEYSTORE_PASSWORD") & ":"
            LabelAliasName.Text = Main.Language.GetString2("OPTION", "ALIAS_NAME") & ":"
            LabelAliasPass.Text = Main.Language.GetString2("OPTION", "ALIAS_PASSWORD") & ":"
            BtnSelect.Text = Main.Language.GetString2("COMMON", "SELECT") & "..."
            BtnBrowse.Text = Main.Language.GetString2("COMMON", "BROWSE") & "..."

            LabelFileName.Text = Main.Language.GetString2("OPTION", "FILE_NAME") & ":"
            LabelKeystorePass2.Text = Main.Language.GetString2("OPTION", "KEYSTORE_PASSWORD") & ":"
            LabelAliasName2.Text = Main.Language.GetString2("OPTION", "ALIAS_NAME") & ":"
            LabelAliasPass2.Text = Main.Language.GetString2("OPTION", "ALIAS_PASSWORD") & ":"
            LabelValidity.Text = Main.Language.GetString2("OPTION", "VALIDITY") & ":"
            LabelCN.Text = Main.Language.GetString2("OPTION", "COMMON_NAME") & ":"
            LabelOU.Text = Main.Language.GetString2("OPTION", "ORGANIZATIONAL_UNIT") & ":"
            LabelOrganization.Text = Main.Language.GetString2("OPTION", "ORGANIZATION") & ":"
            LabelCity.Text = Main.Language.GetString2("OPTION", "CITY") & ":"
            LabelState.Text = Main.Language.GetString2("OPTION", "STATE") & ":"
            LabelCountry.Text = Main.Language.GetString2("OPTION", "COUNTRY_CODE") & ":"
            BtnGenerate.Text = Main.Language.GetString2("OPTION", "GENERATE")
        Catch ex As Exception
        End Try

        ' Setting these fields fires their TextChanged handlers, which write the same value
        ' straight back to My.Settings.
        TbKeystore.Text = My.Settings.KeystorePath
        TbKeystorePass.Text = My.Settings.KeystorePass
        TbAliasName.Text = My.Settings.AliasName
        TbAliasPass.Text = My.Settings.AliasPass
    End Sub

    Private Sub BtnSelect_Click(sender As Object, e As EventArgs) Handles BtnSelect.Click
        OpenFileDialog1.Title = Main.Language.GetString2("MESSAGES", "SELECT_KEYSTORE")
        OpenFileDialog1.Filter = Main.Language.GetString2("MESSAGES", "KEYSTORE_FILE") & " (*.keystore)|*.keystore"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = Main.Language.GetString2("MESSAGES", "SELECT_KEYSTORE")
        OpenFileDialog1.RestoreDirectory = False

        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            ' The chosen existing keystore goes to TbKeystore, the load field, while BtnBrowse
            ' fills TbKeystorePath, the separate create field.
            TbKeystore.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub TbKeystore_TextChanged(sender As Object, e As EventArgs) Handles TbKeystore.TextChanged
        ' Each keystroke replaces the setting in memory, so an empty box leaves an empty setting.
        My.Settings.KeystorePath = sender.Text
    End Sub

    Private Sub TbKeystorePass_TextChanged(sender As Object, e As EventArgs) Handles TbKeystorePass.TextChanged
        My.Settings.KeystorePass = sender.Text
    End Sub

    Private Sub TbAliasName_TextChanged(sender As Object, e As EventArgs) Handles TbAliasName.TextChanged
        My.Settings.AliasName = sender.Text
    End Sub

    Private Sub TbAliasPass_TextChanged(sender As Object, e As EventArgs) Handles TbAliasPass.TextChanged
        My.Settings.AliasPass = sender.Text
    End Sub

    Private Sub BtnBrowse_Click(sender As Object, e As EventArgs) Handles BtnBrowse.Click
        SaveFileDialog1.Title = Main.Language.GetString2("MESSAGES", "SAVE_KEYSTORE")
        SaveFileDialog1.Filter = Main.Language.GetString2("MESSAGES", "KEYSTORE_FILE") & " (*.keystore)|*.keystore"
        SaveFileDialog1.FilterIndex = 2
        SaveFileDialog1.FileName = Main.Language.GetString2("MESSAGES", "KEYSTORE")
        SaveFileDialog1.OverwritePrompt = True
        SaveFileDialog1.RestoreDirectory = False

        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            TbKeystorePath.Text = SaveFileDialog1.FileName
        End If
    End Sub

    Private Sub BtnGenerate_Click(sender As Object, e As EventArgs) Handles BtnGenerate.Click
        ' These are minimum lengths, not format checks: a keystore path of 9 characters such as
        ' "C:\k.jks1" is rejected, and the country needs only one character. Or is used, so every
        ' field is measured even after one has already failed.
        If TbKeystorePath.TextLength < 10 Or TbKeystorePass2.TextLength < 3 Or TbAliasName2.TextLength < 2 Or TbAliasPass2.TextLength < 3 Or _
            TbCN.TextLength < 2 Or TbOU.TextLength < 2 Or TbOrganization.TextLength < 2 Or TbCity.TextLength < 2 Or TbState.TextLength < 2 Or _
            TbCountry.TextLength = 0 Then
            MessageBox.Show(Main.Language.GetString2("MESSAGES", "FILL_ALL_DETAILS"), Main.Language.GetString2("MESSAGES", "ERROR"), MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else
            ' The button is disabled right after the start, so a second click cannot call
            ' RunWorkerAsync while the worker is busy. RunWorkerCompleted is the only place that
            ' enables it again.
            BackgroundWorker1.WorkerSupportsCancellation = True
            BackgroundWorker1.RunWorkerAsync()

            BtnGenerate.Enabled = False
        End If
    End Sub

    Private Shared Function CleanArg(ByVal value As String) As String
        ' Quotes are dropped without any warning, so a password that contains them is stored
        ' without them. Trailing backslashes are doubled, so that the quote after the value still
        ' closes it.
        value = value.Replace("""", "")
        ' Example: for p\ the length is 2 and the trimmed length is 1, so one backslash is added,
        ' giving p\\.
        Return value & New String("\"c, value.Length - value.TrimEnd("\"c).Length)
    End Function

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' If Start throws, for instance because keytool cannot be found, the exception leaves
        ' DoWork and arrives in RunWorkerCompleted as e.Error.
        Dim Proc As New Process

        ' keytool is started itself, with no command shell between, so a percent sign or any other
        ' character in a field reaches it as typed.
        Proc.StartInfo.FileName = "keytool"
        ' Validity is passed in days as years times 365, so the designer's range of 5 to 27 years
        ' gives 1825 to 9855 days. Every value is wrapped in double quotes, which is why CleanArg
        ' strips quotes from it first. Names and passwords are trimmed, but the keystore path is
        ' not. The fields are read on the UI thread, through Invoke.
        Proc.StartInfo.Arguments = Invoke(New Func(Of String)(Function() "-genkey -v -keystore """ & CleanArg(TbKeystorePath.Text) & """" & _
            " -alias """ & CleanArg(TbAliasName2.Text.Trim) & """" & _
            " -keyalg RSA -keysize 2048" & _
            " -validity " & (NumValidity.Value * 365) & _
            " -dname ""CN=" & CleanArg(TbCN.Text.Trim) & ",OU=" & CleanArg(TbOU.Text.Trim) & ",O=" & CleanArg(TbOrganization.Text.Trim) & ",L=" & CleanArg(TbCity.Text.Trim) & ",S=" & CleanArg(TbState.Text.Trim) & ",C=" & CleanArg(TbCountry.Text.Trim) & """" & _
            " -storepass """ & CleanArg(TbKeystorePass2.Text.Trim) & """" & _
            " -keypass """ & CleanArg(TbAliasPass2.Text.Trim) & """"))

        ' UseShellExecute must be False for the output streams to be redirected.
        Proc.StartInfo.UseShellExecute = False
        Proc.StartInfo.CreateNoWindow = True
        Proc.StartInfo.RedirectStandardOutput = True
        Proc.StartInfo.RedirectStandardError = True
        ' A relative keystore path is resolved against Main.PathData, because keytool runs with
        ' that folder as its working directory.
        Proc.StartInfo.WorkingDirectory = Main.PathData
        Proc.Start()

        Dim Output, ErrorOutput As String
        ' Both streams are read to their end, so DoWork blocks until keytool closes them.
        Output = Proc.StandardOutput.ReadToEnd
        ErrorOutput = Proc.StandardError.ReadToEnd
        Proc.Dispose()

        ' The checks run in this order. Error output that contains "Storing" counts as success.
        ' Any other error output counts as failure. Standard output is only checked for "internal"
        ' when the error output is empty, and if that word is absent too, the run is reported as
        ' created.
        If ErrorOutput.Contains("Storing") Then
            MessageBox.Show(ErrorOutput, Main.Language.GetString2("MESSAGES", "KEYSTORE_CREATED"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf ErrorOutput.Length > 0 Then
            MessageBox.Show(ErrorOutput, Main.Language.GetString2("MESSAGES", "ERROR"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Output.Contains("internal") Then
            MessageBox.Show(Output, Main.Language.GetString2("MESSAGES", "ERROR"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show(Output, Main.Language.GetString2("MESSAGES", "KEYSTORE_CREATED"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' This runs whether keytool succeeded, failed or threw, so the button always comes back,
        ' and a throw is reported.
        BtnGenerate.Enabled = True
        If e.Error IsNot Nothing Then MessageBox.Show(e.Error.Message, Main.Language.GetString2("MESSAGES", "ERROR"), MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

End Class
