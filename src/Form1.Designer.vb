<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenùToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImpostazioniSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProcediConLesportazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UscitaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.chkarticoli = New System.Windows.Forms.CheckBox()
        Me.chkgiacenza = New System.Windows.Forms.CheckBox()
        Me.chkiva = New System.Windows.Forms.CheckBox()
        Me.chklistini = New System.Windows.Forms.CheckBox()
        Me.chkcampi = New System.Windows.Forms.CheckBox()
        Me.chkcontatti = New System.Windows.Forms.CheckBox()
        Me.chkimmagini = New System.Windows.Forms.CheckBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.cmb = New System.Windows.Forms.ComboBox()
        Me.cmb_id = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmb_mag_danea = New System.Windows.Forms.ComboBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenùToolStripMenuItem, Me.ProcediConLesportazioneToolStripMenuItem, Me.UscitaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(630, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenùToolStripMenuItem
        '
        Me.MenùToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImpostazioniSoftwareToolStripMenuItem})
        Me.MenùToolStripMenuItem.Image = My.Resources.Resources.custom
        Me.MenùToolStripMenuItem.Name = "MenùToolStripMenuItem"
        Me.MenùToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.MenùToolStripMenuItem.Text = "Menù"
        '
        'ImpostazioniSoftwareToolStripMenuItem
        '
        Me.ImpostazioniSoftwareToolStripMenuItem.Image = My.Resources.Resources.Tools__2_
        Me.ImpostazioniSoftwareToolStripMenuItem.Name = "ImpostazioniSoftwareToolStripMenuItem"
        Me.ImpostazioniSoftwareToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ImpostazioniSoftwareToolStripMenuItem.Text = "Impostazioni software"
        '
        'ProcediConLesportazioneToolStripMenuItem
        '
        Me.ProcediConLesportazioneToolStripMenuItem.Image = My.Resources.Resources.database_add
        Me.ProcediConLesportazioneToolStripMenuItem.Name = "ProcediConLesportazioneToolStripMenuItem"
        Me.ProcediConLesportazioneToolStripMenuItem.Size = New System.Drawing.Size(131, 20)
        Me.ProcediConLesportazioneToolStripMenuItem.Text = "Importa in Bman"
        '
        'UscitaToolStripMenuItem
        '
        Me.UscitaToolStripMenuItem.Image = My.Resources.Resources.PointGreen__2_
        Me.UscitaToolStripMenuItem.Name = "UscitaToolStripMenuItem"
        Me.UscitaToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.UscitaToolStripMenuItem.Text = "Uscita"
        '
        'chkarticoli
        '
        Me.chkarticoli.AutoSize = True
        Me.chkarticoli.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkarticoli.Location = New System.Drawing.Point(331, 171)
        Me.chkarticoli.Name = "chkarticoli"
        Me.chkarticoli.Size = New System.Drawing.Size(151, 22)
        Me.chkarticoli.TabIndex = 4
        Me.chkarticoli.Text = "Anagrafiche articoli"
        Me.chkarticoli.UseVisualStyleBackColor = True
        '
        'chkgiacenza
        '
        Me.chkgiacenza.AutoSize = True
        Me.chkgiacenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkgiacenza.Location = New System.Drawing.Point(497, 170)
        Me.chkgiacenza.Name = "chkgiacenza"
        Me.chkgiacenza.Size = New System.Drawing.Size(90, 22)
        Me.chkgiacenza.TabIndex = 5
        Me.chkgiacenza.Text = "Giacenza"
        Me.chkgiacenza.UseVisualStyleBackColor = True
        '
        'chkiva
        '
        Me.chkiva.AutoSize = True
        Me.chkiva.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkiva.Location = New System.Drawing.Point(331, 144)
        Me.chkiva.Name = "chkiva"
        Me.chkiva.Size = New System.Drawing.Size(154, 22)
        Me.chkiva.TabIndex = 6
        Me.chkiva.Text = "Elenco Aliquote IVA"
        Me.chkiva.UseVisualStyleBackColor = True
        '
        'chklistini
        '
        Me.chklistini.AutoSize = True
        Me.chklistini.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chklistini.Location = New System.Drawing.Point(331, 88)
        Me.chklistini.Name = "chklistini"
        Me.chklistini.Size = New System.Drawing.Size(114, 22)
        Me.chklistini.TabIndex = 7
        Me.chklistini.Text = "Elenco Listini"
        Me.chklistini.UseVisualStyleBackColor = True
        '
        'chkcampi
        '
        Me.chkcampi.AutoSize = True
        Me.chkcampi.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkcampi.Location = New System.Drawing.Point(331, 116)
        Me.chkcampi.Name = "chkcampi"
        Me.chkcampi.Size = New System.Drawing.Size(186, 22)
        Me.chkcampi.TabIndex = 8
        Me.chkcampi.Text = "Elenco Campi Opzionali"
        Me.chkcampi.UseVisualStyleBackColor = True
        '
        'chkcontatti
        '
        Me.chkcontatti.AutoSize = True
        Me.chkcontatti.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkcontatti.Location = New System.Drawing.Point(331, 227)
        Me.chkcontatti.Name = "chkcontatti"
        Me.chkcontatti.Size = New System.Drawing.Size(156, 22)
        Me.chkcontatti.TabIndex = 9
        Me.chkcontatti.Text = "Anagrafiche contatti"
        Me.chkcontatti.UseVisualStyleBackColor = True
        '
        'chkimmagini
        '
        Me.chkimmagini.AutoSize = True
        Me.chkimmagini.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkimmagini.Location = New System.Drawing.Point(331, 199)
        Me.chkimmagini.Name = "chkimmagini"
        Me.chkimmagini.Size = New System.Drawing.Size(134, 22)
        Me.chkimmagini.TabIndex = 10
        Me.chkimmagini.Text = "Immagini Articoli"
        Me.chkimmagini.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 321)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(611, 19)
        Me.ProgressBar1.TabIndex = 12
        Me.ProgressBar1.Visible = False
        '
        'cmb
        '
        Me.cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb.FormattingEnabled = True
        Me.cmb.Location = New System.Drawing.Point(328, 53)
        Me.cmb.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb.Name = "cmb"
        Me.cmb.Size = New System.Drawing.Size(296, 28)
        Me.cmb.TabIndex = 13
        '
        'cmb_id
        '
        Me.cmb_id.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_id.FormattingEnabled = True
        Me.cmb_id.Location = New System.Drawing.Point(581, 64)
        Me.cmb_id.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_id.Name = "cmb_id"
        Me.cmb_id.Size = New System.Drawing.Size(27, 28)
        Me.cmb_id.TabIndex = 14
        Me.cmb_id.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(349, 32)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Deposito Bman"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.DarkRed
        Me.Button1.Image = My.Resources.Resources.database_add
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(328, 257)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(295, 57)
        Me.Button1.TabIndex = 11
        Me.Button1.Tag = """"
        Me.Button1.Text = "Importa in Bman"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.frecce_verso_basso
        Me.PictureBox3.Location = New System.Drawing.Point(143, 110)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(64, 60)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.logo_bman_2017_2x_orizz
        Me.PictureBox2.Location = New System.Drawing.Point(12, 170)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(310, 144)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Monotype Corsiva", 27.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label2.Location = New System.Drawing.Point(-3, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(243, 45)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Danea EasyFatt"
        '
        'cmb_mag_danea
        '
        Me.cmb_mag_danea.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_mag_danea.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_mag_danea.FormattingEnabled = True
        Me.cmb_mag_danea.Location = New System.Drawing.Point(497, 193)
        Me.cmb_mag_danea.Margin = New System.Windows.Forms.Padding(2)
        Me.cmb_mag_danea.Name = "cmb_mag_danea"
        Me.cmb_mag_danea.Size = New System.Drawing.Size(126, 24)
        Me.cmb_mag_danea.TabIndex = 17
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(630, 345)
        Me.Controls.Add(Me.cmb_mag_danea)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmb_id)
        Me.Controls.Add(Me.cmb)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.chkimmagini)
        Me.Controls.Add(Me.chkcontatti)
        Me.Controls.Add(Me.chkcampi)
        Me.Controls.Add(Me.chklistini)
        Me.Controls.Add(Me.chkiva)
        Me.Controls.Add(Me.chkgiacenza)
        Me.Controls.Add(Me.chkarticoli)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = """"
        Me.Text = "Danea To Bman"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenùToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpostazioniSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcediConLesportazioneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UscitaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents chkarticoli As System.Windows.Forms.CheckBox
    Friend WithEvents chkgiacenza As System.Windows.Forms.CheckBox
    Friend WithEvents chkiva As System.Windows.Forms.CheckBox
    Friend WithEvents chklistini As System.Windows.Forms.CheckBox
    Friend WithEvents chkcampi As System.Windows.Forms.CheckBox
    Friend WithEvents chkcontatti As System.Windows.Forms.CheckBox
    Friend WithEvents chkimmagini As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmb As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_id As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmb_mag_danea As System.Windows.Forms.ComboBox

End Class
