<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sender_Anfrage
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sender_Anfrage))
        Me.LblFrage = New System.Windows.Forms.Label()
        Me.LblErklaerung = New System.Windows.Forms.Label()
        Me.BtnAnnehmen = New System.Windows.Forms.Button()
        Me.BtnAblehnen = New System.Windows.Forms.Button()
        Me.PicLogo = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblFrage
        '
        Me.LblFrage.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LblFrage.Location = New System.Drawing.Point(116, 10)
        Me.LblFrage.Name = "LblFrage"
        Me.LblFrage.Size = New System.Drawing.Size(491, 56)
        Me.LblFrage.TabIndex = 0
        Me.LblFrage.Text = "Der Support " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "möchte auf diesen Comput" &
    "er zugreifen."
        Me.LblFrage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblErklaerung
        '
        Me.LblErklaerung.Location = New System.Drawing.Point(116, 76)
        Me.LblErklaerung.Name = "LblErklaerung"
        Me.LblErklaerung.Size = New System.Drawing.Size(498, 30)
        Me.LblErklaerung.TabIndex = 1
        Me.LblErklaerung.Text = "Der Bildschirminhalt wird übertragen, Maus und Tastatur können ferngesteuert werd" &
    "en."
        Me.LblErklaerung.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnAnnehmen
        '
        Me.BtnAnnehmen.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.BtnAnnehmen.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.BtnAnnehmen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAnnehmen.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.BtnAnnehmen.ForeColor = System.Drawing.Color.White
        Me.BtnAnnehmen.Location = New System.Drawing.Point(14, 125)
        Me.BtnAnnehmen.Name = "BtnAnnehmen"
        Me.BtnAnnehmen.Size = New System.Drawing.Size(342, 64)
        Me.BtnAnnehmen.TabIndex = 2
        Me.BtnAnnehmen.Text = "Annehmen"
        Me.BtnAnnehmen.UseVisualStyleBackColor = False
        '
        'BtnAblehnen
        '
        Me.BtnAblehnen.BackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.BtnAblehnen.DialogResult = System.Windows.Forms.DialogResult.No
        Me.BtnAblehnen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAblehnen.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.BtnAblehnen.ForeColor = System.Drawing.Color.White
        Me.BtnAblehnen.Location = New System.Drawing.Point(375, 125)
        Me.BtnAblehnen.Name = "BtnAblehnen"
        Me.BtnAblehnen.Size = New System.Drawing.Size(232, 64)
        Me.BtnAblehnen.TabIndex = 3
        Me.BtnAblehnen.Text = "Ablehnen"
        Me.BtnAblehnen.UseVisualStyleBackColor = False
        '
        'PicLogo
        '
        Me.PicLogo.Image = My.Resources.Resources.BoRemoteLogoGross
        Me.PicLogo.Location = New System.Drawing.Point(14, 10)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(96, 96)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicLogo.TabIndex = 4
        Me.PicLogo.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Silver
        Me.LinkLabel1.Location = New System.Drawing.Point(415, 10)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(192, 15)
        Me.LinkLabel1.TabIndex = 9
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Support- und Datenschutzhinweise"
        '
        'Sender_Anfrage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(626, 206)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.PicLogo)
        Me.Controls.Add(Me.LblFrage)
        Me.Controls.Add(Me.LblErklaerung)
        Me.Controls.Add(Me.BtnAnnehmen)
        Me.Controls.Add(Me.BtnAblehnen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Sender_Anfrage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BoRemote Quicksupport"
        Me.TopMost = True
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblFrage As Windows.Forms.Label
    Friend WithEvents LblErklaerung As Windows.Forms.Label
    Friend WithEvents BtnAnnehmen As Windows.Forms.Button
    Friend WithEvents BtnAblehnen As Windows.Forms.Button
    Friend WithEvents PicLogo As Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As Windows.Forms.LinkLabel
End Class
