<Collection("Program")>
Public Class LanguageTests
    <Fact>
    Public Sub TextsComeFromTheFileUntilAKeyIsMissing()
        Dim English As Language = Main.Language
        ' DEPENDENCIES is missing: its page and the Build page after it keep their designer text.
        Main.Language = Program.LanguageWith("OPTIONS=Options", "OPTIONS=Optionen", "GENERAL=General", "GENERAL=Allgemein",
                                             "KEYSTORE=Keystore", "KEYSTORE=Schluesselbund", "DEPENDENCIES=Dependencies", "", "BUILD=Build", "BUILD=Bauen")
        Try
            Using O As New Options
                O.Show()
                Dim General As TreeNode = O.TreeOptions.Nodes(0)
                Assert.Equal({"Optionen - Melrofen", "Allgemein", "Allgemein", "Schluesselbund", "Dependencies", "Build"},
                             {O.Text, O.Tab1.Text, General.Text, General.Nodes(0).Text, General.Nodes(1).Text, General.Nodes(2).Text})
            End Using
        Finally
            Main.Language = English
        End Try
    End Sub

    <Fact>
    Public Sub RightToLeftLanguageFlipsTheFormsButNotThePaths()
        Dim English As Language = Main.Language
        Main.Language = Program.LanguageWith("RIGHT_TO_LEFT=False", "RIGHT_TO_LEFT=True")
        Try
            Using D As New NewProject
                D.Show()
                Assert.All(D.Controls.Cast(Of Control), Sub(C) Assert.Equal(RightToLeft.Yes, C.RightToLeft))
                Assert.Equal({RightToLeft.No, RightToLeft.No, RightToLeft.No}, {D.TbProjectName.RightToLeft, D.TbProjectFile.RightToLeft, D.TbProjectLocation.RightToLeft})
            End Using
        Finally
            Main.Language = English
        End Try
    End Sub
End Class
