''' <summary>
''' Options panel for build settings. On load it localizes its labels, applies right-to-left layout
''' when the language asks for it, and fills its controls from My.Settings. The ask, ignore and
''' location handlers write their values back to My.Settings at once, while the heap size is saved
''' only by Apply. Checking the ask box disables the location controls.
''' </summary>
Public Class PanelBuild
    Private Sub PanelBuild_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        If Main.Language.GetBoolean("RIGHT_TO_LEFT") Then
            For Each C As Control In Me.Controls
                C.RightToLeft = Windows.Forms.RightToLeft.Yes
            Next
        End If

        ' Any failure looking up a translated string is swallowed, so labels keep their designer
        ' text and loading goes on.
        Try
            Me.LabelHeap.Text = Main.Language.GetString2("OPTION", "MAX_HEAP_SIZE") & ":"
            Me.LabelBuildLocation.Text = Main.Language.GetString2("OPTION", "LOCATION") & ":"
            Me.BtnApply.Text = Main.Language.GetString2("COMMON", "APPLY")
            Me.BtnBrowseLocation.Text = Main.Language.GetString2("COMMON", "BROWSE") & "..."
            Me.GbBuilds.Text = Main.Language.GetString2("OPTION", "BUILD")
            Me.CbAsk.Text = Main.Language.GetString2("OPTION", "ASK_SAVE_LOCATION")
            Me.CbIgnore.Text = Main.Language.GetString2("OPTION", "IGNORE_DEPENDENCIES")
        Catch ex As Exception

        End Try

        Me.NumHeap.Value = My.Settings.Heap
        ' Setting Checked here raises the CheckedChanged handlers, which write the same value
        ' straight back to settings.
        Me.CbAsk.Checked = My.Settings.Ask
        Me.CbIgnore.Checked = My.Settings.IgnoreDependencies
        Me.TbLocation.Text = My.Settings.CompileLocation
        ' The location controls are editable only when the user is not asked for a location.
        Me.TbLocation.Enabled = Not Me.CbAsk.Checked
        Me.LabelBuildLocation.Enabled = Not Me.CbAsk.Checked
        Me.BtnBrowseLocation.Enabled = Not Me.CbAsk.Checked


    End Sub

    Private Sub BtnApply_Click(sender As System.Object, e As System.EventArgs) Handles BtnApply.Click
        My.Settings.Heap = Me.NumHeap.Value
        ' Apply also sets the user-level _JAVA_OPTIONS variable, so a heap of 2 becomes "-Xmx2g"
        ' for Java processes started afterwards.
        Environment.SetEnvironmentVariable("_JAVA_OPTIONS", "-Xmx" & Me.NumHeap.Value & "g", EnvironmentVariableTarget.User)
    End Sub

    Private Sub CbAsk_CheckedChanged(sender As Object, e As System.EventArgs) Handles CbAsk.CheckedChanged
        ' Keeps the three location controls in step with the box, matching the state set on load.
        My.Settings.Ask = sender.Checked
        Me.LabelBuildLocation.Enabled = Not Me.CbAsk.Checked
        Me.TbLocation.Enabled = Not sender.Checked
        Me.BtnBrowseLocation.Enabled = Not sender.Checked
    End Sub

    Private Sub CbIgnore_CheckedChanged(sender As Object, e As System.EventArgs) Handles CbIgnore.CheckedChanged
        My.Settings.IgnoreDependencies = sender.Checked
    End Sub

    Private Sub BtnBrowseLocation_Click(sender As Object, e As System.EventArgs) Handles BtnBrowseLocation.Click
        Me.FolderBrowserDialog1.Description = Main.Language.GetString2("MESSAGES", "SELECT_COMPILE_DIRECTORY")
        Me.FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer

        If Me.FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.TbLocation.Text = Me.FolderBrowserDialog1.SelectedPath
            ' The location is saved only when the dialog returns OK, so cancelling keeps the old
            ' path.
            My.Settings.CompileLocation = Me.TbLocation.Text
        End If
    End Sub

End Class
