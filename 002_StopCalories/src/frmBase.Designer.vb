<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBase
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBase))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.mnuFich = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuQuit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOutil = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEnregistre = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEcrire = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAide = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuWeb = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuAAide = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAprpos = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.lblSport = New System.Windows.Forms.ToolStripLabel
        Me.cmbSport = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tbHelp = New System.Windows.Forms.ToolStripButton
        Me.tbQuit = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tbWeb = New System.Windows.Forms.ToolStripLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.stbSport = New System.Windows.Forms.ToolStripStatusLabel
        Me.stbCalorie = New System.Windows.Forms.ToolStripStatusLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdbF = New System.Windows.Forms.RadioButton
        Me.rdbH = New System.Windows.Forms.RadioButton
        Me.lblCalorie = New System.Windows.Forms.Label
        Me.lblVitesse = New System.Windows.Forms.Label
        Me.numVitesse = New System.Windows.Forms.NumericUpDown
        Me.lblResultat = New System.Windows.Forms.Label
        Me.lblPoids = New System.Windows.Forms.Label
        Me.numPoids = New System.Windows.Forms.NumericUpDown
        Me.lblDurée = New System.Windows.Forms.Label
        Me.numDurée = New System.Windows.Forms.NumericUpDown
        Me.CalcCan = New System.Windows.Forms.Button
        Me.btnCalcul = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        Me.Photo = New System.Windows.Forms.PictureBox
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numVitesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPoids, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDurée, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Photo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFich, Me.mnuOutil, Me.mnuAide})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(402, 24)
        Me.MenuStrip.TabIndex = 8
        Me.MenuStrip.Text = "MenuStrip"
        '
        'mnuFich
        '
        Me.mnuFich.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuQuit})
        Me.mnuFich.Name = "mnuFich"
        Me.mnuFich.Size = New System.Drawing.Size(50, 20)
        Me.mnuFich.Text = "&Fichier"
        '
        'mnuQuit
        '
        Me.mnuQuit.Image = CType(resources.GetObject("mnuQuit.Image"), System.Drawing.Image)
        Me.mnuQuit.Name = "mnuQuit"
        Me.mnuQuit.Size = New System.Drawing.Size(119, 22)
        Me.mnuQuit.Text = "&Quitter"
        '
        'mnuOutil
        '
        Me.mnuOutil.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEnregistre, Me.mnuEcrire})
        Me.mnuOutil.Name = "mnuOutil"
        Me.mnuOutil.Size = New System.Drawing.Size(46, 20)
        Me.mnuOutil.Text = "Outils"
        '
        'mnuEnregistre
        '
        Me.mnuEnregistre.Image = CType(resources.GetObject("mnuEnregistre.Image"), System.Drawing.Image)
        Me.mnuEnregistre.Name = "mnuEnregistre"
        Me.mnuEnregistre.Size = New System.Drawing.Size(160, 22)
        Me.mnuEnregistre.Text = "S'enregistrer"
        '
        'mnuEcrire
        '
        Me.mnuEcrire.Image = CType(resources.GetObject("mnuEcrire.Image"), System.Drawing.Image)
        Me.mnuEcrire.Name = "mnuEcrire"
        Me.mnuEcrire.Size = New System.Drawing.Size(160, 22)
        Me.mnuEcrire.Text = "Ecrire à l'auteur"
        '
        'mnuAide
        '
        Me.mnuAide.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuWeb, Me.toolStripSeparator13, Me.mnuAAide, Me.mnuAprpos})
        Me.mnuAide.Name = "mnuAide"
        Me.mnuAide.Size = New System.Drawing.Size(24, 20)
        Me.mnuAide.Text = "?"
        '
        'mnuWeb
        '
        Me.mnuWeb.Name = "mnuWeb"
        Me.mnuWeb.Size = New System.Drawing.Size(177, 22)
        Me.mnuWeb.Text = "DraleLin sur le Web"
        '
        'toolStripSeparator13
        '
        Me.toolStripSeparator13.Name = "toolStripSeparator13"
        Me.toolStripSeparator13.Size = New System.Drawing.Size(174, 6)
        '
        'mnuAAide
        '
        Me.mnuAAide.Image = CType(resources.GetObject("mnuAAide.Image"), System.Drawing.Image)
        Me.mnuAAide.Name = "mnuAAide"
        Me.mnuAAide.Size = New System.Drawing.Size(177, 22)
        Me.mnuAAide.Text = "Aide"
        '
        'mnuAprpos
        '
        Me.mnuAprpos.Name = "mnuAprpos"
        Me.mnuAprpos.Size = New System.Drawing.Size(177, 22)
        Me.mnuAprpos.Text = "À &propos de..."
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblSport, Me.cmbSport, Me.ToolStripSeparator2, Me.tbHelp, Me.tbQuit, Me.toolStripSeparator1, Me.tbWeb})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(402, 25)
        Me.ToolStrip.TabIndex = 9
        Me.ToolStrip.Text = "ToolStrip1"
        '
        'lblSport
        '
        Me.lblSport.AutoSize = False
        Me.lblSport.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblSport.Name = "lblSport"
        Me.lblSport.Size = New System.Drawing.Size(50, 22)
        Me.lblSport.Text = "Actiitée :"
        '
        'cmbSport
        '
        Me.cmbSport.Name = "cmbSport"
        Me.cmbSport.Size = New System.Drawing.Size(151, 25)
        Me.cmbSport.Sorted = True
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tbHelp
        '
        Me.tbHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbHelp.Image = CType(resources.GetObject("tbHelp.Image"), System.Drawing.Image)
        Me.tbHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbHelp.Name = "tbHelp"
        Me.tbHelp.Size = New System.Drawing.Size(23, 22)
        Me.tbHelp.Text = "&?"
        '
        'tbQuit
        '
        Me.tbQuit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbQuit.Image = CType(resources.GetObject("tbQuit.Image"), System.Drawing.Image)
        Me.tbQuit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbQuit.Name = "tbQuit"
        Me.tbQuit.Size = New System.Drawing.Size(23, 22)
        Me.tbQuit.Text = "Quitter"
        Me.tbQuit.ToolTipText = "Quitter"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tbWeb
        '
        Me.tbWeb.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.tbWeb.Name = "tbWeb"
        Me.tbWeb.Size = New System.Drawing.Size(45, 22)
        Me.tbWeb.Text = "DraleLin"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stbSport, Me.stbCalorie})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 316)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(402, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'stbSport
        '
        Me.stbSport.AutoSize = False
        Me.stbSport.Name = "stbSport"
        Me.stbSport.Size = New System.Drawing.Size(111, 17)
        Me.stbSport.Text = "Sport"
        Me.stbSport.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stbCalorie
        '
        Me.stbCalorie.AutoSize = False
        Me.stbCalorie.Image = CType(resources.GetObject("stbCalorie.Image"), System.Drawing.Image)
        Me.stbCalorie.Name = "stbCalorie"
        Me.stbCalorie.Size = New System.Drawing.Size(111, 17)
        Me.stbCalorie.Text = "Calories"
        Me.stbCalorie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdbF)
        Me.GroupBox1.Controls.Add(Me.rdbH)
        Me.GroupBox1.Controls.Add(Me.lblCalorie)
        Me.GroupBox1.Controls.Add(Me.lblVitesse)
        Me.GroupBox1.Controls.Add(Me.numVitesse)
        Me.GroupBox1.Controls.Add(Me.lblResultat)
        Me.GroupBox1.Controls.Add(Me.lblPoids)
        Me.GroupBox1.Controls.Add(Me.numPoids)
        Me.GroupBox1.Controls.Add(Me.lblDurée)
        Me.GroupBox1.Controls.Add(Me.numDurée)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(208, 232)
        Me.GroupBox1.TabIndex = 70
        Me.GroupBox1.TabStop = False
        '
        'rdbF
        '
        Me.rdbF.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdbF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdbF.Location = New System.Drawing.Point(94, 16)
        Me.rdbF.Name = "rdbF"
        Me.rdbF.Size = New System.Drawing.Size(108, 17)
        Me.rdbF.TabIndex = 82
        Me.rdbF.Text = "Femme"
        Me.rdbF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdbH
        '
        Me.rdbH.AutoSize = True
        Me.rdbH.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rdbH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rdbH.Location = New System.Drawing.Point(8, 16)
        Me.rdbH.Name = "rdbH"
        Me.rdbH.Size = New System.Drawing.Size(66, 17)
        Me.rdbH.TabIndex = 81
        Me.rdbH.Text = "Homme"
        '
        'lblCalorie
        '
        Me.lblCalorie.AutoSize = True
        Me.lblCalorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalorie.ForeColor = System.Drawing.Color.Maroon
        Me.lblCalorie.Location = New System.Drawing.Point(8, 168)
        Me.lblCalorie.Name = "lblCalorie"
        Me.lblCalorie.Size = New System.Drawing.Size(54, 13)
        Me.lblCalorie.TabIndex = 80
        Me.lblCalorie.Text = "Calorie :"
        Me.lblCalorie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVitesse
        '
        Me.lblVitesse.AutoSize = True
        Me.lblVitesse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVitesse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblVitesse.Location = New System.Drawing.Point(8, 131)
        Me.lblVitesse.Name = "lblVitesse"
        Me.lblVitesse.Size = New System.Drawing.Size(48, 13)
        Me.lblVitesse.TabIndex = 79
        Me.lblVitesse.Text = "Vitesse"
        Me.lblVitesse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numVitesse
        '
        Me.numVitesse.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.numVitesse.DecimalPlaces = 2
        Me.numVitesse.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numVitesse.Location = New System.Drawing.Point(138, 129)
        Me.numVitesse.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numVitesse.Name = "numVitesse"
        Me.numVitesse.Size = New System.Drawing.Size(64, 20)
        Me.numVitesse.TabIndex = 78
        Me.numVitesse.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'lblResultat
        '
        Me.lblResultat.AutoSize = True
        Me.lblResultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultat.ForeColor = System.Drawing.Color.Maroon
        Me.lblResultat.Location = New System.Drawing.Point(8, 205)
        Me.lblResultat.Name = "lblResultat"
        Me.lblResultat.Size = New System.Drawing.Size(54, 13)
        Me.lblResultat.TabIndex = 76
        Me.lblResultat.Text = "Calorie :"
        Me.lblResultat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPoids
        '
        Me.lblPoids.AutoSize = True
        Me.lblPoids.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoids.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPoids.Location = New System.Drawing.Point(8, 57)
        Me.lblPoids.Name = "lblPoids"
        Me.lblPoids.Size = New System.Drawing.Size(74, 13)
        Me.lblPoids.TabIndex = 75
        Me.lblPoids.Text = "Poids en kg"
        Me.lblPoids.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numPoids
        '
        Me.numPoids.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.numPoids.DecimalPlaces = 1
        Me.numPoids.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPoids.Location = New System.Drawing.Point(138, 55)
        Me.numPoids.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.numPoids.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numPoids.Name = "numPoids"
        Me.numPoids.Size = New System.Drawing.Size(64, 20)
        Me.numPoids.TabIndex = 74
        Me.numPoids.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'lblDurée
        '
        Me.lblDurée.AutoSize = True
        Me.lblDurée.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDurée.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblDurée.Location = New System.Drawing.Point(8, 94)
        Me.lblDurée.Name = "lblDurée"
        Me.lblDurée.Size = New System.Drawing.Size(41, 13)
        Me.lblDurée.TabIndex = 73
        Me.lblDurée.Text = "Durée"
        Me.lblDurée.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numDurée
        '
        Me.numDurée.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.numDurée.DecimalPlaces = 2
        Me.numDurée.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numDurée.Location = New System.Drawing.Point(138, 92)
        Me.numDurée.Name = "numDurée"
        Me.numDurée.Size = New System.Drawing.Size(64, 20)
        Me.numDurée.TabIndex = 72
        Me.numDurée.Value = New Decimal(New Integer() {15, 0, 0, 65536})
        '
        'CalcCan
        '
        Me.CalcCan.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CalcCan.Location = New System.Drawing.Point(120, 289)
        Me.CalcCan.Name = "CalcCan"
        Me.CalcCan.Size = New System.Drawing.Size(88, 24)
        Me.CalcCan.TabIndex = 74
        Me.CalcCan.Text = "C"
        Me.CalcCan.UseVisualStyleBackColor = False
        '
        'btnCalcul
        '
        Me.btnCalcul.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnCalcul.Location = New System.Drawing.Point(4, 289)
        Me.btnCalcul.Name = "btnCalcul"
        Me.btnCalcul.Size = New System.Drawing.Size(116, 24)
        Me.btnCalcul.TabIndex = 73
        Me.btnCalcul.Text = "Calculer"
        Me.btnCalcul.UseVisualStyleBackColor = False
        '
        'HelpProvider
        '
        Me.HelpProvider.HelpNamespace = "StopCalories.chm"
        '
        'Photo
        '
        Me.Photo.Location = New System.Drawing.Point(218, 49)
        Me.Photo.Name = "Photo"
        Me.Photo.Size = New System.Drawing.Size(184, 267)
        Me.Photo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Photo.TabIndex = 75
        Me.Photo.TabStop = False
        '
        'frmBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 338)
        Me.Controls.Add(Me.CalcCan)
        Me.Controls.Add(Me.btnCalcul)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.Photo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBase"
        Me.Text = "frmBase11"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numVitesse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPoids, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDurée, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Photo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFich As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuQuit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOutil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEnregistre As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEcrire As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWeb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuAAide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAprpos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents lblSport As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tbHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbQuit As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tbWeb As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cmbSport As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents stbSport As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stbCalorie As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbF As System.Windows.Forms.RadioButton
    Friend WithEvents rdbH As System.Windows.Forms.RadioButton
    Friend WithEvents lblCalorie As System.Windows.Forms.Label
    Friend WithEvents lblVitesse As System.Windows.Forms.Label
    Friend WithEvents numVitesse As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblResultat As System.Windows.Forms.Label
    Friend WithEvents lblPoids As System.Windows.Forms.Label
    Friend WithEvents numPoids As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDurée As System.Windows.Forms.Label
    Friend WithEvents numDurée As System.Windows.Forms.NumericUpDown
    Friend WithEvents CalcCan As System.Windows.Forms.Button
    Friend WithEvents btnCalcul As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Photo As System.Windows.Forms.PictureBox
End Class
