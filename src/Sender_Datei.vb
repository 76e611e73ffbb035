' Small window that lists file transfers with their progress and opens in the lower-right corner
' of the primary screen's working area, staying topmost without taking focus. Anreihen adds a row,
' keeps transferred and total bytes in its Tag, and shows the window. Weiter adds bytes to that
' count. Entfernen removes the row and hides the window once the list is empty. Weiter relies on a
' row from Anreihen, because it casts the Tag to Long().
Imports System.ComponentModel

Public Class Sender_Datei

    ''' <summary>
    ''' One flag for the whole list, set by the cancel button and cleared only when the last row is
    ''' removed.
    ''' </summary>
    Public DateiAbbruch As Boolean

    Private Sub Sender_Datei_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Monitor As Rectangle = Screen.PrimaryScreen.WorkingArea
        Location = New Point(Monitor.Right - Width - 16, Monitor.Bottom - Height - 16)
    End Sub

    Public Function Anreihen(richtung As String, beschreibung As String, groesse As Long) As ListViewItem
        Dim Zeile As ListViewItem = Liste.Items.Add(richtung)
        Zeile.SubItems.Add(beschreibung)
        ' 1024 ^ 2 gives a Double, so 5,242,880 bytes shows as "5.0 MB".
        Zeile.SubItems.Add($"{groesse / 1024 ^ 2:N1} MB")
        Zeile.SubItems.Add("wartet")
        Zeile.Tag = New Long() {0L, groesse}
        Show()
        Return Zeile
    End Function

    Public Sub Weiter(zeile As ListViewItem, bytes As Integer)
        Dim Werte As Long() = CType(zeile.Tag, Long())
        Werte(0) += bytes
        ' Integer division, so 512 of 2048 bytes gives "25 %". Math.Max keeps a zero-byte file
        ' from dividing by zero.
        Dim Prozent As String = If(DateiAbbruch, "wird abgebrochen", $"{Werte(0) * 100 \ Math.Max(1, Werte(1))} %")
        ' The text is set only when it changes, so unchanged progress causes no redraw.
        If zeile.SubItems(3).Text <> Prozent Then zeile.SubItems(3).Text = Prozent
    End Sub

    Public Sub Entfernen(zeile As ListViewItem)
        zeile.Remove()
        If Liste.Items.Count = 0 Then
            Hide()
            DateiAbbruch = False
        End If
    End Sub

    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        DateiAbbruch = True
    End Sub

    Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim p = MyBase.CreateParams
            p.ExStyle = p.ExStyle Or &H8 Or &H8000000 'WS_EX_TOPMOST, WS_EX_NOACTIVATE
            Return p
        End Get
    End Property
End Class
