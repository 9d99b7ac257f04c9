<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPropos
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPropos))
        Me.btnAnnul = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.tb = New System.Windows.Forms.TabControl()
        Me.tpPropos = New System.Windows.Forms.TabPage()
        Me.grbPropos = New System.Windows.Forms.GroupBox()
        Me.lblEnregistré = New System.Windows.Forms.Label()
        Me.lblLicence = New System.Windows.Forms.Label()
        Me.lblPays = New System.Windows.Forms.Label()
        Me.lblVille = New System.Windows.Forms.Label()
        Me.lblRue = New System.Windows.Forms.Label()
        Me.lblNom = New System.Windows.Forms.Label()
        Me.lblCopy = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblLogiciel = New System.Windows.Forms.Label()
        Me.pctMoi = New System.Windows.Forms.PictureBox()
        Me.tpPourquoi = New System.Windows.Forms.TabPage()
        Me.grbPourquoi = New System.Windows.Forms.GroupBox()
        Me.lblDurée = New System.Windows.Forms.Label()
        Me.txtPourquoi = New System.Windows.Forms.RichTextBox()
        Me.tpLicence = New System.Windows.Forms.TabPage()
        Me.grbLicence = New System.Windows.Forms.GroupBox()
        Me.txtBoitePerso = New System.Windows.Forms.RichTextBox()
        Me.tpEcrire = New System.Windows.Forms.TabPage()
        Me.grbEcrire = New System.Windows.Forms.GroupBox()
        Me.cmbSexe = New System.Windows.Forms.ComboBox()
        Me.lblSexe = New System.Windows.Forms.Label()
        Me.lblNaiss = New System.Windows.Forms.Label()
        Me.lblRem = New System.Windows.Forms.Label()
        Me.txtAd2 = New System.Windows.Forms.TextBox()
        Me.lblAd1 = New System.Windows.Forms.Label()
        Me.txtAd1 = New System.Windows.Forms.TextBox()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.txtDe = New System.Windows.Forms.TextBox()
        Me.txtObjet = New System.Windows.Forms.TextBox()
        Me.txtNP = New System.Windows.Forms.TextBox()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.lblObjet = New System.Windows.Forms.Label()
        Me.lblNP = New System.Windows.Forms.Label()
        Me.lblA = New System.Windows.Forms.Label()
        Me.lblDe = New System.Windows.Forms.Label()
        Me.txtNaiss = New System.Windows.Forms.DateTimePicker()
        Me.tpEnregistre = New System.Windows.Forms.TabPage()
        Me.grbEnregistre = New System.Windows.Forms.GroupBox()
        Me.txtNom = New System.Windows.Forms.TextBox()
        Me.txtClef = New System.Windows.Forms.TextBox()
        Me.lblClef = New System.Windows.Forms.Label()
        Me.lblUtilisateur = New System.Windows.Forms.Label()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.HelpProvider = New System.Windows.Forms.HelpProvider()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lnkVisiter = New System.Windows.Forms.LinkLabel()
        Me.tb.SuspendLayout()
        Me.tpPropos.SuspendLayout()
        Me.grbPropos.SuspendLayout()
        CType(Me.pctMoi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpPourquoi.SuspendLayout()
        Me.grbPourquoi.SuspendLayout()
        Me.tpLicence.SuspendLayout()
        Me.grbLicence.SuspendLayout()
        Me.tpEcrire.SuspendLayout()
        Me.grbEcrire.SuspendLayout()
        Me.tpEnregistre.SuspendLayout()
        Me.grbEnregistre.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAnnul
        '
        Me.btnAnnul.Image = CType(resources.GetObject("btnAnnul.Image"), System.Drawing.Image)
        Me.btnAnnul.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAnnul.Location = New System.Drawing.Point(368, 340)
        Me.btnAnnul.Name = "btnAnnul"
        Me.btnAnnul.Size = New System.Drawing.Size(85, 23)
        Me.btnAnnul.TabIndex = 9
        Me.btnAnnul.Text = "&Annuler"
        '
        'btnOk
        '
        Me.btnOk.Image = CType(resources.GetObject("btnOk.Image"), System.Drawing.Image)
        Me.btnOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOk.Location = New System.Drawing.Point(282, 340)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(85, 23)
        Me.btnOk.TabIndex = 8
        Me.btnOk.Text = "&Ok"
        '
        'tb
        '
        Me.tb.Controls.Add(Me.tpPropos)
        Me.tb.Controls.Add(Me.tpPourquoi)
        Me.tb.Controls.Add(Me.tpLicence)
        Me.tb.Controls.Add(Me.tpEcrire)
        Me.tb.Controls.Add(Me.tpEnregistre)
        Me.tb.Dock = System.Windows.Forms.DockStyle.Top
        Me.tb.ImageList = Me.ImageList
        Me.tb.Location = New System.Drawing.Point(0, 0)
        Me.tb.Name = "tb"
        Me.tb.SelectedIndex = 0
        Me.tb.Size = New System.Drawing.Size(465, 334)
        Me.tb.TabIndex = 10
        '
        'tpPropos
        '
        Me.tpPropos.Controls.Add(Me.grbPropos)
        Me.tpPropos.ImageIndex = 4
        Me.tpPropos.Location = New System.Drawing.Point(4, 23)
        Me.tpPropos.Name = "tpPropos"
        Me.tpPropos.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPropos.Size = New System.Drawing.Size(457, 307)
        Me.tpPropos.TabIndex = 0
        Me.tpPropos.Text = "A Propos"
        '
        'grbPropos
        '
        Me.grbPropos.Controls.Add(Me.lblEnregistré)
        Me.grbPropos.Controls.Add(Me.lblLicence)
        Me.grbPropos.Controls.Add(Me.lblPays)
        Me.grbPropos.Controls.Add(Me.lblVille)
        Me.grbPropos.Controls.Add(Me.lblRue)
        Me.grbPropos.Controls.Add(Me.lblNom)
        Me.grbPropos.Controls.Add(Me.lblCopy)
        Me.grbPropos.Controls.Add(Me.lblVersion)
        Me.grbPropos.Controls.Add(Me.lblLogiciel)
        Me.grbPropos.Controls.Add(Me.pctMoi)
        Me.grbPropos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbPropos.Location = New System.Drawing.Point(3, 3)
        Me.grbPropos.Name = "grbPropos"
        Me.grbPropos.Size = New System.Drawing.Size(451, 301)
        Me.grbPropos.TabIndex = 0
        Me.grbPropos.TabStop = False
        Me.grbPropos.Text = "A propos de"
        '
        'lblEnregistré
        '
        Me.lblEnregistré.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEnregistré.Location = New System.Drawing.Point(18, 249)
        Me.lblEnregistré.Name = "lblEnregistré"
        Me.lblEnregistré.Size = New System.Drawing.Size(225, 27)
        Me.lblEnregistré.TabIndex = 27
        '
        'lblLicence
        '
        Me.lblLicence.AutoSize = True
        Me.lblLicence.Location = New System.Drawing.Point(18, 225)
        Me.lblLicence.Name = "lblLicence"
        Me.lblLicence.Size = New System.Drawing.Size(162, 13)
        Me.lblLicence.TabIndex = 26
        Me.lblLicence.Text = "Licence d'utilisation accordée à :"
        '
        'lblPays
        '
        Me.lblPays.AutoSize = True
        Me.lblPays.Location = New System.Drawing.Point(18, 190)
        Me.lblPays.Name = "lblPays"
        Me.lblPays.Size = New System.Drawing.Size(40, 13)
        Me.lblPays.TabIndex = 23
        Me.lblPays.Text = "France"
        '
        'lblVille
        '
        Me.lblVille.AutoSize = True
        Me.lblVille.Location = New System.Drawing.Point(18, 167)
        Me.lblVille.Name = "lblVille"
        Me.lblVille.Size = New System.Drawing.Size(69, 13)
        Me.lblVille.TabIndex = 22
        Me.lblVille.Text = "00000 Villeneuve"
        '
        'lblRue
        '
        Me.lblRue.AutoSize = True
        Me.lblRue.Location = New System.Drawing.Point(18, 144)
        Me.lblRue.Name = "lblRue"
        Me.lblRue.Size = New System.Drawing.Size(115, 13)
        Me.lblRue.TabIndex = 21
        Me.lblRue.Text = "12 rue des Lilas"
        '
        'lblNom
        '
        Me.lblNom.AutoSize = True
        Me.lblNom.Location = New System.Drawing.Point(18, 121)
        Me.lblNom.Name = "lblNom"
        Me.lblNom.Size = New System.Drawing.Size(81, 13)
        Me.lblNom.TabIndex = 20
        Me.lblNom.Text = "Jean Martin"
        '
        'lblCopy
        '
        Me.lblCopy.AutoSize = True
        Me.lblCopy.Location = New System.Drawing.Point(18, 93)
        Me.lblCopy.Name = "lblCopy"
        Me.lblCopy.Size = New System.Drawing.Size(31, 13)
        Me.lblCopy.TabIndex = 19
        Me.lblCopy.Text = "Copy"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(18, 68)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(49, 13)
        Me.lblVersion.TabIndex = 18
        Me.lblVersion.Text = "Version"
        '
        'lblLogiciel
        '
        Me.lblLogiciel.AutoSize = True
        Me.lblLogiciel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogiciel.Location = New System.Drawing.Point(18, 33)
        Me.lblLogiciel.Name = "lblLogiciel"
        Me.lblLogiciel.Size = New System.Drawing.Size(174, 25)
        Me.lblLogiciel.TabIndex = 17
        Me.lblLogiciel.Text = "MonApplication"
        '
        'pctMoi
        '
        Me.pctMoi.Image = CType(resources.GetObject("pctMoi.Image"), System.Drawing.Image)
        Me.pctMoi.Location = New System.Drawing.Point(284, 33)
        Me.pctMoi.Name = "pctMoi"
        Me.pctMoi.Size = New System.Drawing.Size(146, 195)
        Me.pctMoi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctMoi.TabIndex = 25
        Me.pctMoi.TabStop = False
        '
        'tpPourquoi
        '
        Me.tpPourquoi.Controls.Add(Me.grbPourquoi)
        Me.tpPourquoi.ImageIndex = 3
        Me.tpPourquoi.Location = New System.Drawing.Point(4, 23)
        Me.tpPourquoi.Name = "tpPourquoi"
        Me.tpPourquoi.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPourquoi.Size = New System.Drawing.Size(457, 307)
        Me.tpPourquoi.TabIndex = 1
        Me.tpPourquoi.Text = "Pourquoi..."
        '
        'grbPourquoi
        '
        Me.grbPourquoi.Controls.Add(Me.lblDurée)
        Me.grbPourquoi.Controls.Add(Me.txtPourquoi)
        Me.grbPourquoi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbPourquoi.Location = New System.Drawing.Point(3, 3)
        Me.grbPourquoi.Name = "grbPourquoi"
        Me.grbPourquoi.Size = New System.Drawing.Size(451, 301)
        Me.grbPourquoi.TabIndex = 0
        Me.grbPourquoi.TabStop = False
        Me.grbPourquoi.Text = "Pourqoui s'enregistrer ?"
        '
        'lblDurée
        '
        Me.lblDurée.AutoSize = True
        Me.lblDurée.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDurée.Location = New System.Drawing.Point(6, 25)
        Me.lblDurée.Name = "lblDurée"
        Me.lblDurée.Size = New System.Drawing.Size(38, 13)
        Me.lblDurée.TabIndex = 29
        Me.lblDurée.Text = "depuis"
        '
        'txtPourquoi
        '
        Me.txtPourquoi.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtPourquoi.Location = New System.Drawing.Point(3, 50)
        Me.txtPourquoi.Name = "txtPourquoi"
        Me.txtPourquoi.ReadOnly = True
        Me.txtPourquoi.Size = New System.Drawing.Size(445, 248)
        Me.txtPourquoi.TabIndex = 1
        Me.txtPourquoi.Text = ""
        '
        'tpLicence
        '
        Me.tpLicence.Controls.Add(Me.grbLicence)
        Me.tpLicence.ImageIndex = 2
        Me.tpLicence.Location = New System.Drawing.Point(4, 23)
        Me.tpLicence.Name = "tpLicence"
        Me.tpLicence.Size = New System.Drawing.Size(457, 307)
        Me.tpLicence.TabIndex = 2
        Me.tpLicence.Text = "Licence"
        '
        'grbLicence
        '
        Me.grbLicence.Controls.Add(Me.txtBoitePerso)
        Me.grbLicence.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbLicence.Location = New System.Drawing.Point(0, 0)
        Me.grbLicence.Name = "grbLicence"
        Me.grbLicence.Size = New System.Drawing.Size(457, 307)
        Me.grbLicence.TabIndex = 2
        Me.grbLicence.TabStop = False
        Me.grbLicence.Text = "Licence d'utilisation"
        '
        'txtBoitePerso
        '
        Me.txtBoitePerso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBoitePerso.Location = New System.Drawing.Point(3, 16)
        Me.txtBoitePerso.Name = "txtBoitePerso"
        Me.txtBoitePerso.ReadOnly = True
        Me.txtBoitePerso.Size = New System.Drawing.Size(451, 288)
        Me.txtBoitePerso.TabIndex = 0
        Me.txtBoitePerso.Text = ""
        '
        'tpEcrire
        '
        Me.tpEcrire.Controls.Add(Me.grbEcrire)
        Me.tpEcrire.ImageIndex = 1
        Me.tpEcrire.Location = New System.Drawing.Point(4, 23)
        Me.tpEcrire.Name = "tpEcrire"
        Me.tpEcrire.Size = New System.Drawing.Size(457, 307)
        Me.tpEcrire.TabIndex = 3
        Me.tpEcrire.Text = "Ecrire..."
        '
        'grbEcrire
        '
        Me.grbEcrire.Controls.Add(Me.cmbSexe)
        Me.grbEcrire.Controls.Add(Me.lblSexe)
        Me.grbEcrire.Controls.Add(Me.lblNaiss)
        Me.grbEcrire.Controls.Add(Me.lblRem)
        Me.grbEcrire.Controls.Add(Me.txtAd2)
        Me.grbEcrire.Controls.Add(Me.lblAd1)
        Me.grbEcrire.Controls.Add(Me.txtAd1)
        Me.grbEcrire.Controls.Add(Me.txtMessage)
        Me.grbEcrire.Controls.Add(Me.txtDe)
        Me.grbEcrire.Controls.Add(Me.txtObjet)
        Me.grbEcrire.Controls.Add(Me.txtNP)
        Me.grbEcrire.Controls.Add(Me.txtA)
        Me.grbEcrire.Controls.Add(Me.lblObjet)
        Me.grbEcrire.Controls.Add(Me.lblNP)
        Me.grbEcrire.Controls.Add(Me.lblA)
        Me.grbEcrire.Controls.Add(Me.lblDe)
        Me.grbEcrire.Controls.Add(Me.txtNaiss)
        Me.grbEcrire.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbEcrire.Location = New System.Drawing.Point(0, 0)
        Me.grbEcrire.Name = "grbEcrire"
        Me.grbEcrire.Size = New System.Drawing.Size(457, 307)
        Me.grbEcrire.TabIndex = 0
        Me.grbEcrire.TabStop = False
        Me.grbEcrire.Text = "Ecrire à l'auteur"
        '
        'cmbSexe
        '
        Me.cmbSexe.DisplayMember = "M"
        Me.cmbSexe.FormattingEnabled = True
        Me.cmbSexe.Items.AddRange(New Object() {"F", "M"})
        Me.cmbSexe.Location = New System.Drawing.Point(357, 135)
        Me.cmbSexe.Name = "cmbSexe"
        Me.cmbSexe.Size = New System.Drawing.Size(56, 21)
        Me.cmbSexe.TabIndex = 6
        Me.cmbSexe.Text = "F"
        '
        'lblSexe
        '
        Me.lblSexe.AutoSize = True
        Me.lblSexe.Location = New System.Drawing.Point(265, 139)
        Me.lblSexe.Name = "lblSexe"
        Me.lblSexe.Size = New System.Drawing.Size(63, 13)
        Me.lblSexe.TabIndex = 16
        Me.lblSexe.Text = "Votre sexe :"
        '
        'lblNaiss
        '
        Me.lblNaiss.AutoSize = True
        Me.lblNaiss.Location = New System.Drawing.Point(21, 139)
        Me.lblNaiss.Name = "lblNaiss"
        Me.lblNaiss.Size = New System.Drawing.Size(128, 13)
        Me.lblNaiss.TabIndex = 15
        Me.lblNaiss.Text = "Votre date de naissance :"
        '
        'lblRem
        '
        Me.lblRem.AutoSize = True
        Me.lblRem.Location = New System.Drawing.Point(21, 226)
        Me.lblRem.Name = "lblRem"
        Me.lblRem.Size = New System.Drawing.Size(83, 13)
        Me.lblRem.TabIndex = 13
        Me.lblRem.Text = "Vos remarques :"
        '
        'txtAd2
        '
        Me.txtAd2.Location = New System.Drawing.Point(151, 194)
        Me.txtAd2.Name = "txtAd2"
        Me.txtAd2.Size = New System.Drawing.Size(262, 20)
        Me.txtAd2.TabIndex = 8
        '
        'lblAd1
        '
        Me.lblAd1.AutoSize = True
        Me.lblAd1.Location = New System.Drawing.Point(21, 172)
        Me.lblAd1.Name = "lblAd1"
        Me.lblAd1.Size = New System.Drawing.Size(78, 13)
        Me.lblAd1.TabIndex = 11
        Me.lblAd1.Text = "Votre adresse :"
        '
        'txtAd1
        '
        Me.txtAd1.Location = New System.Drawing.Point(151, 165)
        Me.txtAd1.Name = "txtAd1"
        Me.txtAd1.Size = New System.Drawing.Size(262, 20)
        Me.txtAd1.TabIndex = 7
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(152, 223)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(262, 73)
        Me.txtMessage.TabIndex = 9
        '
        'txtDe
        '
        Me.txtDe.Location = New System.Drawing.Point(152, 19)
        Me.txtDe.Name = "txtDe"
        Me.txtDe.Size = New System.Drawing.Size(262, 20)
        Me.txtDe.TabIndex = 3
        '
        'txtObjet
        '
        Me.txtObjet.Location = New System.Drawing.Point(152, 77)
        Me.txtObjet.Name = "txtObjet"
        Me.txtObjet.Size = New System.Drawing.Size(262, 20)
        Me.txtObjet.TabIndex = 2
        '
        'txtNP
        '
        Me.txtNP.Location = New System.Drawing.Point(150, 106)
        Me.txtNP.Name = "txtNP"
        Me.txtNP.Size = New System.Drawing.Size(262, 20)
        Me.txtNP.TabIndex = 4
        '
        'txtA
        '
        Me.txtA.Location = New System.Drawing.Point(152, 48)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(262, 20)
        Me.txtA.TabIndex = 1
        '
        'lblObjet
        '
        Me.lblObjet.AutoSize = True
        Me.lblObjet.Location = New System.Drawing.Point(20, 80)
        Me.lblObjet.Name = "lblObjet"
        Me.lblObjet.Size = New System.Drawing.Size(38, 13)
        Me.lblObjet.TabIndex = 4
        Me.lblObjet.Text = "Objet :"
        '
        'lblNP
        '
        Me.lblNP.AutoSize = True
        Me.lblNP.Location = New System.Drawing.Point(20, 109)
        Me.lblNP.Name = "lblNP"
        Me.lblNP.Size = New System.Drawing.Size(106, 13)
        Me.lblNP.TabIndex = 3
        Me.lblNP.Text = "Vos Nom et prénom :"
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Location = New System.Drawing.Point(20, 51)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(20, 13)
        Me.lblA.TabIndex = 2
        Me.lblA.Text = "A :"
        '
        'lblDe
        '
        Me.lblDe.AutoSize = True
        Me.lblDe.Location = New System.Drawing.Point(21, 22)
        Me.lblDe.Name = "lblDe"
        Me.lblDe.Size = New System.Drawing.Size(59, 13)
        Me.lblDe.TabIndex = 1
        Me.lblDe.Text = "Votre mail :"
        '
        'txtNaiss
        '
        Me.txtNaiss.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtNaiss.Location = New System.Drawing.Point(151, 136)
        Me.txtNaiss.Name = "txtNaiss"
        Me.txtNaiss.Size = New System.Drawing.Size(95, 20)
        Me.txtNaiss.TabIndex = 18
        '
        'tpEnregistre
        '
        Me.tpEnregistre.Controls.Add(Me.grbEnregistre)
        Me.tpEnregistre.ImageIndex = 0
        Me.tpEnregistre.Location = New System.Drawing.Point(4, 23)
        Me.tpEnregistre.Name = "tpEnregistre"
        Me.tpEnregistre.Size = New System.Drawing.Size(457, 307)
        Me.tpEnregistre.TabIndex = 4
        Me.tpEnregistre.Text = "S'enregistrer"
        '
        'grbEnregistre
        '
        Me.grbEnregistre.Controls.Add(Me.txtNom)
        Me.grbEnregistre.Controls.Add(Me.txtClef)
        Me.grbEnregistre.Controls.Add(Me.lblClef)
        Me.grbEnregistre.Controls.Add(Me.lblUtilisateur)
        Me.grbEnregistre.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbEnregistre.Location = New System.Drawing.Point(0, 0)
        Me.grbEnregistre.Name = "grbEnregistre"
        Me.grbEnregistre.Size = New System.Drawing.Size(457, 307)
        Me.grbEnregistre.TabIndex = 0
        Me.grbEnregistre.TabStop = False
        Me.grbEnregistre.Text = "S'enregistrer"
        '
        'txtNom
        '
        Me.txtNom.Location = New System.Drawing.Point(204, 111)
        Me.txtNom.Name = "txtNom"
        Me.txtNom.Size = New System.Drawing.Size(171, 20)
        Me.txtNom.TabIndex = 11
        '
        'txtClef
        '
        Me.txtClef.Location = New System.Drawing.Point(204, 157)
        Me.txtClef.Name = "txtClef"
        Me.txtClef.Size = New System.Drawing.Size(171, 20)
        Me.txtClef.TabIndex = 10
        '
        'lblClef
        '
        Me.lblClef.Location = New System.Drawing.Point(67, 157)
        Me.lblClef.Name = "lblClef"
        Me.lblClef.Size = New System.Drawing.Size(131, 40)
        Me.lblClef.TabIndex = 9
        Me.lblClef.Text = "Entrez ici votre Clef d'enregitrement"
        '
        'lblUtilisateur
        '
        Me.lblUtilisateur.Location = New System.Drawing.Point(67, 111)
        Me.lblUtilisateur.Name = "lblUtilisateur"
        Me.lblUtilisateur.Size = New System.Drawing.Size(131, 45)
        Me.lblUtilisateur.TabIndex = 8
        Me.lblUtilisateur.Text = "Entrez ici votre Nom: :"
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "clef.ico")
        Me.ImageList.Images.SetKeyName(1, "mail.ico")
        Me.ImageList.Images.SetKeyName(2, "nouveau.ico")
        Me.ImageList.Images.SetKeyName(3, "aide3.ico")
        Me.ImageList.Images.SetKeyName(4, "modif.ico")
        '
        'lnkVisiter
        '
        Me.lnkVisiter.AutoSize = True
        Me.lnkVisiter.Location = New System.Drawing.Point(24, 345)
        Me.lnkVisiter.Name = "lnkVisiter"
        Me.lnkVisiter.Size = New System.Drawing.Size(77, 13)
        Me.lnkVisiter.TabIndex = 25
        Me.lnkVisiter.TabStop = True
        Me.lnkVisiter.Text = "Visiter mon site"
        '
        'frmPropos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 370)
        Me.Controls.Add(Me.lnkVisiter)
        Me.Controls.Add(Me.tb)
        Me.Controls.Add(Me.btnAnnul)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPropos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmPropos"
        Me.tb.ResumeLayout(False)
        Me.tpPropos.ResumeLayout(False)
        Me.grbPropos.ResumeLayout(False)
        Me.grbPropos.PerformLayout()
        CType(Me.pctMoi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpPourquoi.ResumeLayout(False)
        Me.grbPourquoi.ResumeLayout(False)
        Me.grbPourquoi.PerformLayout()
        Me.tpLicence.ResumeLayout(False)
        Me.grbLicence.ResumeLayout(False)
        Me.tpEcrire.ResumeLayout(False)
        Me.grbEcrire.ResumeLayout(False)
        Me.grbEcrire.PerformLayout()
        Me.tpEnregistre.ResumeLayout(False)
        Me.grbEnregistre.ResumeLayout(False)
        Me.grbEnregistre.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAnnul As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents tb As System.Windows.Forms.TabControl
    Friend WithEvents tpPropos As System.Windows.Forms.TabPage
    Friend WithEvents tpPourquoi As System.Windows.Forms.TabPage
    Friend WithEvents tpLicence As System.Windows.Forms.TabPage
    Friend WithEvents tpEcrire As System.Windows.Forms.TabPage
    Friend WithEvents tpEnregistre As System.Windows.Forms.TabPage
    Friend WithEvents grbPropos As System.Windows.Forms.GroupBox
    Friend WithEvents grbPourquoi As System.Windows.Forms.GroupBox
    Friend WithEvents grbLicence As System.Windows.Forms.GroupBox
    Friend WithEvents grbEcrire As System.Windows.Forms.GroupBox
    Friend WithEvents grbEnregistre As System.Windows.Forms.GroupBox
    Friend WithEvents lblLicence As System.Windows.Forms.Label
    Friend WithEvents pctMoi As System.Windows.Forms.PictureBox
    Friend WithEvents lblPays As System.Windows.Forms.Label
    Friend WithEvents lblVille As System.Windows.Forms.Label
    Friend WithEvents lblRue As System.Windows.Forms.Label
    Friend WithEvents lblNom As System.Windows.Forms.Label
    Friend WithEvents lblCopy As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblLogiciel As System.Windows.Forms.Label
    Friend WithEvents lblEnregistré As System.Windows.Forms.Label
    Friend WithEvents txtBoitePerso As System.Windows.Forms.RichTextBox
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents lnkVisiter As System.Windows.Forms.LinkLabel
    Friend WithEvents txtPourquoi As System.Windows.Forms.RichTextBox
    Friend WithEvents txtNom As System.Windows.Forms.TextBox
    Friend WithEvents txtClef As System.Windows.Forms.TextBox
    Friend WithEvents lblClef As System.Windows.Forms.Label
    Friend WithEvents lblUtilisateur As System.Windows.Forms.Label
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents lblDe As System.Windows.Forms.Label
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblNP As System.Windows.Forms.Label
    Friend WithEvents lblObjet As System.Windows.Forms.Label
    Friend WithEvents txtDe As System.Windows.Forms.TextBox
    Friend WithEvents txtObjet As System.Windows.Forms.TextBox
    Friend WithEvents txtNP As System.Windows.Forms.TextBox
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents txtAd1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAd1 As System.Windows.Forms.Label
    Friend WithEvents lblRem As System.Windows.Forms.Label
    Friend WithEvents txtAd2 As System.Windows.Forms.TextBox
    Friend WithEvents lblNaiss As System.Windows.Forms.Label
    Friend WithEvents cmbSexe As System.Windows.Forms.ComboBox
    Friend WithEvents lblSexe As System.Windows.Forms.Label
    Friend WithEvents txtNaiss As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDurée As System.Windows.Forms.Label
End Class
