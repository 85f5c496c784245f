Imports System.Globalization
Imports System.IO.Compression
Imports System.Threading

<Collection("Program")>
Public Class MainTests
    <Fact>
    Public Sub MainWindowOpensItsDialogsFromItsToolbar()
        Using M As New Main
            M.Show()
            Assert.Equal("Melrofen", M.Text)
            Assert.IsType(Of MyRenderer)(M.ToolStrip1.Renderer)
            Assert.Equal({"New Project", "", "Add Variable", "", "Melrofen"}, M.ToolStrip1.Items.Cast(Of ToolStripItem).Select(Function(I) I.Text))
            Assert.Equal({"Options", "", "About Melrofen"}, M.BtnMelrofen.DropDownItems.Cast(Of ToolStripItem).Select(Function(I) I.Text))

            ' The drop-down's separator is MyRenderer's: a light band across its row.
            Assert.IsType(Of MyRenderer)(M.BtnMelrofen.DropDown.Renderer)
            M.BtnMelrofen.ShowDropDown()
            Using Shot As New Bitmap(M.BtnMelrofen.DropDown.Width, M.BtnMelrofen.DropDown.Height)
                M.BtnMelrofen.DropDown.DrawToBitmap(Shot, New Rectangle(Point.Empty, Shot.Size))
                Dim Band As Rectangle = M.ToolStripSeparator3.Bounds
                Assert.Equal(Color.FromArgb(234, 240, 255).ToArgb(), Shot.GetPixel(Band.Left + Band.Width \ 2, Band.Top).ToArgb())
            End Using
            M.BtnMelrofen.HideDropDown()

            Dim Opened As New List(Of String)
            Dim Buttons As ToolStripItem() = {M.BtnNewProject, M.BtnAddVariable, M.BtnOptions, M.BtnAbout}
            Dim Dialogs As String() = {"NewProject", "AddVariable", "Options", "About"}
            For I As Integer = 0 To 3
                WhenShown(Dialogs(I), Sub(F)
                                          Opened.Add(F.Text)
                                          F.DialogResult = DialogResult.Cancel
                                      End Sub)
                Buttons(I).PerformClick()
            Next
            Assert.Equal({"NewProject", "Add Variable", "Options - Melrofen", "About Melrofen"}, Opened)
        End Using
    End Sub

    <Fact>
    Public Sub NewProjectIsCreatedFromItsZipUnderMyProjects()
        Dim Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Directory.CreateDirectory(Path.Combine(Folder, "template", "www"))
        File.WriteAllText(Path.Combine(Folder, "template", "www", "index.html"), "<html></html>")
        ZipFile.CreateFromDirectory(Path.Combine(Folder, "template"), Path.Combine(Folder, "template.zip"))
        Melrofen.My.Settings.Projects = Path.Combine(Folder, "projects")
        Try
            Using M As New Main
                M.Show()
                Dim Location As String = Nothing, Logo As Image = Nothing
                WhenShown(Of NewProject)(Sub(D)
                                             Logo = D.PictureBox1.Image
                                             D.TbProjectName.Text = "Demo"
                                             D.TbProjectFile.Text = Path.Combine(Folder, "template.zip")
                                             Location = D.TbProjectLocation.Text
                                             D.BtnCreate.PerformClick()
                                         End Sub)
                M.BtnNewProject.PerformClick()

                Assert.NotNull(Logo)
                Assert.Equal(Path.Combine(Folder, "projects") & "\Demo", Location)
                Assert.Equal("<html></html>", File.ReadAllText(Path.Combine(Folder, "projects", "Demo", "www", "index.html")))
                Assert.Equal("Demo - Melrofen", M.Text)
            End Using
        Finally
            Melrofen.My.Settings.Projects = ""
        End Try
    End Sub

    <Fact>
    Public Sub NewProjectReportsTheFirstEmptyFieldAndStaysOpen()
        Using M As New Main
            M.Show()
            Dim Errors As New List(Of String)
            WhenShown(Of NewProject)(Sub(D)
                                         D.BtnCreate.PerformClick()
                                         Errors.Add(D.LabelError.Text)
                                         D.TbProjectName.Text = "Demo"
                                         D.BtnCreate.PerformClick()
                                         Errors.Add(D.LabelError.Text)
                                         D.TbProjectFile.Text = "/tmp/template.zip"
                                         D.TbProjectLocation.Text = ""
                                         D.BtnCreate.PerformClick()
                                         Errors.Add(D.LabelError.Text & " " & D.Visible)
                                         D.BtnCancel.PerformClick()
                                     End Sub)
            M.BtnNewProject.PerformClick()

            Assert.Equal({"Please enter a project name.", "Please select a project file.", "Please select a project location. True"}, Errors)
            Assert.Equal("Melrofen", M.Text)
        End Using
    End Sub

    <Fact>
    Public Sub VariableIsAddedAndListed()
        Using M As New Main
            M.Show()
            WhenShown(Of AddVariable)(Sub(D)
                                          D.Tb_Key.Text = "API_KEY"
                                          D.Tb_Value.Text = "abc 123"
                                          D.BtnOk.PerformClick()
                                      End Sub)
            M.BtnAddVariable.PerformClick()

            Assert.Equal({"API_KEY=abc 123"}, M.ListVariables.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub VariableWithoutValueIsRefused()
        Using M As New Main
            M.Show()
            Dim Said As New List(Of String), StillOpen As Boolean
            WhenShown(Of AddVariable)(Sub(D)
                                          D.Tb_Key.Text = "API_KEY"
                                          WhenMessage(Said)
                                          D.BtnOk.PerformClick()
                                          StillOpen = D.Visible
                                          D.BtnCancel.PerformClick()
                                      End Sub)
            M.BtnAddVariable.PerformClick()

            Assert.Equal({"Error: Please enter a key and a value."}, Said)
            Assert.True(StillOpen)
            Assert.Empty(M.ListVariables.Items)
        End Using
    End Sub

    <Fact>
    Public Sub AboutNamesTheGregorianYearUnderAnotherCalendar()
        Dim Culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("th-TH")
        Try
            Using M As New Main
                M.Show()
                Dim Texts As String() = Nothing, Logo As Image = Nothing
                WhenShown(Of About)(Sub(D)
                                        Texts = {D.LabelVersion.Text, D.LabelCopyright.Text, D.LinkSite.Text, D.LinkMail.Text}
                                        Logo = D.PictureBox1.Image
                                        D.DialogResult = DialogResult.Cancel
                                    End Sub)
                M.BtnAbout.PerformClick()

                Assert.Equal({"Version: 1.1.0",
                              "Copyright © 2017-" & New GregorianCalendar().GetYear(Date.Now) & " ZenmeRex.",
                              "Official Website: www.appsite.example",
                              "Help && Support: info@appsite.example"}, Texts)
                Assert.NotNull(Logo)
            End Using
        Finally
            Thread.CurrentThread.CurrentCulture = Culture
        End Try
    End Sub
End Class
