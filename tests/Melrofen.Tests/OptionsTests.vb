<Collection("Program")>
Public Class OptionsTests
    Private ReadOnly Settings As Melrofen.My.MySettings = Melrofen.My.Settings

    ''' <summary>
    ''' Options, open on the page of the tree node at Index under General (-1: General itself).
    ''' </summary>
    Private Shared Function Opened(Of T As Control)(Index As Integer, ByRef Page As T) As Options
        Dim O As New Options
        O.Show()
        O.TreeOptions.SelectedNode = If(Index < 0, O.TreeOptions.Nodes(0), O.TreeOptions.Nodes(0).Nodes(Index))
        Page = DirectCast(O.Panel1.Controls(0), T)
        Return O
    End Function

    <Fact>
    Public Sub BuildSettingsAreSavedWhenOptionsClosesAndLoadAnew()
        Dim Page As PanelBuild = Nothing
        Try
            Using O As Options = Opened(2, Page)
                Assert.Equal("Build", O.Tab1.Text)
                Page.NumHeap.Value = 4
                Page.BtnApply.PerformClick()
                Page.CbIgnore.Checked = True
                Page.CbAsk.Checked = True
                Assert.False(Page.TbLocation.Enabled)
                O.Close()
            End Using
            Settings.Reload()
            Assert.Equal({"4", "True", "True", "English"}, {Settings.Heap.ToString(), Settings.IgnoreDependencies.ToString(), Settings.Ask.ToString(), Settings.Language})
        Finally
            Settings.Heap = 1
            Settings.IgnoreDependencies = False
            Settings.Ask = False
            Settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub GeneralListsTheLanguagesAndKeepsTheDesktopShortcut()
        Dim Shortcut As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonDesktopDirectory) & "\Melrofen.lnk"
        Dim Page As PanelGeneral = Nothing
        Using O As Options = Opened(-1, Page)
            Assert.Equal({"English"}, Page.CbLang.Items.Cast(Of String))
            Assert.Equal("English", Page.CbLang.SelectedItem)
            Page.CbShortcut.Checked = True
            Assert.True(File.Exists(Shortcut))
        End Using
        Using O As Options = Opened(-1, Page)
            Assert.True(Page.CbShortcut.Checked)
            Page.CbShortcut.Checked = False
            Assert.False(File.Exists(Shortcut))
        End Using
    End Sub

    <Fact>
    Public Sub DependencyChecksFollowTheTools()
        Dim Page As PanelDepend = Nothing
        Dim Home As String = Environment.GetEnvironmentVariable("ANDROID_HOME")
        Dim SearchPath As String = Environment.GetEnvironmentVariable("PATH")
        Dim Tools As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        ' Saved results opposite to what the checks find, so each label must change.
        Settings.Jdk = False
        Settings.Cordova = True
        Settings.AndroidSdk = True
        Try
            Using O As Options = Opened(1, Page)
                Dim Wait As New List(Of String)
                WhenShown(Of ProgressDialog)(Sub(D) Wait.Add(D.LabelWait.Text & " " & (D.PictureBox1.Image IsNot Nothing)))
                Page.BtnCheckJdk.PerformClick()
                Assert.Equal({"Please Wait... True"}, Wait)
                Assert.Equal({"JDK installed.", "True"}, {Page.LabelJdk.Text, Settings.Jdk.ToString()})
                Assert.Equal(Color.Green, Page.LabelJdk.ForeColor)

                Page.BtnCheckCordova.PerformClick()
                Assert.Equal({"Cordova not installed. Press 'How to install' button then check it.", "False"}, {Page.LabelCordova.Text, Settings.Cordova.ToString()})
                Assert.Equal(Color.Red, Page.LabelCordova.ForeColor)

                Environment.SetEnvironmentVariable("ANDROID_HOME", Nothing)
                Page.BtnCheckSdk.PerformClick()
                Assert.Equal({"Android SDK not installed. Press 'How to install' button then check it.", "False"}, {Page.LabelSdk.Text, Settings.AndroidSdk.ToString()})
                Environment.SetEnvironmentVariable("ANDROID_HOME", "/opt/android-sdk")
                Page.BtnCheckSdk.PerformClick()
                Assert.Equal({"Android SDK installed.", "True"}, {Page.LabelSdk.Text, Settings.AndroidSdk.ToString()})
                Assert.True(Page.BtnCheckNode.Enabled)

                ' A first run of Gradle prints its download's progress, more than a pipe holds.
                File.WriteAllText(Path.Combine(Tools, "gradle"), "#!/bin/sh" & vbLf & "seq -f 'Downloading https://services.gradle.org/distributions/gradle-8.5-bin.zip %g' 5000" & vbLf & "echo 'Gradle 8.5'" & vbLf)
                Process.Start("chmod", "+x " & Path.Combine(Tools, "gradle")).WaitForExit()
                Environment.SetEnvironmentVariable("PATH", Tools & ":" & SearchPath)
                Assert.False(StuckAfterPressing(Page.BtnCheckGradle))
                Assert.Equal({"Gradle installed.", "True"}, {Page.LabelGradle.Text, Settings.Gradle.ToString()})

                ' Each tool's row holds its label, Check and How to install in the table's three columns.
                For Each Tool As String In {"Cordova", "Gradle", "Sdk", "Jdk", "Node"}
                    Dim Row As Control() = {Page.Controls.Find("Label" & Tool, True)(0), Page.Controls.Find("BtnCheck" & Tool, True)(0), Page.Controls.Find("BtnInstall" & Tool, True)(0)}
                    Assert.Equal({0, 1, 2}, Row.Select(Function(C) DirectCast(C.Parent, TableLayoutPanel).GetPositionFromControl(C).Column))
                Next
            End Using
        Finally
            Environment.SetEnvironmentVariable("ANDROID_HOME", Home)
            Environment.SetEnvironmentVariable("PATH", SearchPath)
        End Try
    End Sub

    <Fact>
    Public Sub EveryFastCheckEndsWithTheDialogGone()
        Using M As New Main
            M.Show()
            Dim Seen As New List(Of String)
            WhenShown(Of Options)(Sub(O)
                                      O.TreeOptions.SelectedNode = O.TreeOptions.Nodes(0).Nodes(1)
                                      Dim Page As PanelDepend = DirectCast(O.Panel1.Controls(0), PanelDepend)
                                      For I As Integer = 1 To 5
                                          Dim Stuck As Boolean = StuckAfterPressing(Page.BtnCheckCordova)
                                          ' A user's next press comes after the window manager has handed the focus back.
                                          Dim Pause As Date = Date.Now.AddSeconds(1)
                                          WaitFor(Function() Date.Now > Pause)
                                          Seen.Add(Stuck & " " & Application.OpenForms.OfType(Of ProgressDialog).Any(Function(D) D.Visible) & " " & Page.BtnCheckCordova.Enabled & " " & Page.BtnCheckNode.Enabled)
                                      Next
                                      O.DialogResult = DialogResult.Cancel
                                  End Sub)
            M.BtnOptions.PerformClick()

            Assert.Equal(Enumerable.Repeat("False False True True", 5), Seen)
        End Using
    End Sub

    ''' <summary>
    ''' Fills every field of Create Keystore, for a keystore at KeystorePath.
    ''' </summary>
    Private Shared Sub Fill(Page As PanelKeystore, KeystorePath As String)
        Page.TbKeystorePath.Text = KeystorePath
        Page.TbKeystorePass2.Text = "secret1"
        Page.TbAliasName2.Text = "release"
        Page.TbAliasPass2.Text = "secret2"
        Page.TbCN.Text = "Jane Doe"
        Page.TbOU.Text = "Apps"
        Page.TbOrganization.Text = "Example"
        Page.TbCity.Text = "Berlin"
        Page.TbState.Text = "Berlin"
        Page.TbCountry.Text = "DE"
    End Sub

    <Fact>
    Public Sub GenerateCreatesTheKeystoreWithKeytool()
        Dim KeystorePath As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".keystore")
        Dim Page As PanelKeystore = Nothing
        Using O As Options = Opened(0, Page)
            Fill(Page, KeystorePath)
            ' A percent sign and a trailing backslash reach keytool as typed.
            Page.TbKeystorePass2.Text = "pa%HOME%ss\"
            Dim Said As New List(Of String)
            WhenMessage(Said)
            Page.BtnGenerate.PerformClick()
            Assert.False(Page.BtnGenerate.Enabled)
            WaitFor(Function() Page.BtnGenerate.Enabled)

            Assert.StartsWith("Keystore Created: ", Assert.Single(Said))
            Assert.Contains("[Storing " & KeystorePath & "]", Said(0))
            Dim List As New ProcessStartInfo("keytool", "-list -keystore """ & KeystorePath & """ -storepass:env STOREPASS") With {.UseShellExecute = False, .RedirectStandardOutput = True}
            List.EnvironmentVariables("STOREPASS") = "pa%HOME%ss\"
            Using Keytool As Process = Process.Start(List)
                Assert.Contains("release, ", Keytool.StandardOutput.ReadToEnd())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub GenerateRefusesAShortFieldAndRunsNothing()
        Dim KeystorePath As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".keystore")
        Dim Page As PanelKeystore = Nothing
        Using O As Options = Opened(0, Page)
            Dim Said As New List(Of String)
            Fill(Page, KeystorePath)
            Page.TbCity.Text = "B"
            WhenMessage(Said)
            Page.BtnGenerate.PerformClick()

            Assert.Equal({"Error: Please fill in all the details."}, Said)
            Assert.True(Page.BtnGenerate.Enabled)
            Assert.False(File.Exists(KeystorePath))
        End Using
    End Sub

    <Fact>
    Public Sub KeystoreToLoadIsKeptInSettings()
        Dim Page As PanelKeystore = Nothing
        Try
            Using O As Options = Opened(0, Page)
                Page.TbKeystore.Text = "/home/user/release.keystore"
                Page.TbAliasName.Text = "release"
                O.Close()
            End Using
            Settings.Reload()
            Using O As Options = Opened(0, Page)
                Assert.Equal({"/home/user/release.keystore", "release"}, {Page.TbKeystore.Text, Page.TbAliasName.Text})
            End Using
        Finally
            Settings.KeystorePath = ""
            Settings.AliasName = ""
            Settings.Save()
        End Try
    End Sub
End Class
