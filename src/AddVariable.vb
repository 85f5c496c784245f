Public Class AddVariable

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click

        ' Only empty text is refused. Keys and values made only of spaces pass, and neither is
        ' trimmed.
        If Tb_Key.Text.Length = 0 Or Tb_Value.Text.Length = 0 Then
            MessageBox.Show(Main.Language.GetString2("MESSAGES", "ENTER_KEY_VALUE"), Main.Language.GetString2("MESSAGES", "ERROR"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Public ReadOnly Property GetKey As String
        Get
            Return Tb_Key.Text
        End Get
    End Property

    Public ReadOnly Property GetValue As String
        Get
            Return Tb_Value.Text
        End Get
    End Property


    Private Sub AddVariable_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Main.Language.GetBoolean("RIGHT_TO_LEFT") Then
            ' Only the two top-level panels are set here. Their child controls inherit RightToLeft
            ' from them.
            For Each ctrl As Control In Me.Controls
                ctrl.RightToLeft = Windows.Forms.RightToLeft.Yes
            Next
        End If

        ' If one lookup throws, that caption and those after it keep their designer text.
        Try
            Me.Text = Main.Language.GetString2("PLUGINS", "ADD_VARIABLE")
            LabelKey.Text = Main.Language.GetString2("PLUGINS", "KEY")
            LabelValue.Text = Main.Language.GetString2("PLUGINS", "VALUE")
            BtnCancel.Text = Main.Language.GetString2("COMMON", "CANCEL")
            BtnOk.Text = Main.Language.GetString2("COMMON", "OK")
        Catch ex As Exception

        End Try
    End Sub
End Class
