''' <summary>
''' On load, fills the wait label with localized text and, for right-to-left languages, switches the
''' form's controls to right-to-left layout.
''' </summary>
Public Class ProgressDialog

    Private Sub ProgressDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelWait.Text = Main.Language.GetString2("OPTION", "PLEASE_WAIT")

        If Main.Language.GetBoolean("RIGHT_TO_LEFT") Then
            ' Me.Controls holds only the form's direct children, so nested controls are not
            ' visited by this loop.
            For Each Ctrl As Control In Me.Controls
                Ctrl.RightToLeft = Windows.Forms.RightToLeft.Yes
            Next
        End If
    End Sub
End Class
