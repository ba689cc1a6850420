<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.essen = New System.Windows.Forms.Button
        Me.schule = New System.Windows.Forms.Button
        Me.simpsons = New System.Windows.Forms.Button
        Me.diät = New System.Windows.Forms.Button
        Me.sport = New System.Windows.Forms.Button
        Me.schwänzen = New System.Windows.Forms.Button
        Me.charmed = New System.Windows.Forms.Button
        Me.sims = New System.Windows.Forms.Button
        Me.lernen = New System.Windows.Forms.Button
        Me.gewicht = New System.Windows.Forms.ProgressBar
        Me.laune = New System.Windows.Forms.ProgressBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.SpielToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.klo = New System.Windows.Forms.Button
        Me.baden = New System.Windows.Forms.Button
        Me.zähne = New System.Windows.Forms.Button
        Me.schlafen = New System.Windows.Forms.Button
        Me.aufwachen = New System.Windows.Forms.Button
        Me.aufgaben = New System.Windows.Forms.Button
        Me.malen = New System.Windows.Forms.Button
        Me.waage = New System.Windows.Forms.Button
        Me.spiegel = New System.Windows.Forms.Button
        Me.chatten = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'essen
        '
        Me.essen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.essen.Location = New System.Drawing.Point(12, 34)
        Me.essen.Name = "essen"
        Me.essen.Size = New System.Drawing.Size(138, 65)
        Me.essen.TabIndex = 0
        Me.essen.Text = "Essen"
        Me.essen.UseVisualStyleBackColor = True
        '
        'schule
        '
        Me.schule.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schule.Location = New System.Drawing.Point(156, 34)
        Me.schule.Name = "schule"
        Me.schule.Size = New System.Drawing.Size(138, 65)
        Me.schule.TabIndex = 1
        Me.schule.Text = "zur Schule gehen"
        Me.schule.UseVisualStyleBackColor = True
        '
        'simpsons
        '
        Me.simpsons.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.simpsons.Image = CType(resources.GetObject("simpsons.Image"), System.Drawing.Image)
        Me.simpsons.Location = New System.Drawing.Point(300, 34)
        Me.simpsons.Name = "simpsons"
        Me.simpsons.Size = New System.Drawing.Size(138, 65)
        Me.simpsons.TabIndex = 2
        Me.simpsons.Text = "Simpsons ansehen"
        Me.simpsons.UseVisualStyleBackColor = True
        '
        'diät
        '
        Me.diät.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.diät.Location = New System.Drawing.Point(12, 105)
        Me.diät.Name = "diät"
        Me.diät.Size = New System.Drawing.Size(138, 65)
        Me.diät.TabIndex = 3
        Me.diät.Text = "Diät machen"
        Me.diät.UseVisualStyleBackColor = True
        '
        'sport
        '
        Me.sport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sport.Location = New System.Drawing.Point(12, 176)
        Me.sport.Name = "sport"
        Me.sport.Size = New System.Drawing.Size(138, 65)
        Me.sport.TabIndex = 4
        Me.sport.Text = "Sport machen"
        Me.sport.UseVisualStyleBackColor = True
        '
        'schwänzen
        '
        Me.schwänzen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schwänzen.Location = New System.Drawing.Point(156, 247)
        Me.schwänzen.Name = "schwänzen"
        Me.schwänzen.Size = New System.Drawing.Size(138, 65)
        Me.schwänzen.TabIndex = 5
        Me.schwänzen.Text = "Schwänzen"
        Me.schwänzen.UseVisualStyleBackColor = True
        '
        'charmed
        '
        Me.charmed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.charmed.Location = New System.Drawing.Point(300, 105)
        Me.charmed.Name = "charmed"
        Me.charmed.Size = New System.Drawing.Size(138, 65)
        Me.charmed.TabIndex = 6
        Me.charmed.Text = "Charmed ansehen"
        Me.charmed.UseVisualStyleBackColor = True
        '
        'sims
        '
        Me.sims.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sims.Location = New System.Drawing.Point(300, 176)
        Me.sims.Name = "sims"
        Me.sims.Size = New System.Drawing.Size(138, 65)
        Me.sims.TabIndex = 7
        Me.sims.Text = "Sims 2 spielen"
        Me.sims.UseVisualStyleBackColor = True
        '
        'lernen
        '
        Me.lernen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lernen.Location = New System.Drawing.Point(156, 105)
        Me.lernen.Name = "lernen"
        Me.lernen.Size = New System.Drawing.Size(138, 65)
        Me.lernen.TabIndex = 8
        Me.lernen.Text = "lernen"
        Me.lernen.UseVisualStyleBackColor = True
        '
        'gewicht
        '
        Me.gewicht.Location = New System.Drawing.Point(16, 482)
        Me.gewicht.Name = "gewicht"
        Me.gewicht.Size = New System.Drawing.Size(981, 26)
        Me.gewicht.TabIndex = 9
        Me.gewicht.Value = 50
        '
        'laune
        '
        Me.laune.Location = New System.Drawing.Point(16, 408)
        Me.laune.Name = "laune"
        Me.laune.Size = New System.Drawing.Size(981, 26)
        Me.laune.TabIndex = 10
        Me.laune.Value = 50
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 369)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 20)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Aktuelle Laune:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 449)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Aktuelles Gewicht:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpielToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(1009, 24)
        Me.MenuStrip1.TabIndex = 15
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SpielToolStripMenuItem
        '
        Me.SpielToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem, Me.ToolStripMenuItem1, Me.SpeichernToolStripMenuItem, Me.LadenToolStripMenuItem, Me.DruckenToolStripMenuItem})
        Me.SpielToolStripMenuItem.Name = "SpielToolStripMenuItem"
        Me.SpielToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.SpielToolStripMenuItem.Text = "Spiel"
        '
        'NeuToolStripMenuItem
        '
        Me.NeuToolStripMenuItem.AutoToolTip = True
        Me.NeuToolStripMenuItem.Image = CType(resources.GetObject("NeuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NeuToolStripMenuItem.Name = "NeuToolStripMenuItem"
        Me.NeuToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.NeuToolStripMenuItem.Text = "Neu"
        Me.NeuToolStripMenuItem.ToolTipText = "Startet ein neues Spiel"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(201, 6)
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.AutoToolTip = True
        Me.SpeichernToolStripMenuItem.Image = CType(resources.GetObject("SpeichernToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.SpeichernToolStripMenuItem.Text = "Speichern"
        Me.SpeichernToolStripMenuItem.ToolTipText = "Speichert das Spiel"
        '
        'LadenToolStripMenuItem
        '
        Me.LadenToolStripMenuItem.AutoToolTip = True
        Me.LadenToolStripMenuItem.Image = CType(resources.GetObject("LadenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LadenToolStripMenuItem.Name = "LadenToolStripMenuItem"
        Me.LadenToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.LadenToolStripMenuItem.Text = "Laden"
        Me.LadenToolStripMenuItem.ToolTipText = "Lädt ein bereits gespeichertes Spiel"
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.AutoToolTip = True
        Me.DruckenToolStripMenuItem.Image = CType(resources.GetObject("DruckenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.DruckenToolStripMenuItem.Text = "Versionsnummer drucken"
        Me.DruckenToolStripMenuItem.ToolTipText = "Druckt die Versionsnummer"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "MegaPoky XXL Speicherungen(*.mpsav)|*.mpsav"
        '
        'OpenFileDialog1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'klo
        '
        Me.klo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klo.Location = New System.Drawing.Point(444, 34)
        Me.klo.Name = "klo"
        Me.klo.Size = New System.Drawing.Size(138, 65)
        Me.klo.TabIndex = 17
        Me.klo.Text = "Aufs Klo gehen"
        Me.klo.UseVisualStyleBackColor = True
        '
        'baden
        '
        Me.baden.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baden.Location = New System.Drawing.Point(444, 105)
        Me.baden.Name = "baden"
        Me.baden.Size = New System.Drawing.Size(138, 65)
        Me.baden.TabIndex = 18
        Me.baden.Text = "Ein Bad nehmen"
        Me.baden.UseVisualStyleBackColor = True
        '
        'zähne
        '
        Me.zähne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zähne.Location = New System.Drawing.Point(444, 247)
        Me.zähne.Name = "zähne"
        Me.zähne.Size = New System.Drawing.Size(138, 65)
        Me.zähne.TabIndex = 19
        Me.zähne.Text = "Zähneputzen"
        '
        'schlafen
        '
        Me.schlafen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schlafen.Location = New System.Drawing.Point(592, 105)
        Me.schlafen.Name = "schlafen"
        Me.schlafen.Size = New System.Drawing.Size(138, 65)
        Me.schlafen.TabIndex = 20
        Me.schlafen.Text = "Schlafen gehen"
        '
        'aufwachen
        '
        Me.aufwachen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aufwachen.Location = New System.Drawing.Point(592, 176)
        Me.aufwachen.Name = "aufwachen"
        Me.aufwachen.Size = New System.Drawing.Size(138, 65)
        Me.aufwachen.TabIndex = 21
        Me.aufwachen.Text = "Aufwachen"
        '
        'aufgaben
        '
        Me.aufgaben.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aufgaben.Location = New System.Drawing.Point(156, 176)
        Me.aufgaben.Name = "aufgaben"
        Me.aufgaben.Size = New System.Drawing.Size(138, 65)
        Me.aufgaben.TabIndex = 22
        Me.aufgaben.Text = "Aufgaben machen"
        '
        'malen
        '
        Me.malen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.malen.Image = CType(resources.GetObject("malen.Image"), System.Drawing.Image)
        Me.malen.Location = New System.Drawing.Point(300, 318)
        Me.malen.Name = "malen"
        Me.malen.Size = New System.Drawing.Size(138, 65)
        Me.malen.TabIndex = 23
        Me.malen.Text = "Malen"
        '
        'waage
        '
        Me.waage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.waage.Location = New System.Drawing.Point(592, 34)
        Me.waage.Name = "waage"
        Me.waage.Size = New System.Drawing.Size(138, 65)
        Me.waage.TabIndex = 24
        Me.waage.Text = "Auf Waage stellen"
        '
        'spiegel
        '
        Me.spiegel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spiegel.Location = New System.Drawing.Point(444, 176)
        Me.spiegel.Name = "spiegel"
        Me.spiegel.Size = New System.Drawing.Size(138, 65)
        Me.spiegel.TabIndex = 25
        Me.spiegel.Text = "In Spiegel sehen"
        '
        'chatten
        '
        Me.chatten.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chatten.Location = New System.Drawing.Point(300, 247)
        Me.chatten.Name = "chatten"
        Me.chatten.Size = New System.Drawing.Size(138, 65)
        Me.chatten.TabIndex = 26
        Me.chatten.Text = "Chatten"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(736, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(273, 232)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 27
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(736, 34)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(273, 232)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 28
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(736, 34)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(273, 232)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 29
        Me.PictureBox3.TabStop = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1009, 523)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.chatten)
        Me.Controls.Add(Me.spiegel)
        Me.Controls.Add(Me.waage)
        Me.Controls.Add(Me.malen)
        Me.Controls.Add(Me.aufgaben)
        Me.Controls.Add(Me.aufwachen)
        Me.Controls.Add(Me.schlafen)
        Me.Controls.Add(Me.zähne)
        Me.Controls.Add(Me.baden)
        Me.Controls.Add(Me.klo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.laune)
        Me.Controls.Add(Me.gewicht)
        Me.Controls.Add(Me.lernen)
        Me.Controls.Add(Me.sims)
        Me.Controls.Add(Me.charmed)
        Me.Controls.Add(Me.schwänzen)
        Me.Controls.Add(Me.sport)
        Me.Controls.Add(Me.diät)
        Me.Controls.Add(Me.simpsons)
        Me.Controls.Add(Me.schule)
        Me.Controls.Add(Me.essen)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.PanNW
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MegaPoky XXL"
        Me.TransparencyKey = System.Drawing.Color.LightPink
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents essen As System.Windows.Forms.Button
    Friend WithEvents schule As System.Windows.Forms.Button
    Friend WithEvents simpsons As System.Windows.Forms.Button
    Friend WithEvents diät As System.Windows.Forms.Button
    Friend WithEvents sport As System.Windows.Forms.Button
    Friend WithEvents schwänzen As System.Windows.Forms.Button
    Friend WithEvents charmed As System.Windows.Forms.Button
    Friend WithEvents sims As System.Windows.Forms.Button
    Friend WithEvents lernen As System.Windows.Forms.Button
    Friend WithEvents gewicht As System.Windows.Forms.ProgressBar
    Friend WithEvents laune As System.Windows.Forms.ProgressBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SpielToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LadenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents klo As System.Windows.Forms.Button
    Friend WithEvents baden As System.Windows.Forms.Button
    Friend WithEvents zähne As System.Windows.Forms.Button
    Friend WithEvents schlafen As System.Windows.Forms.Button
    Friend WithEvents aufwachen As System.Windows.Forms.Button
    Friend WithEvents aufgaben As System.Windows.Forms.Button
    Friend WithEvents malen As System.Windows.Forms.Button
    Friend WithEvents waage As System.Windows.Forms.Button
    Friend WithEvents spiegel As System.Windows.Forms.Button
    Friend WithEvents chatten As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

End Class
