' Sets up the general options panel: on load it localizes the captions, applies right-to-left
' layout when the language asks for it, and fills the controls from My.Settings, the desktop and
' the Lang folder. The check box, text box and shortcut handlers then write each change straight
' back to My.Settings or the desktop. The language choice is the exception: it is stored only when
' Apply is confirmed, and the application then restarts.
Imports System.IO
Imports System

Public Class PanelGeneral

    ''' <summary>
    ''' Load event
    ''' </summary>
    Private Sub PanelGeneral_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only the panel's direct child controls are switched here.
        If Main.Language.GetBoolean("RIGHT_TO_LEFT") Then
            For Each ctrl As Control In Me.Controls
                ctrl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            Next
        End If

        ' Any failure while reading captions is swallowed, so the remaining captions keep their
        ' designer text.
        Try
            LabelLang.Text = Main.Language.GetString2("OPTION", "LANGUAGE") & ":"
            BtnDownload.Text = Main.Language.GetString2("OPTION", "DOWNLOAD") & "..."
            CbCheckUpdate.Text = Main.Language.GetString2("OPTION", "CHECK_UPDATE")
            CbShortcut.Text = Main.Language.GetString2("OPTION", "DESKTOP_SHORTCUT")
            BtnApply.Text = Main.Language.GetString2("COMMON", "APPLY")
            LabelProjects.Text = Main.Language.GetString2("OPTION", "PROJECTS_DIRECTORY") & ":"
            BtnBrowseProjects.Text = Main.Language.GetString2("COMMON", "BROWSE") & "..."
        Catch ex As Exception
        End Try

        ' Setting the text raises TextChanged, which writes the same value back to My.Settings.
        TbProjects.Text = My.Settings.Projects

        If My.Settings.CheckUpdate Then
            CbCheckUpdate.Checked = True
        Else
            CbCheckUpdate.Checked = False
        End If

        ' This box reflects whether Melrofen.lnk exists on the all-users desktop, not a stored
        ' setting.
        If My.Computer.FileSystem.FileExists(Environment.GetFolderPath(Environment.SpecialFolder.CommonDesktopDirectory) & "\Melrofen.lnk") = True Then
            ' Checking the box here raises CheckedChanged, so an existing shortcut is saved again
            ' through CreateShortCut.
            CbShortcut.Checked = True
        Else
            CbShortcut.Checked = False
        End If


        ' Each language is a .lng file in the Lang folder beside the executable.
        For Each lng As String In Directory.GetFiles(Application.StartupPath & "\Lang\", "*.lng")
            CbLang.Items.Add(Path.GetFileNameWithoutExtension(lng))
        Next

        ' Items hold file names without extension, so a file named English.lng appears as English,
        ' and the saved setting must match that form.
        CbLang.SelectedItem = My.Settings.Language

    End Sub


    ''' <summary>
    ''' Check for updates option changed
    ''' </summary>
    Private Sub CbCheckUpdate_CheckedChanged(sender As Object, e As EventArgs) Handles CbCheckUpdate.CheckedChanged

        My.Settings.CheckUpdate = sender.Checked

    End Sub


    ''' <summary>
    ''' Desktop shortcut option changed
    ''' </summary>
    Private Sub CbShortcut_CheckedChanged(sender As Object, e As EventArgs) Handles CbShortcut.CheckedChanged

        If sender.Checked Then
            CreateShortCut(Application.ExecutablePath, "Melrofen")
        Else
            ' Errors while deleting are ignored, so unchecking leaves no message if the file
            ' stays.
            Try
                File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.CommonDesktopDirectory) & "\Melrofen.lnk")
            Catch ex As Exception
            End Try
        End If

    End Sub


    ''' <summary>
    ''' Create shortcut
    ''' </summary>
    Private Sub CreateShortCut(ByVal TargetPath As String, ByVal ShortCutName As String)

        Try

            ' WshShell comes from the Windows Script Host COM library and writes .lnk files.
            Dim wshshell As New IWshRuntimeLibrary.WshShell

            Dim DesktopPath As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonDesktopDirectory)
            Dim Shortcut As IWshRuntimeLibrary.IWshShortcut = wshshell.CreateShortcut(DesktopPath & "\" & ShortCutName & ".lnk") ' location where shortcut should be created
            Shortcut.TargetPath = TargetPath
            Shortcut.Save()

        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Download language button
    ''' </summary>
    Private Sub BtnDownload_Click(sender As Object, e As EventArgs) Handles BtnDownload.Click

        ' The shell opens this address with the default handler.
        Process.Start("http://www.product.example/help/supported_languages.php")

    End Sub

    Private Sub BtnBrowseProjects_Click(sender As Object, e As EventArgs) Handles BtnBrowseProjects.Click

        FolderBrowserDialog1.Description = Main.Language.GetString2("MESSAGES", "SELECT_PROJECTS_DIRECTORY")
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer

        If FolderBrowserDialog1.ShowDialog <> DialogResult.OK Then Return

        TbProjects.Text = FolderBrowserDialog1.SelectedPath

    End Sub

    Private Sub TbProjects_TextChanged(sender As Object, e As EventArgs) Handles TbProjects.TextChanged

        ' Every edit, typed or chosen through the dialog, is saved at once.
        My.Settings.Projects = sender.Text

    End Sub

    Private Sub BtnApply_Click(sender As Object, e As EventArgs) Handles BtnApply.Click

        If MessageBox.Show(Main.Language.GetString2("MESSAGES", "RESTART_APPLICATION"), Main.Language.GetString2("MESSAGES", "CHANGE_LANGUAGE"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Only this handler stores the language, and only after the user agrees to restart.
            My.Settings.Language = CbLang.SelectedItem
            Application.Restart()
        End If

    End Sub

End Class
