<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Sender_Datei
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Liste = New Windows.Forms.ListView()
        Me.SpalteRichtung = CType(New Windows.Forms.ColumnHeader(), Windows.Forms.ColumnHeader)
        Me.SpalteDateien = CType(New Windows.Forms.ColumnHeader(), Windows.Forms.ColumnHeader)
        Me.SpalteGroesse = CType(New Windows.Forms.ColumnHeader(), Windows.Forms.ColumnHeader)
        Me.SpalteFortschritt = CType(New Windows.Forms.ColumnHeader(), Windows.Forms.ColumnHeader)
        Me.BtnAbbrechen = New Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Liste
        '
        Me.Liste.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        Me.Liste.Columns.AddRange(New Windows.Forms.ColumnHeader() {Me.SpalteRichtung, Me.SpalteDateien, Me.SpalteGroesse, Me.SpalteFortschritt})
        Me.Liste.FullRowSelect = True
        Me.Liste.HeaderStyle = Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.Liste.Location = New System.Drawing.Point(12, 12)
        Me.Liste.Name = "Liste"
        Me.Liste.Size = New System.Drawing.Size(536, 130)
        Me.Liste.TabIndex = 0
        Me.Liste.UseCompatibleStateImageBehavior = False
        Me.Liste.View = Windows.Forms.View.Details
        '
        'SpalteRichtung
        '
        Me.SpalteRichtung.Text = "Richtung"
        Me.SpalteRichtung.Width = 110
        '
        'SpalteDateien
        '
        Me.SpalteDateien.Text = "Dateien"
        Me.SpalteDateien.Width = 230
        '
        'SpalteGroesse
        '
        Me.SpalteGroesse.Text = "Größe"
        Me.SpalteGroesse.TextAlign = Windows.Forms.HorizontalAlignment.Right
        Me.SpalteGroesse.Width = 80
        '
        'SpalteFortschritt
        '
        Me.SpalteFortschritt.Text = "Fortschritt"
        Me.SpalteFortschritt.Width = 110
        '
        'BtnAbbrechen
        '
        Me.BtnAbbrechen.Location = New System.Drawing.Point(428, 150)
        Me.BtnAbbrechen.Name = "BtnAbbrechen"
        Me.BtnAbbrechen.Size = New System.Drawing.Size(120, 28)
        Me.BtnAbbrechen.TabIndex = 1
        Me.BtnAbbrechen.Text = "Alle abbrechen"
        Me.BtnAbbrechen.UseVisualStyleBackColor = True
        '
        'Sender_Datei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(560, 190)
        Me.ControlBox = False
        Me.Controls.Add(Me.Liste)
        Me.Controls.Add(Me.BtnAbbrechen)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Sender_Datei"
        Me.ShowInTaskbar = False
        Me.StartPosition = Windows.Forms.FormStartPosition.Manual
        Me.Text = "BoRemote Dateiübertragung"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Liste As Windows.Forms.ListView
    Friend WithEvents SpalteRichtung As Windows.Forms.ColumnHeader
    Friend WithEvents SpalteDateien As Windows.Forms.ColumnHeader
    Friend WithEvents SpalteGroesse As Windows.Forms.ColumnHeader
    Friend WithEvents SpalteFortschritt As Windows.Forms.ColumnHeader
    Friend WithEvents BtnAbbrechen As Windows.Forms.Button
End Class
