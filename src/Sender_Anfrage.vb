''' <summary>
''' Form with a logo and two custom-drawn rounded buttons. Load falls back to the form's own icon
''' when no logo image is set, and one Paint handler draws both buttons, lightening the fill while
''' the cursor is over the button being painted.
''' </summary>
Public Class Sender_Anfrage

    Private Sub Sender_Anfrage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If PicLogo.Image Is Nothing Then PicLogo.Image = Icon.ToBitmap()
    End Sub

    Private Sub Knopf_Paint(sender As Object, e As PaintEventArgs) Handles BtnAblehnen.Paint, BtnAnnehmen.Paint
        Dim Knopf = CType(sender, Button)
        ' Clearing with the form's back colour makes the corners outside the rounded shape blend
        ' into the form.
        e.Graphics.Clear(BackColor)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' MousePosition is in screen coordinates, so it is converted to the button's client
        ' coordinates before the hover check.
        Using Pinsel As New SolidBrush(If(Knopf.ClientRectangle.Contains(Knopf.PointToClient(MousePosition)), ControlPaint.Light(Knopf.BackColor, 0.3F), Knopf.BackColor))
            e.Graphics.FillRoundedRectangle(Pinsel, New Rectangle(0, 0, Knopf.Width - 1, Knopf.Height - 1), New Size(12, 12))
        End Using
        TextRenderer.DrawText(e.Graphics, Knopf.Text, Knopf.Font, Knopf.ClientRectangle, Knopf.ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

End Class
