' Plays the part of the remote-support program that calls both dialogs:
' asks for access, then sends the files named on the command line.
Module Beispiel

    <STAThread>
    Sub Main(args As String())
        Dim Antwort As DialogResult = New Sender_Anfrage().ShowDialog()
        Console.WriteLine(Antwort.ToString())
        If Antwort <> DialogResult.Yes Then Return
        Dim Fenster As New Sender_Datei()
        Dim Zeilen = args.Select(Function(Datei) Fenster.Anreihen("Senden", IO.Path.GetFileName(Datei), New IO.FileInfo(Datei).Length)).ToArray()
        Dim Puffer(65535) As Byte
        For i = 0 To args.Length - 1
            Using Strom = IO.File.OpenRead(args(i))
                Dim Gelesen As Integer
                Do
                    Application.DoEvents()
                    Gelesen = Strom.Read(Puffer, 0, Puffer.Length)
                    Fenster.Weiter(Zeilen(i), Gelesen)
                Loop Until Gelesen = 0 OrElse Fenster.DateiAbbruch
            End Using
            Console.WriteLine(String.Join(vbTab, Zeilen(i).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(Spalte) Spalte.Text)))
            Fenster.Entfernen(Zeilen(i))
        Next
    End Sub
End Module
