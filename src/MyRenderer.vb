Imports Microsoft.VisualBasic
Imports System.Drawing
Imports System.Windows.Forms

Public Class MyRenderer
    Inherits ToolStripProfessionalRenderer

    Protected Overrides Sub OnRenderSeparator(ByVal e As ToolStripSeparatorRenderEventArgs) ' Preparing to render 
        ' Vertical separators and other item types keep the default rendering.
        If e.Vertical OrElse Not (TypeOf e.Item Is ToolStripSeparator) Then
            MyBase.OnRenderSeparator(e)
            Return
        End If

        ' Coordinates are relative to the item, so the rectangle starts at the origin.
        Dim r As New Rectangle(Point.Empty, e.Item.Size) ' Creating a rectangle to specify the rendering area 
        Dim backBrush As Brush = New SolidBrush(Color.FromArgb(234, 240, 255)) ' Creating a brush of the needed color 
        e.Graphics.FillRectangle(backBrush, r) ' Rendering the background of the separator 

        Dim lineBrush As Brush = New SolidBrush(Color.FromArgb(190, 195, 203)) ' Creating a brush for the separator line 
        ' Height 7 gives 7 - 3.5 - 1 = 2.5, which CInt rounds to even, giving 2.
        Dim y As Integer = CInt(r.Bottom - r.Height / 2 - 1) ' Calculating the y coordinate 
        Dim [begin] As Integer = r.Left + 25 ' Calculating the left margin 
        Dim [end] As Integer = r.Right - 3 ' Calculating the right margin 
        Using pen As New Pen(lineBrush)
            e.Graphics.DrawLine(pen, [begin], y, [end], y) ' Drawing the line 
        End Using
        ' The brushes are released at once, not left to finalization.
        backBrush.Dispose()
        lineBrush.Dispose()
    End Sub
End Class
