<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEsercizioTipo12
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEsercizioTipo12))
        Me.tbTipo1 = New System.Windows.Forms.ToolStrip()
        Me.lbTipologia = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.C1 = New TortaRio.ToolStripCheckBox()
        Me.C2 = New TortaRio.ToolStripCheckBox()
        Me.C3 = New TortaRio.ToolStripCheckBox()
        Me.C4 = New TortaRio.ToolStripCheckBox()
        Me.C5 = New TortaRio.ToolStripCheckBox()
        Me.C6 = New TortaRio.ToolStripCheckBox()
        Me.C7 = New TortaRio.ToolStripCheckBox()
        Me.C8 = New TortaRio.ToolStripCheckBox()
        Me.C9 = New TortaRio.ToolStripCheckBox()
        Me.C10 = New TortaRio.ToolStripCheckBox()
        Me.C11 = New TortaRio.ToolStripCheckBox()
        Me.C12 = New TortaRio.ToolStripCheckBox()
        Me.C13 = New TortaRio.ToolStripCheckBox()
        Me.C14 = New TortaRio.ToolStripCheckBox()
        Me.C15 = New TortaRio.ToolStripCheckBox()
        Me.C16 = New TortaRio.ToolStripCheckBox()
        Me.C17 = New TortaRio.ToolStripCheckBox()
        Me.C18 = New TortaRio.ToolStripCheckBox()
        Me.C19 = New TortaRio.ToolStripCheckBox()
        Me.C20 = New TortaRio.ToolStripCheckBox()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblMessaggio = New System.Windows.Forms.Label()
        Me.pbProsegui = New System.Windows.Forms.PictureBox()
        Me.P1 = New System.Windows.Forms.PictureBox()
        Me.P2 = New System.Windows.Forms.PictureBox()
        Me.P3 = New System.Windows.Forms.PictureBox()
        Me.pbFreccia = New System.Windows.Forms.PictureBox()
        Me.P4 = New System.Windows.Forms.PictureBox()
        Me.btnControlla = New System.Windows.Forms.Button()
        Me.pnComandi = New System.Windows.Forms.Panel()
        Me.btnMenu = New System.Windows.Forms.Button()
        Me.btnSuggerimento = New System.Windows.Forms.Button()
        Me.btnTutorial = New System.Windows.Forms.Button()
        Me.btnConsegna = New System.Windows.Forms.Button()
        Me.tbTipo1.SuspendLayout()
        CType(Me.pbProsegui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbFreccia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnComandi.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbTipo1
        '
        Me.tbTipo1.AutoSize = False
        Me.tbTipo1.BackColor = System.Drawing.Color.MediumTurquoise
        Me.tbTipo1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tbTipo1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbTipologia, Me.ToolStripSeparator5, Me.ToolStripLabel2, Me.C1, Me.C2, Me.C3, Me.C4, Me.C5, Me.C6, Me.C7, Me.C8, Me.C9, Me.C10, Me.C11, Me.C12, Me.C13, Me.C14, Me.C15, Me.C16, Me.C17, Me.C18, Me.C19, Me.C20, Me.ToolStripSeparator4})
        Me.tbTipo1.Location = New System.Drawing.Point(0, 0)
        Me.tbTipo1.Name = "tbTipo1"
        Me.tbTipo1.Size = New System.Drawing.Size(984, 44)
        Me.tbTipo1.TabIndex = 91
        Me.tbTipo1.Text = "ToolStrip2"
        '
        'lbTipologia
        '
        Me.lbTipologia.BackColor = System.Drawing.Color.Ivory
        Me.lbTipologia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lbTipologia.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTipologia.ForeColor = System.Drawing.Color.White
        Me.lbTipologia.Name = "lbTipologia"
        Me.lbTipologia.Size = New System.Drawing.Size(237, 41)
        Me.lbTipologia.Text = "COMPRENSIONE D'ASCOLTO"
        Me.lbTipologia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 44)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(86, 41)
        Me.ToolStripLabel2.Text = "Esercizio "
        '
        'C1
        '
        Me.C1.BackColor = System.Drawing.Color.Transparent
        Me.C1.Checked = False
        Me.C1.Enabled = False
        Me.C1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1.ForeColor = System.Drawing.Color.White
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(15, 41)
        Me.C1.Tag = "1"
        Me.C1.ToolStripCheckBoxEnabled = False
        '
        'C2
        '
        Me.C2.BackColor = System.Drawing.Color.Transparent
        Me.C2.Checked = False
        Me.C2.Enabled = False
        Me.C2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2.ForeColor = System.Drawing.Color.White
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(15, 41)
        Me.C2.Tag = "2"
        Me.C2.ToolStripCheckBoxEnabled = False
        '
        'C3
        '
        Me.C3.BackColor = System.Drawing.Color.Transparent
        Me.C3.Checked = False
        Me.C3.Enabled = False
        Me.C3.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C3.ForeColor = System.Drawing.Color.White
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(15, 41)
        Me.C3.Tag = "3"
        Me.C3.ToolStripCheckBoxEnabled = False
        '
        'C4
        '
        Me.C4.BackColor = System.Drawing.Color.Transparent
        Me.C4.Checked = False
        Me.C4.Enabled = False
        Me.C4.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C4.ForeColor = System.Drawing.Color.White
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(15, 41)
        Me.C4.Tag = "4"
        Me.C4.ToolStripCheckBoxEnabled = False
        '
        'C5
        '
        Me.C5.BackColor = System.Drawing.Color.Transparent
        Me.C5.Checked = False
        Me.C5.Enabled = False
        Me.C5.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C5.ForeColor = System.Drawing.Color.White
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(15, 41)
        Me.C5.Tag = "5"
        Me.C5.ToolStripCheckBoxEnabled = False
        '
        'C6
        '
        Me.C6.BackColor = System.Drawing.Color.Transparent
        Me.C6.Checked = False
        Me.C6.Enabled = False
        Me.C6.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C6.ForeColor = System.Drawing.Color.White
        Me.C6.Name = "C6"
        Me.C6.Size = New System.Drawing.Size(15, 41)
        Me.C6.Tag = "6"
        Me.C6.ToolStripCheckBoxEnabled = False
        '
        'C7
        '
        Me.C7.BackColor = System.Drawing.Color.Transparent
        Me.C7.Checked = False
        Me.C7.Enabled = False
        Me.C7.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C7.ForeColor = System.Drawing.Color.White
        Me.C7.Name = "C7"
        Me.C7.Size = New System.Drawing.Size(15, 41)
        Me.C7.Tag = "7"
        Me.C7.ToolStripCheckBoxEnabled = False
        '
        'C8
        '
        Me.C8.BackColor = System.Drawing.Color.Transparent
        Me.C8.Checked = False
        Me.C8.Enabled = False
        Me.C8.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C8.ForeColor = System.Drawing.Color.White
        Me.C8.Name = "C8"
        Me.C8.Size = New System.Drawing.Size(15, 41)
        Me.C8.Tag = "8"
        Me.C8.ToolStripCheckBoxEnabled = False
        '
        'C9
        '
        Me.C9.BackColor = System.Drawing.Color.Transparent
        Me.C9.Checked = False
        Me.C9.Enabled = False
        Me.C9.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C9.ForeColor = System.Drawing.Color.White
        Me.C9.Name = "C9"
        Me.C9.Size = New System.Drawing.Size(15, 41)
        Me.C9.Tag = "9"
        Me.C9.ToolStripCheckBoxEnabled = False
        '
        'C10
        '
        Me.C10.BackColor = System.Drawing.Color.Transparent
        Me.C10.Checked = False
        Me.C10.Enabled = False
        Me.C10.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C10.ForeColor = System.Drawing.Color.White
        Me.C10.Name = "C10"
        Me.C10.Size = New System.Drawing.Size(15, 41)
        Me.C10.Tag = "10"
        Me.C10.ToolStripCheckBoxEnabled = False
        '
        'C11
        '
        Me.C11.BackColor = System.Drawing.Color.Transparent
        Me.C11.Checked = False
        Me.C11.Enabled = False
        Me.C11.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C11.ForeColor = System.Drawing.Color.White
        Me.C11.Name = "C11"
        Me.C11.Size = New System.Drawing.Size(15, 41)
        Me.C11.Tag = "11"
        Me.C11.ToolStripCheckBoxEnabled = False
        '
        'C12
        '
        Me.C12.BackColor = System.Drawing.Color.Transparent
        Me.C12.Checked = False
        Me.C12.Enabled = False
        Me.C12.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C12.ForeColor = System.Drawing.Color.White
        Me.C12.Name = "C12"
        Me.C12.Size = New System.Drawing.Size(15, 41)
        Me.C12.Tag = "12"
        Me.C12.ToolStripCheckBoxEnabled = False
        '
        'C13
        '
        Me.C13.BackColor = System.Drawing.Color.Transparent
        Me.C13.Checked = False
        Me.C13.Enabled = False
        Me.C13.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C13.ForeColor = System.Drawing.Color.White
        Me.C13.Name = "C13"
        Me.C13.Size = New System.Drawing.Size(15, 41)
        Me.C13.Tag = "13"
        Me.C13.ToolStripCheckBoxEnabled = False
        '
        'C14
        '
        Me.C14.BackColor = System.Drawing.Color.Transparent
        Me.C14.Checked = False
        Me.C14.Enabled = False
        Me.C14.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C14.ForeColor = System.Drawing.Color.White
        Me.C14.Name = "C14"
        Me.C14.Size = New System.Drawing.Size(15, 41)
        Me.C14.Tag = "14"
        Me.C14.ToolStripCheckBoxEnabled = False
        '
        'C15
        '
        Me.C15.BackColor = System.Drawing.Color.Transparent
        Me.C15.Checked = False
        Me.C15.Enabled = False
        Me.C15.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C15.ForeColor = System.Drawing.Color.White
        Me.C15.Name = "C15"
        Me.C15.Size = New System.Drawing.Size(15, 41)
        Me.C15.Tag = "15"
        Me.C15.ToolStripCheckBoxEnabled = False
        '
        'C16
        '
        Me.C16.BackColor = System.Drawing.Color.Transparent
        Me.C16.Checked = False
        Me.C16.Enabled = False
        Me.C16.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C16.ForeColor = System.Drawing.Color.White
        Me.C16.Name = "C16"
        Me.C16.Size = New System.Drawing.Size(15, 41)
        Me.C16.Tag = "16"
        Me.C16.ToolStripCheckBoxEnabled = False
        '
        'C17
        '
        Me.C17.BackColor = System.Drawing.Color.Transparent
        Me.C17.Checked = False
        Me.C17.Enabled = False
        Me.C17.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C17.ForeColor = System.Drawing.Color.White
        Me.C17.Name = "C17"
        Me.C17.Size = New System.Drawing.Size(15, 41)
        Me.C17.Tag = "17"
        Me.C17.ToolStripCheckBoxEnabled = False
        '
        'C18
        '
        Me.C18.BackColor = System.Drawing.Color.Transparent
        Me.C18.Checked = False
        Me.C18.Enabled = False
        Me.C18.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C18.ForeColor = System.Drawing.Color.White
        Me.C18.Name = "C18"
        Me.C18.Size = New System.Drawing.Size(15, 41)
        Me.C18.Tag = "18"
        Me.C18.ToolStripCheckBoxEnabled = False
        '
        'C19
        '
        Me.C19.BackColor = System.Drawing.Color.Transparent
        Me.C19.Checked = False
        Me.C19.Enabled = False
        Me.C19.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C19.ForeColor = System.Drawing.Color.White
        Me.C19.Name = "C19"
        Me.C19.Size = New System.Drawing.Size(15, 41)
        Me.C19.Tag = "19"
        Me.C19.ToolStripCheckBoxEnabled = False
        '
        'C20
        '
        Me.C20.BackColor = System.Drawing.Color.Transparent
        Me.C20.Checked = False
        Me.C20.Enabled = False
        Me.C20.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C20.ForeColor = System.Drawing.Color.White
        Me.C20.Name = "C20"
        Me.C20.Size = New System.Drawing.Size(15, 41)
        Me.C20.Tag = "20"
        Me.C20.ToolStripCheckBoxEnabled = False
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 44)
        '
        'lblMessaggio
        '
        Me.lblMessaggio.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessaggio.Location = New System.Drawing.Point(498, 112)
        Me.lblMessaggio.Name = "lblMessaggio"
        Me.lblMessaggio.Size = New System.Drawing.Size(416, 176)
        Me.lblMessaggio.TabIndex = 93
        Me.lblMessaggio.Text = "Premi il tasto PLAY, ascolta la frase e clicca sull’immagine corretta. "
        '
        'pbProsegui
        '
        Me.pbProsegui.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbProsegui.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbProsegui.Image = CType(resources.GetObject("pbProsegui.Image"), System.Drawing.Image)
        Me.pbProsegui.Location = New System.Drawing.Point(901, 571)
        Me.pbProsegui.Name = "pbProsegui"
        Me.pbProsegui.Size = New System.Drawing.Size(71, 67)
        Me.pbProsegui.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbProsegui.TabIndex = 94
        Me.pbProsegui.TabStop = False
        Me.pbProsegui.Visible = False
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.White
        Me.P1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P1.Image = CType(resources.GetObject("P1.Image"), System.Drawing.Image)
        Me.P1.Location = New System.Drawing.Point(153, 66)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(200, 140)
        Me.P1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P1.TabIndex = 95
        Me.P1.TabStop = False
        Me.P1.Tag = "1"
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.White
        Me.P2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P2.InitialImage = CType(resources.GetObject("P2.InitialImage"), System.Drawing.Image)
        Me.P2.Location = New System.Drawing.Point(153, 208)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(200, 140)
        Me.P2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P2.TabIndex = 96
        Me.P2.TabStop = False
        Me.P2.Tag = "2"
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.White
        Me.P3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P3.Location = New System.Drawing.Point(153, 350)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(200, 140)
        Me.P3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P3.TabIndex = 97
        Me.P3.TabStop = False
        Me.P3.Tag = "3"
        '
        'pbFreccia
        '
        Me.pbFreccia.BackgroundImage = My.Resources.Resources.Checked
        Me.pbFreccia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbFreccia.Location = New System.Drawing.Point(45, 115)
        Me.pbFreccia.Name = "pbFreccia"
        Me.pbFreccia.Size = New System.Drawing.Size(60, 60)
        Me.pbFreccia.TabIndex = 98
        Me.pbFreccia.TabStop = False
        Me.pbFreccia.Visible = False
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.White
        Me.P4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P4.Location = New System.Drawing.Point(153, 492)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(200, 140)
        Me.P4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.P4.TabIndex = 99
        Me.P4.TabStop = False
        Me.P4.Tag = "4"
        '
        'btnControlla
        '
        Me.btnControlla.BackColor = System.Drawing.Color.PaleTurquoise
        Me.btnControlla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnControlla.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnControlla.Location = New System.Drawing.Point(682, 576)
        Me.btnControlla.Name = "btnControlla"
        Me.btnControlla.Size = New System.Drawing.Size(221, 62)
        Me.btnControlla.TabIndex = 111
        Me.btnControlla.Text = "CONTROLLA"
        Me.btnControlla.UseVisualStyleBackColor = False
        '
        'pnComandi
        '
        Me.pnComandi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnComandi.BackColor = System.Drawing.Color.MediumTurquoise
        Me.pnComandi.Controls.Add(Me.btnMenu)
        Me.pnComandi.Controls.Add(Me.btnSuggerimento)
        Me.pnComandi.Controls.Add(Me.btnTutorial)
        Me.pnComandi.Controls.Add(Me.btnConsegna)
        Me.pnComandi.Location = New System.Drawing.Point(0, 644)
        Me.pnComandi.Name = "pnComandi"
        Me.pnComandi.Size = New System.Drawing.Size(984, 71)
        Me.pnComandi.TabIndex = 123
        '
        'btnMenu
        '
        Me.btnMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMenu.BackColor = System.Drawing.Color.White
        Me.btnMenu.BackgroundImage = My.Resources.Resources.Bottone_Percorso
        Me.btnMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMenu.ForeColor = System.Drawing.Color.White
        Me.btnMenu.Location = New System.Drawing.Point(911, 7)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(63, 57)
        Me.btnMenu.TabIndex = 103
        Me.btnMenu.UseVisualStyleBackColor = False
        '
        'btnSuggerimento
        '
        Me.btnSuggerimento.BackColor = System.Drawing.Color.White
        Me.btnSuggerimento.BackgroundImage = My.Resources.Resources.Bottone_suggerimento
        Me.btnSuggerimento.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSuggerimento.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSuggerimento.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSuggerimento.ForeColor = System.Drawing.Color.White
        Me.btnSuggerimento.Location = New System.Drawing.Point(151, 8)
        Me.btnSuggerimento.Name = "btnSuggerimento"
        Me.btnSuggerimento.Size = New System.Drawing.Size(63, 57)
        Me.btnSuggerimento.TabIndex = 102
        Me.btnSuggerimento.UseVisualStyleBackColor = False
        '
        'btnTutorial
        '
        Me.btnTutorial.BackColor = System.Drawing.Color.White
        Me.btnTutorial.BackgroundImage = My.Resources.Resources.Tutorial
        Me.btnTutorial.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTutorial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTutorial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTutorial.ForeColor = System.Drawing.Color.White
        Me.btnTutorial.Location = New System.Drawing.Point(80, 8)
        Me.btnTutorial.Name = "btnTutorial"
        Me.btnTutorial.Size = New System.Drawing.Size(63, 57)
        Me.btnTutorial.TabIndex = 101
        Me.btnTutorial.UseVisualStyleBackColor = False
        '
        'btnConsegna
        '
        Me.btnConsegna.BackColor = System.Drawing.Color.White
        Me.btnConsegna.BackgroundImage = My.Resources.Resources.lettura_consegna
        Me.btnConsegna.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnConsegna.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConsegna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConsegna.ForeColor = System.Drawing.Color.White
        Me.btnConsegna.Location = New System.Drawing.Point(8, 8)
        Me.btnConsegna.Name = "btnConsegna"
        Me.btnConsegna.Size = New System.Drawing.Size(63, 57)
        Me.btnConsegna.TabIndex = 100
        Me.btnConsegna.UseVisualStyleBackColor = False
        '
        'frmEsercizioTipo12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightCyan
        Me.ClientSize = New System.Drawing.Size(984, 711)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnComandi)
        Me.Controls.Add(Me.btnControlla)
        Me.Controls.Add(Me.P4)
        Me.Controls.Add(Me.pbFreccia)
        Me.Controls.Add(Me.lblMessaggio)
        Me.Controls.Add(Me.P3)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.pbProsegui)
        Me.Controls.Add(Me.P1)
        Me.Controls.Add(Me.tbTipo1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmEsercizioTipo12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Project_4s"
        Me.TopMost = True
        Me.tbTipo1.ResumeLayout(False)
        Me.tbTipo1.PerformLayout()
        CType(Me.pbProsegui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbFreccia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnComandi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbTipo1 As System.Windows.Forms.ToolStrip
    Friend WithEvents lbTipologia As System.Windows.Forms.ToolStripLabel
    Friend WithEvents C1 As ToolStripCheckBox
    Friend WithEvents C2 As ToolStripCheckBox
    Friend WithEvents C3 As ToolStripCheckBox
    Friend WithEvents C4 As ToolStripCheckBox
    Friend WithEvents C5 As ToolStripCheckBox
    Friend WithEvents C6 As ToolStripCheckBox
    Friend WithEvents C7 As ToolStripCheckBox
    Friend WithEvents C8 As ToolStripCheckBox
    Friend WithEvents C9 As ToolStripCheckBox
    Friend WithEvents C10 As ToolStripCheckBox
    Friend WithEvents C11 As ToolStripCheckBox
    Friend WithEvents C12 As ToolStripCheckBox
    Friend WithEvents C13 As ToolStripCheckBox
    Friend WithEvents C14 As ToolStripCheckBox
    Friend WithEvents C15 As ToolStripCheckBox
    Friend WithEvents C16 As ToolStripCheckBox
    Friend WithEvents C17 As ToolStripCheckBox
    Friend WithEvents C18 As ToolStripCheckBox
    Friend WithEvents C19 As ToolStripCheckBox
    Friend WithEvents C20 As ToolStripCheckBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblMessaggio As System.Windows.Forms.Label
    Friend WithEvents pbProsegui As System.Windows.Forms.PictureBox
    Friend WithEvents P1 As System.Windows.Forms.PictureBox
    Friend WithEvents P2 As System.Windows.Forms.PictureBox
    Friend WithEvents P3 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents pbFreccia As System.Windows.Forms.PictureBox
    Friend WithEvents P4 As System.Windows.Forms.PictureBox
    Friend WithEvents btnControlla As System.Windows.Forms.Button
    Friend WithEvents pnComandi As System.Windows.Forms.Panel
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents btnSuggerimento As System.Windows.Forms.Button
    Friend WithEvents btnTutorial As System.Windows.Forms.Button
    Friend WithEvents btnConsegna As System.Windows.Forms.Button
End Class
