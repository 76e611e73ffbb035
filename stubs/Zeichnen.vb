' Stand-in for Graphics.FillRoundedRectangle of newer .NET, which net48 lacks:
' fills the rectangle with each corner rounded by an arc of the given corner size.
Friend Module Zeichnen

    <Runtime.CompilerServices.Extension>
    Friend Sub FillRoundedRectangle(grafik As Graphics, pinsel As Brush, rechteck As Rectangle, ecke As Size)
        Using Pfad As New Drawing2D.GraphicsPath()
            Pfad.AddArc(rechteck.Left, rechteck.Top, ecke.Width, ecke.Height, 180, 90)
            Pfad.AddArc(rechteck.Right - ecke.Width, rechteck.Top, ecke.Width, ecke.Height, 270, 90)
            Pfad.AddArc(rechteck.Right - ecke.Width, rechteck.Bottom - ecke.Height, ecke.Width, ecke.Height, 0, 90)
            Pfad.AddArc(rechteck.Left, rechteck.Bottom - ecke.Height, ecke.Width, ecke.Height, 90, 90)
            Pfad.CloseFigure()
            grafik.FillPath(pinsel, Pfad)
        End Using
    End Sub
End Module
