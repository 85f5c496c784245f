''' <summary>
''' A dialog that collects a project name, a zip file and a target folder, with labels translated
''' through Main.Language and right-to-left layout when the language asks for it. On load, the
''' stored projects folder becomes the base of the location, and each edit of the name rebuilds the
''' location from that base. Create closes with OK only when all three fields are non-empty, and the
''' caller then reads the values through the three read-only properties.
''' </summary>
Public Class NewProject
    Private Sub BtnProjectFile_Click(sender As Object, e As EventArgs) Handles BtnProjectFile.Click
        OpenFileDialog1.Title = Main.Language.GetString2("MESSAGES", "SELECT_PROJECT_FILE")
        OpenFileDialog1.InitialDirectory = Environment.CurrentDirectory
        OpenFileDialog1.Filter = Main.Language.GetString2("MESSAGES", "ZIP_FILE") & " (*.zip)|*.zip"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.Multiselect = False
        OpenFileDialog1.RestoreDirectory = False
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TbProjectFile.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Only emptiness is checked, in the order name, file, location; the first empty field sets the
    ''' error label and the dialog stays open.
    ''' </summary>
    Private Sub BtnCreate_Click(sender As Object, e As EventArgs) Handles BtnCreate.Click
        If String.IsNullOrEmpty(TbProjectName.Text) Then
            LabelError.Text = Main.Language.GetString2("MESSAGES", "PROJECT_NAME_EMPTY")
        ElseIf String.IsNullOrEmpty(TbProjectFile.Text) Then
            LabelError.Text = Main.Language.GetString2("MESSAGES", "PROJECT_FILE_EMPTY")
        ElseIf String.IsNullOrEmpty(TbProjectLocation.Text) Then
            LabelError.Text = Main.Language.GetString2("MESSAGES", "PROJECT_LOCATION_EMPTY")
        Else
            ' Setting DialogResult on a modal form ends ShowDialog, so the caller can read the
            ' properties afterwards.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub NewProject_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Main.Language.GetBoolean("RIGHT_TO_LEFT") Then
            For Each item As Control In Me.Controls
                item.RightToLeft = RightToLeft.Yes
            Next

            ' The three text boxes hold paths and names, so they are set back to left-to-right
            ' after the loop flips every top-level control.
            TbProjectFile.RightToLeft = RightToLeft.No
            TbProjectLocation.RightToLeft = RightToLeft.No
            TbProjectName.RightToLeft = RightToLeft.No
        End If

        ' A failing lookup skips the remaining assignments, and those controls keep their designer
        ' text.
        Try
            LabelNewProject.Text = Main.Language.GetString2("TOOLBAR", "NEW_PROJECT")
            LabelMelrofen.Text = Main.Language.GetString("MELROFEN")
            LabelProjectName.Text = Main.Language.GetString2("MAIN", "PROJECT_NAME") & ":"
            LabelProjectFile.Text = Main.Language.GetString2("MAIN", "PROJECT_FILE") & ":"
            LabelProjectLocation.Text = Main.Language.GetString2("MAIN", "PROJECT_LOCATION") & ":"
            LabelTitle.Text = Main.Language.GetString2("MAIN", "CONFIGURE_NEW_PROJECT")
            BtnCancel.Text = Main.Language.GetString2("COMMON", "CANCEL")
            BtnCreate.Text = Main.Language.GetString2("COMMON", "CREATE")
        Catch ex As Exception
        End Try

        Projects = My.Settings.Projects
        ' The trailing backslash lets the name be appended directly, e.g. "C:\Work" becomes
        ' "C:\Work\" and then "C:\Work\Demo" for the name "Demo".
        If Not Projects.EndsWith("\") Then
            Projects &= "\"
        End If

        TbProjectLocation.Text = Projects
    End Sub

    Private Sub TbProjectName_TextChanged(sender As Object, e As EventArgs) Handles TbProjectName.TextChanged
        ' The location is rebuilt from Projects on every keystroke, so a folder picked with
        ' BtnProjectLocation is replaced once the name changes.
        TbProjectLocation.Text = Projects & sender.Text()
        TbProjectLocation.SelectionStart = TbProjectLocation.Text.Length + 1
    End Sub

    ''' <summary>
    ''' Set in Load and read by the name handler; until Load runs it is Nothing.
    ''' </summary>
    Private Projects As String

    Public ReadOnly Property GetProjectName() As String
        Get
            Return TbProjectName.Text
        End Get
    End Property

    Public ReadOnly Property GetProjectFile() As String
        Get
            Return TbProjectFile.Text
        End Get
    End Property

    Public ReadOnly Property GetProjectLocation() As String
        Get
            Return TbProjectLocation.Text
        End Get
    End Property

    Private Sub BtnProjectLocation_Click(sender As Object, e As EventArgs) Handles BtnProjectLocation.Click
        FolderBrowserDialog1.Description = Main.Language.GetString2("MESSAGES", "SELECT_PROJECT_LOCATION")
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Projects is not updated here, so a later name edit returns to the stored folder.
            TbProjectLocation.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub
End Class
