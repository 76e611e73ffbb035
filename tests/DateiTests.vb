Imports System.Globalization

Public Class DateiTests

    ''' <summary>
    ''' With the invariant culture, sizes format with a dot, so the test does not depend on the
    ''' machine's locale.
    ''' </summary>
    Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
    End Sub

    <Fact>
    Sub ListeZeigtFortschrittUndVerschwindetMitLetzterZeile()
        Using Fenster As New Sender_Datei()
            ' 5242880 bytes is 5 × 1024 × 1024, shown as "5.0 MB", and a new row starts as
            ' "wartet".
            Dim Zeile = Fenster.Anreihen("Senden", "bild.png", 5242880)
            Assert.Equal({"Senden", "bild.png", "5.0 MB", "wartet"}, Zeile.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(Spalte) Spalte.Text))
            Assert.True(Fenster.Visible)
            Dim Flaeche = Screen.PrimaryScreen.WorkingArea
            ' The window is expected within 32 px of the bottom-right corner of the primary
            ' screen's working area.
            Assert.InRange(Fenster.Right, Flaeche.Right - 32, Flaeche.Right)
            Assert.InRange(Fenster.Bottom, Flaeche.Bottom - 32, Flaeche.Bottom)
            Dim Teil = Fenster.Anreihen("Senden", "teil.bin", 2048)
            ' 512 of 2048 bytes is expected to show as 25 %.
            Fenster.Weiter(Teil, 512)
            Assert.Equal("25 %", Teil.SubItems(3).Text)
            Dim Leer = Fenster.Anreihen("Senden", "leer.txt", 0)
            ' A zero-length file is expected to show 0 %.
            Fenster.Weiter(Leer, 0)
            Assert.Equal("0 %", Leer.SubItems(3).Text)
            Fenster.Entfernen(Zeile)
            Fenster.Entfernen(Teil)
            ' The window stays visible while any row remains and hides once the last row is
            ' removed.
            Assert.True(Fenster.Visible)
            Fenster.Entfernen(Leer)
            Assert.False(Fenster.Visible)
        End Using
    End Sub

    <Fact>
    Sub AbbruchGiltBisZurLetztenZeile()
        Using Fenster As New Sender_Datei()
            Dim Erste = Fenster.Anreihen("Senden", "a.bin", 100)
            Dim Zweite = Fenster.Anreihen("Senden", "b.bin", 100)
            Fenster.BtnAbbrechen.PerformClick()
            Assert.True(Fenster.DateiAbbruch)
            Fenster.Weiter(Erste, 10)
            ' Once cancelled, Weiter shows this text instead of a percentage, and DateiAbbruch
            ' stays set until the last row is removed.
            Assert.Equal("wird abgebrochen", Erste.SubItems(3).Text)
            Fenster.Entfernen(Erste)
            Assert.True(Fenster.DateiAbbruch)
            Fenster.Entfernen(Zweite)
            Assert.False(Fenster.DateiAbbruch)
        End Using
    End Sub
End Class
