<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmTip
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTip))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblSavez = New System.Windows.Forms.Label
        Me.lblTipText = New System.Windows.Forms.Label
        Me.chkLireAuDemarage = New System.Windows.Forms.CheckBox
        Me.cmdOk = New System.Windows.Forms.Button
        Me.cmdNextTip = New System.Windows.Forms.Button
        Me.cmdPrevious = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(224, 184)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lblSavez
        '
        Me.lblSavez.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSavez.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSavez.Location = New System.Drawing.Point(48, 16)
        Me.lblSavez.Name = "lblSavez"
        Me.lblSavez.Size = New System.Drawing.Size(145, 30)
        Me.lblSavez.TabIndex = 1
        Me.lblSavez.Text = "Le saviez-vous..."
        '
        'lblTipText
        '
        Me.lblTipText.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTipText.Location = New System.Drawing.Point(16, 56)
        Me.lblTipText.Name = "lblTipText"
        Me.lblTipText.Size = New System.Drawing.Size(208, 128)
        Me.lblTipText.TabIndex = 2
        '
        'chkLireAuDemarage
        '
        Me.chkLireAuDemarage.AutoSize = True
        Me.chkLireAuDemarage.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkLireAuDemarage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkLireAuDemarage.Location = New System.Drawing.Point(8, 200)
        Me.chkLireAuDemarage.Name = "chkLireAuDemarage"
        Me.chkLireAuDemarage.Size = New System.Drawing.Size(186, 17)
        Me.chkLireAuDemarage.TabIndex = 3
        Me.chkLireAuDemarage.Text = "&Afficher les astuces au démarrage"
        Me.chkLireAuDemarage.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'cmdOk
        '
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOk.Image = CType(resources.GetObject("cmdOk.Image"), System.Drawing.Image)
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(246, 8)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(80, 23)
        Me.cmdOk.TabIndex = 4
        Me.cmdOk.Text = "&Ok"
        '
        'cmdNextTip
        '
        Me.cmdNextTip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdNextTip.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdNextTip.Location = New System.Drawing.Point(246, 37)
        Me.cmdNextTip.Name = "cmdNextTip"
        Me.cmdNextTip.Size = New System.Drawing.Size(80, 23)
        Me.cmdNextTip.TabIndex = 6
        Me.cmdNextTip.Text = "&Suivante"
        '
        'cmdPrevious
        '
        Me.cmdPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPrevious.Location = New System.Drawing.Point(246, 66)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(80, 23)
        Me.cmdPrevious.TabIndex = 7
        Me.cmdPrevious.Text = " &Précédente"
        '
        'frmTip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 228)
        Me.Controls.Add(Me.cmdPrevious)
        Me.Controls.Add(Me.cmdNextTip)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.chkLireAuDemarage)
        Me.Controls.Add(Me.lblTipText)
        Me.Controls.Add(Me.lblSavez)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTip"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmTip"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblSavez As System.Windows.Forms.Label
    Friend WithEvents lblTipText As System.Windows.Forms.Label
    Friend WithEvents chkLireAuDemarage As System.Windows.Forms.CheckBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents cmdNextTip As System.Windows.Forms.Button
    Friend WithEvents cmdPrevious As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
End Class
