' Mono's Windows Forms fails when two test classes make forms at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class AnfrageTests

    ''' <summary>
    ''' Clicks the chosen button as soon as the form is shown, so ShowDialog returns that button's
    ''' DialogResult without any user input; it also checks that the logo image got loaded.
    ''' </summary>
    Private Function Antwort(klick As Func(Of Sender_Anfrage, Button)) As DialogResult
        Using Anfrage As New Sender_Anfrage()
            ' Shown fires only after ShowDialog has started its modal loop, so the click happens
            ' inside that loop and closes the dialog.
            AddHandler Anfrage.Shown, Sub() klick(Anfrage).PerformClick()
            Dim Ergebnis = Anfrage.ShowDialog()
            Assert.NotNull(Anfrage.PicLogo.Image)
            Return Ergebnis
        End Using
    End Function

    <Fact>
    Sub KnoepfeAntwortenJaOderNein()
        Assert.Equal(DialogResult.Yes, Antwort(Function(Anfrage) Anfrage.BtnAnnehmen))
        Assert.Equal(DialogResult.No, Antwort(Function(Anfrage) Anfrage.BtnAblehnen))
    End Sub

    <Fact>
    Sub KnopfIstGerundet()
        Using Anfrage As New Sender_Anfrage(), Bild As New Bitmap(Anfrage.BtnAnnehmen.Width, Anfrage.BtnAnnehmen.Height)
            Anfrage.Show()
            Anfrage.BtnAnnehmen.DrawToBitmap(Bild, New Rectangle(Point.Empty, Bild.Size))
            ' The test expects the corner pixel to show the form's background, and a pixel 10 px
            ' in at half height to be painted by the button.
            Assert.Equal(Anfrage.BackColor.ToArgb(), Bild.GetPixel(0, 0).ToArgb())
            Assert.NotEqual(Anfrage.BackColor.ToArgb(), Bild.GetPixel(10, Bild.Height \ 2).ToArgb())
        End Using
    End Sub
End Class
