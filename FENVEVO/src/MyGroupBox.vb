''' <summary>
''' 枠線と見出しを指定の色で描く GroupBox。
''' </summary>
Public Class MyGroupBox
    Inherits System.Windows.Forms.GroupBox

    Public Property BorderColor As Color = Color.Gray
    Public Property TextBackColor As Color = SystemColors.Control
    Public Property TextForeColor As Color = SystemColors.ControlText

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim textSize As Size = TextRenderer.MeasureText(e.Graphics, Me.Text, Me.Font)
        ' The border's top edge sits at half the caption height, so the caption drawn from y 0
        ' straddles the line. A caption 16 pixels high puts the border at y 8.
        Dim top As Integer = textSize.Height \ 2
        e.Graphics.Clear(Me.BackColor)
        Using pen As New Pen(BorderColor)
            ' The minus-one sizes keep the right and bottom edges inside the control.
            e.Graphics.DrawRectangle(pen, 0, top, Me.Width - 1, Me.Height - top - 1)
        End Using
        If Me.Text <> "" Then
            Dim textRect As New Rectangle(6, 0, textSize.Width, textSize.Height)
            Using brush As New SolidBrush(TextBackColor)
                ' The fill hides the border line behind the caption before the text is drawn over
                ' it.
                e.Graphics.FillRectangle(brush, textRect)
            End Using
            TextRenderer.DrawText(e.Graphics, Me.Text, Me.Font, textRect, TextForeColor)
        End If
    End Sub
End Class
