' Hosts the options window, where a tree of sections picks which settings page fills Panel1. On
' load it sets localized captions, flips the form's direct child controls to right-to-left when
' the language asks for it, and shows the general page. Selecting a node replaces the single
' hosted page by clearing the panel and adding a new one. Each removed page is disposed as it
' leaves the panel, and settings are saved when the window closes.
Imports System
Imports System.Data.SQLite
Imports System.Text

Public Class Options

    Private Sub Options_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = Main.Language.GetString("OPTIONS") & " - " & Main.Language.GetString("MELROFEN")

        If Main.Language.GetBoolean("RIGHT_TO_LEFT") Then
            For Each C As Control In Me.Controls
                C.RightToLeft = System.Windows.Forms.RightToLeft.Yes
            Next
        End If

        Me.TreeOptions.ExpandAll()

        ' Clearing before adding keeps exactly one page in Panel1, and the page it removes is
        ' disposed by Panel1_ControlRemoved.
        Me.Panel1.Controls.Clear()
        Dim Panel As New PanelGeneral
        Me.Panel1.Controls.Add(Panel)

        With Me
            ' Captions are set by fixed position, so the tree needs a first root node with at
            ' least three children. If any lookup throws, the remaining captions keep their
            ' designer text and the error is ignored.
            Try

                .Tab1.Text = Main.Language.GetString2("OPTION", "GENERAL")

                .TreeOptions.Nodes.Item(0).Text = Main.Language.GetString2("OPTION", "GENERAL")

                .TreeOptions.Nodes.Item(0).Nodes.Item(0).Text = Main.Language.GetString2("OPTION", "KEYSTORE")

                .TreeOptions.Nodes.Item(0).Nodes.Item(1).Text = Main.Language.GetString2("OPTION", "DEPENDENCIES")

                .TreeOptions.Nodes.Item(0).Nodes.Item(2).Text = Main.Language.GetString2("OPTION", "BUILD")

            Catch ex As Exception

            End Try
        End With

    End Sub

    Private Sub TreeOptions_MouseMove(sender As Object, e As MouseEventArgs) Handles TreeOptions.MouseMove

        Dim TreeView As TreeView = sender

        ' The hand cursor shows only over a node, and blank space in the tree shows the default
        ' cursor.
        If (TreeView.GetNodeAt(New Point(e.X, e.Y)) Is Nothing) Then
            Me.TreeOptions.Cursor = Cursors.Default
        Else
            Me.TreeOptions.Cursor = Cursors.Hand
        End If

    End Sub

    Private Sub TreeOptions_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeOptions.AfterSelect

        ' A node whose Tag matches none of these four strings leaves the current page and tab
        ' caption unchanged.
        Select Case Me.TreeOptions.SelectedNode.Tag
            Case "General"
                Me.Panel1.Controls.Clear()
                Dim Panel As New PanelGeneral
                Me.Panel1.Controls.Add(Panel)

                Me.Tab1.Text = Main.Language.GetString2("OPTION", "GENERAL")
            Case "Keystore"
                Me.Panel1.Controls.Clear()
                Dim Panel As New PanelKeystore
                Me.Panel1.Controls.Add(Panel)

                Me.Tab1.Text = Main.Language.GetString2("OPTION", "KEYSTORE")
            Case "Dependencies"
                Me.Panel1.Controls.Clear()
                Dim Panel As New PanelDepend
                Me.Panel1.Controls.Add(Panel)

                Me.Tab1.Text = Main.Language.GetString2("OPTION", "DEPENDENCIES")
            Case "Build"
                Me.Panel1.Controls.Clear()
                Dim Panel As New PanelBuild
                Me.Panel1.Controls.Add(Panel)

                Me.Tab1.Text = Main.Language.GetString2("OPTION", "BUILD")
        End Select

    End Sub

    Private Sub Panel1_ControlRemoved(sender As Object, e As ControlEventArgs) Handles Panel1.ControlRemoved

        ' Controls.Clear only removes the page that a node replaces; it is released here.
        e.Control.Dispose()

    End Sub

    Private Sub Options_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        ' My.Settings is saved only here, once the window has closed, however it was closed.
        My.Settings.Save()

    End Sub

End Class
