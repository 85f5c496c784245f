Imports System.IO
Imports System.IO.Compression

Public Class Main
    ''' <summary>
    ''' The language file named by My.Settings.Language, in the Lang folder beside the exe. Every
    ''' form takes its texts from it.
    ''' </summary>
    Public Shared Language As New Global.Melrofen.Language(Application.StartupPath & "\Lang\" & My.Settings.Language & ".lng")

    ''' <summary>
    ''' The program's data folder, made at start. The Options pages run their commands there.
    ''' </summary>
    Public Shared PathData As String = Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Melrofen")).FullName

    Shared Sub New()
        ' Mono saves a setting that still holds its default value as empty, which would leave no
        ' language to load at the next start. Set, the name is saved as it is.
        My.Settings.Language = My.Settings.Language
    End Sub

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Language.GetString("MELROFEN")
        ToolStrip1.Renderer = New MyRenderer
        ' Under Mono a drop-down doesn't take its ToolStrip's renderer, which draws its separators.
        BtnMelrofen.DropDown.Renderer = ToolStrip1.Renderer

        If Language.GetBoolean("RIGHT_TO_LEFT") Then
            For Each Ctrl As Control In Me.Controls
                Ctrl.RightToLeft = Windows.Forms.RightToLeft.Yes
            Next
        End If

        ' If one lookup throws, that button and those after it keep their designer text.
        Try
            BtnNewProject.Text = Language.GetString2("TOOLBAR", "NEW_PROJECT")
            BtnAddVariable.Text = Language.GetString2("PLUGINS", "ADD_VARIABLE")
            BtnMelrofen.Text = Language.GetString("MELROFEN")
            BtnOptions.Text = Language.GetString("OPTIONS")
            BtnAbout.Text = Language.GetString2("ABOUT", "ABOUT_MELROFEN")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Application.Restart starts the new process after every window's FormClosing. Under
        ' Mono, Options' FormClosed comes only after that, so the settings are saved here first.
        My.Settings.Save()
    End Sub

    Private Sub BtnNewProject_Click(sender As Object, e As EventArgs) Handles BtnNewProject.Click
        Using Dialog As New NewProject
            If Dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ZipFile.ExtractToDirectory(Dialog.GetProjectFile, Dialog.GetProjectLocation)
                Me.Text = Dialog.GetProjectName & " - " & Language.GetString("MELROFEN")
            End If
        End Using
    End Sub

    Private Sub BtnAddVariable_Click(sender As Object, e As EventArgs) Handles BtnAddVariable.Click
        Using Dialog As New AddVariable
            If Dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ListVariables.Items.Add(Dialog.GetKey & "=" & Dialog.GetValue)
            End If
        End Using
    End Sub

    Private Sub BtnOptions_Click(sender As Object, e As EventArgs) Handles BtnOptions.Click
        Using Dialog As New Options
            Dialog.ShowDialog(Me)
        End Using
        ' Application.Restart (Options > General > Apply) closes this window from inside the
        ' dialog's loop. Under Mono that leaves the program's own loop waiting, so it ends here.
        If IsDisposed Then Environment.Exit(0)
    End Sub

    Private Sub BtnAbout_Click(sender As Object, e As EventArgs) Handles BtnAbout.Click
        Using Dialog As New About
            Dialog.ShowDialog(Me)
        End Using
    End Sub
End Class
