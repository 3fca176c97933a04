<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEserciziotipoMM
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEserciziotipoMM))
        Me.RTB = New System.Windows.Forms.RichTextBox()
        Me.AutoVerbMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Annulla = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ripristina = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Taglia = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Copia = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Incolla_Tutto = New System.Windows.Forms.ToolStripMenuItem()
        Me.tbTipo1 = New System.Windows.Forms.ToolStrip()
        Me.lbTipologia = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSeparator()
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
        Me.tbMappe = New System.Windows.Forms.ToolStrip()
        Me.btnLeggi = New System.Windows.Forms.ToolStripButton()
        Me.btnStop = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.btnF0 = New System.Windows.Forms.ToolStripButton()
        Me.btnF1 = New System.Windows.Forms.ToolStripButton()
        Me.btnF2 = New System.Windows.Forms.ToolStripButton()
        Me.btnF3 = New System.Windows.Forms.ToolStripButton()
        Me.btnF4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel29 = New System.Windows.Forms.ToolStripLabel()
        Me.btnM1 = New System.Windows.Forms.ToolStripButton()
        Me.btnM2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel30 = New System.Windows.Forms.ToolStripLabel()
        Me.btnAnnullaMappa = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btnFreccia = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.btnDomande = New System.Windows.Forms.ToolStripButton()
        Me.btnImmagine = New System.Windows.Forms.ToolStripButton()
        Me.TbtnZoom = New System.Windows.Forms.ToolStripButton()
        Me.btnZoomMeno = New System.Windows.Forms.ToolStripButton()
        Me.RTB2 = New System.Windows.Forms.RichTextBox()
        Me.pbProsegui = New System.Windows.Forms.PictureBox()
        Me.btnControlla = New System.Windows.Forms.Button()
        Me.btnSu = New System.Windows.Forms.Button()
        Me.btnGiu = New System.Windows.Forms.Button()
        Me.btnRichiudi = New System.Windows.Forms.Button()
        Me.pnComandi = New System.Windows.Forms.Panel()
        Me.btnMenu = New System.Windows.Forms.Button()
        Me.btnSuggerimento = New System.Windows.Forms.Button()
        Me.btnTutorial = New System.Windows.Forms.Button()
        Me.btnConsegna = New System.Windows.Forms.Button()
        Me.pbRestringi = New System.Windows.Forms.PictureBox()
        Me.pbAllarga = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AutoVerbMenu.SuspendLayout()
        Me.tbTipo1.SuspendLayout()
        Me.tbMappe.SuspendLayout()
        CType(Me.pbProsegui, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnComandi.SuspendLayout()
        CType(Me.pbRestringi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAllarga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RTB
        '
        Me.RTB.AcceptsTab = True
        Me.RTB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RTB.BackColor = System.Drawing.Color.White
        Me.RTB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RTB.ContextMenuStrip = Me.AutoVerbMenu
        Me.RTB.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTB.Location = New System.Drawing.Point(15, 160)
        Me.RTB.Name = "RTB"
        Me.RTB.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RTB.Size = New System.Drawing.Size(900, 480)
        Me.RTB.TabIndex = 0
        Me.RTB.Text = "123"
        '
        'AutoVerbMenu
        '
        Me.AutoVerbMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Annulla, Me.Ripristina, Me.ToolStripSeparator1, Me.Taglia, Me.ToolStripSeparator2, Me.Copia, Me.ToolStripSeparator3, Me.Incolla_Tutto})
        Me.AutoVerbMenu.Name = "AutoVerbMenu"
        Me.AutoVerbMenu.ShowImageMargin = False
        Me.AutoVerbMenu.Size = New System.Drawing.Size(148, 132)
        '
        'Annulla
        '
        Me.Annulla.Name = "Annulla"
        Me.Annulla.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.Annulla.Size = New System.Drawing.Size(147, 22)
        Me.Annulla.Text = "Annulla"
        '
        'Ripristina
        '
        Me.Ripristina.Name = "Ripristina"
        Me.Ripristina.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.Ripristina.Size = New System.Drawing.Size(147, 22)
        Me.Ripristina.Text = "Ripristina"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(144, 6)
        '
        'Taglia
        '
        Me.Taglia.Name = "Taglia"
        Me.Taglia.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.Taglia.Size = New System.Drawing.Size(147, 22)
        Me.Taglia.Text = "Taglia"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(144, 6)
        '
        'Copia
        '
        Me.Copia.Name = "Copia"
        Me.Copia.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.Copia.Size = New System.Drawing.Size(147, 22)
        Me.Copia.Text = "Copia"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(144, 6)
        '
        'Incolla_Tutto
        '
        Me.Incolla_Tutto.Name = "Incolla_Tutto"
        Me.Incolla_Tutto.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.Incolla_Tutto.Size = New System.Drawing.Size(147, 22)
        Me.Incolla_Tutto.Text = "Incolla"
        '
        'tbTipo1
        '
        Me.tbTipo1.AutoSize = False
        Me.tbTipo1.BackColor = System.Drawing.Color.MediumTurquoise
        Me.tbTipo1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tbTipo1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbTipologia, Me.ToolStripSplitButton1, Me.ToolStripLabel2, Me.C1, Me.C2, Me.C3, Me.C4, Me.C5, Me.C6, Me.C7, Me.C8, Me.C9, Me.C10, Me.C11, Me.C12, Me.C13, Me.C14, Me.C15, Me.C16, Me.C17, Me.C18, Me.C19, Me.C20, Me.ToolStripSeparator4})
        Me.tbTipo1.Location = New System.Drawing.Point(0, 0)
        Me.tbTipo1.Name = "tbTipo1"
        Me.tbTipo1.Size = New System.Drawing.Size(984, 44)
        Me.tbTipo1.TabIndex = 92
        Me.tbTipo1.Text = "ToolStrip2"
        '
        'lbTipologia
        '
        Me.lbTipologia.AutoSize = False
        Me.lbTipologia.BackColor = System.Drawing.Color.Ivory
        Me.lbTipologia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lbTipologia.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTipologia.ForeColor = System.Drawing.Color.White
        Me.lbTipologia.Name = "lbTipologia"
        Me.lbTipologia.Size = New System.Drawing.Size(260, 41)
        Me.lbTipologia.Text = "  MAPPE "
        Me.lbTipologia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(6, 44)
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
        'tbMappe
        '
        Me.tbMappe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbMappe.AutoSize = False
        Me.tbMappe.BackColor = System.Drawing.Color.PaleTurquoise
        Me.tbMappe.Dock = System.Windows.Forms.DockStyle.None
        Me.tbMappe.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tbMappe.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnLeggi, Me.btnStop, Me.ToolStripButton1, Me.ToolStripLabel3, Me.btnF0, Me.btnF1, Me.btnF2, Me.btnF3, Me.btnF4, Me.ToolStripLabel29, Me.btnM1, Me.btnM2, Me.ToolStripLabel30, Me.btnAnnullaMappa, Me.ToolStripLabel1, Me.btnFreccia, Me.ToolStripButton2, Me.btnDomande, Me.btnImmagine, Me.TbtnZoom, Me.btnZoomMeno})
        Me.tbMappe.Location = New System.Drawing.Point(0, 44)
        Me.tbMappe.Name = "tbMappe"
        Me.tbMappe.Size = New System.Drawing.Size(984, 39)
        Me.tbMappe.TabIndex = 93
        Me.tbMappe.Text = "ToolStrip2"
        '
        'btnLeggi
        '
        Me.btnLeggi.BackColor = System.Drawing.Color.Transparent
        Me.btnLeggi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLeggi.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.btnLeggi.Image = CType(resources.GetObject("btnLeggi.Image"), System.Drawing.Image)
        Me.btnLeggi.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnLeggi.ImageTransparentColor = System.Drawing.Color.DarkOrchid
        Me.btnLeggi.Name = "btnLeggi"
        Me.btnLeggi.Size = New System.Drawing.Size(36, 36)
        Me.btnLeggi.Text = "Leggi"
        Me.btnLeggi.ToolTipText = " LEGGI "
        '
        'btnStop
        '
        Me.btnStop.BackColor = System.Drawing.Color.Transparent
        Me.btnStop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnStop.Image = CType(resources.GetObject("btnStop.Image"), System.Drawing.Image)
        Me.btnStop.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnStop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(36, 36)
        Me.btnStop.Text = "Stop"
        Me.btnStop.ToolTipText = "Ferma la lettura"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.Strumenti_3
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(28, 36)
        Me.ToolStripButton1.Text = "Impostazioni"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(27, 36)
        Me.ToolStripLabel3.Text = " | "
        '
        'btnF0
        '
        Me.btnF0.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF0.Image = CType(resources.GetObject("btnF0.Image"), System.Drawing.Image)
        Me.btnF0.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnF0.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnF0.Name = "btnF0"
        Me.btnF0.Size = New System.Drawing.Size(57, 36)
        Me.btnF0.Text = "F1"
        Me.btnF0.ToolTipText = "F1 - Titolo"
        '
        'btnF1
        '
        Me.btnF1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF1.Image = CType(resources.GetObject("btnF1.Image"), System.Drawing.Image)
        Me.btnF1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnF1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnF1.Name = "btnF1"
        Me.btnF1.Size = New System.Drawing.Size(57, 36)
        Me.btnF1.Text = "F2"
        Me.btnF1.ToolTipText = "F2 - Nodo 1° livello"
        '
        'btnF2
        '
        Me.btnF2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF2.Image = CType(resources.GetObject("btnF2.Image"), System.Drawing.Image)
        Me.btnF2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnF2.ImageTransparentColor = System.Drawing.Color.Pink
        Me.btnF2.Name = "btnF2"
        Me.btnF2.Size = New System.Drawing.Size(57, 36)
        Me.btnF2.Text = "F3"
        Me.btnF2.ToolTipText = "F3 - Nodo 2° livello"
        '
        'btnF3
        '
        Me.btnF3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF3.Image = CType(resources.GetObject("btnF3.Image"), System.Drawing.Image)
        Me.btnF3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnF3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnF3.Name = "btnF3"
        Me.btnF3.Size = New System.Drawing.Size(57, 36)
        Me.btnF3.Text = "F4"
        Me.btnF3.ToolTipText = "F4 - Nodo 3° livello"
        '
        'btnF4
        '
        Me.btnF4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF4.Image = CType(resources.GetObject("btnF4.Image"), System.Drawing.Image)
        Me.btnF4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnF4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnF4.Name = "btnF4"
        Me.btnF4.Size = New System.Drawing.Size(57, 36)
        Me.btnF4.Text = "F5"
        Me.btnF4.ToolTipText = "F5 - nodo 4° livello"
        '
        'ToolStripLabel29
        '
        Me.ToolStripLabel29.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel29.Name = "ToolStripLabel29"
        Me.ToolStripLabel29.Size = New System.Drawing.Size(27, 36)
        Me.ToolStripLabel29.Text = " | "
        '
        'btnM1
        '
        Me.btnM1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnM1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnM1.Image = CType(resources.GetObject("btnM1.Image"), System.Drawing.Image)
        Me.btnM1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnM1.Name = "btnM1"
        Me.btnM1.Size = New System.Drawing.Size(36, 36)
        Me.btnM1.Text = "M1"
        Me.btnM1.ToolTipText = "Prepara la Mappa "
        '
        'btnM2
        '
        Me.btnM2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnM2.Enabled = False
        Me.btnM2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnM2.Image = CType(resources.GetObject("btnM2.Image"), System.Drawing.Image)
        Me.btnM2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnM2.Name = "btnM2"
        Me.btnM2.Size = New System.Drawing.Size(36, 36)
        Me.btnM2.Text = "M2"
        Me.btnM2.ToolTipText = "Crea la Mappa"
        '
        'ToolStripLabel30
        '
        Me.ToolStripLabel30.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel30.Name = "ToolStripLabel30"
        Me.ToolStripLabel30.Size = New System.Drawing.Size(27, 36)
        Me.ToolStripLabel30.Text = " | "
        '
        'btnAnnullaMappa
        '
        Me.btnAnnullaMappa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAnnullaMappa.Image = CType(resources.GetObject("btnAnnullaMappa.Image"), System.Drawing.Image)
        Me.btnAnnullaMappa.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAnnullaMappa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAnnullaMappa.Name = "btnAnnullaMappa"
        Me.btnAnnullaMappa.Size = New System.Drawing.Size(36, 36)
        Me.btnAnnullaMappa.Text = "Annulla Cancellazione"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(27, 36)
        Me.ToolStripLabel1.Text = " | "
        '
        'btnFreccia
        '
        Me.btnFreccia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnFreccia.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFreccia.Image = CType(resources.GetObject("btnFreccia.Image"), System.Drawing.Image)
        Me.btnFreccia.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFreccia.Name = "btnFreccia"
        Me.btnFreccia.Size = New System.Drawing.Size(56, 36)
        Me.btnFreccia.Text = "--->"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.gomma
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(28, 36)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'btnDomande
        '
        Me.btnDomande.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnDomande.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnDomande.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDomande.ForeColor = System.Drawing.Color.White
        Me.btnDomande.Image = CType(resources.GetObject("btnDomande.Image"), System.Drawing.Image)
        Me.btnDomande.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDomande.Name = "btnDomande"
        Me.btnDomande.Size = New System.Drawing.Size(98, 36)
        Me.btnDomande.Text = "DOMANDE"
        '
        'btnImmagine
        '
        Me.btnImmagine.BackColor = System.Drawing.Color.Indigo
        Me.btnImmagine.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnImmagine.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImmagine.ForeColor = System.Drawing.Color.White
        Me.btnImmagine.Image = CType(resources.GetObject("btnImmagine.Image"), System.Drawing.Image)
        Me.btnImmagine.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnImmagine.Name = "btnImmagine"
        Me.btnImmagine.Size = New System.Drawing.Size(98, 36)
        Me.btnImmagine.Text = "IMMAGINE"
        '
        'TbtnZoom
        '
        Me.TbtnZoom.BackColor = System.Drawing.Color.Transparent
        Me.TbtnZoom.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TbtnZoom.Image = My.Resources.Resources.zoom_1
        Me.TbtnZoom.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TbtnZoom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TbtnZoom.Name = "TbtnZoom"
        Me.TbtnZoom.Size = New System.Drawing.Size(36, 36)
        Me.TbtnZoom.Text = "zoom +"
        Me.TbtnZoom.ToolTipText = "Zoom +"
        '
        'btnZoomMeno
        '
        Me.btnZoomMeno.BackColor = System.Drawing.Color.Transparent
        Me.btnZoomMeno.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnZoomMeno.Image = My.Resources.Resources.zoom_
        Me.btnZoomMeno.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnZoomMeno.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnZoomMeno.Name = "btnZoomMeno"
        Me.btnZoomMeno.Size = New System.Drawing.Size(36, 36)
        Me.btnZoomMeno.Text = "zoom -"
        Me.btnZoomMeno.ToolTipText = "Zoom -"
        '
        'RTB2
        '
        Me.RTB2.AcceptsTab = True
        Me.RTB2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RTB2.BackColor = System.Drawing.Color.White
        Me.RTB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RTB2.ContextMenuStrip = Me.AutoVerbMenu
        Me.RTB2.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTB2.Location = New System.Drawing.Point(510, 163)
        Me.RTB2.Name = "RTB2"
        Me.RTB2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RTB2.Size = New System.Drawing.Size(400, 476)
        Me.RTB2.TabIndex = 95
        Me.RTB2.Text = "123"
        '
        'pbProsegui
        '
        Me.pbProsegui.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbProsegui.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbProsegui.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbProsegui.Image = CType(resources.GetObject("pbProsegui.Image"), System.Drawing.Image)
        Me.pbProsegui.Location = New System.Drawing.Point(910, 93)
        Me.pbProsegui.Name = "pbProsegui"
        Me.pbProsegui.Size = New System.Drawing.Size(71, 62)
        Me.pbProsegui.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbProsegui.TabIndex = 96
        Me.pbProsegui.TabStop = False
        '
        'btnControlla
        '
        Me.btnControlla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnControlla.BackColor = System.Drawing.Color.PaleTurquoise
        Me.btnControlla.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnControlla.Location = New System.Drawing.Point(920, 160)
        Me.btnControlla.Name = "btnControlla"
        Me.btnControlla.Size = New System.Drawing.Size(57, 479)
        Me.btnControlla.TabIndex = 104
        Me.btnControlla.Text = "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A"
        Me.btnControlla.UseVisualStyleBackColor = False
        '
        'btnSu
        '
        Me.btnSu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSu.Image = CType(resources.GetObject("btnSu.Image"), System.Drawing.Image)
        Me.btnSu.Location = New System.Drawing.Point(450, 167)
        Me.btnSu.Name = "btnSu"
        Me.btnSu.Size = New System.Drawing.Size(37, 39)
        Me.btnSu.TabIndex = 103
        Me.btnSu.UseVisualStyleBackColor = True
        '
        'btnGiu
        '
        Me.btnGiu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGiu.Image = CType(resources.GetObject("btnGiu.Image"), System.Drawing.Image)
        Me.btnGiu.Location = New System.Drawing.Point(450, 600)
        Me.btnGiu.Name = "btnGiu"
        Me.btnGiu.Size = New System.Drawing.Size(37, 39)
        Me.btnGiu.TabIndex = 102
        Me.btnGiu.UseVisualStyleBackColor = True
        '
        'btnRichiudi
        '
        Me.btnRichiudi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRichiudi.Image = CType(resources.GetObject("btnRichiudi.Image"), System.Drawing.Image)
        Me.btnRichiudi.Location = New System.Drawing.Point(450, 390)
        Me.btnRichiudi.Name = "btnRichiudi"
        Me.btnRichiudi.Size = New System.Drawing.Size(37, 39)
        Me.btnRichiudi.TabIndex = 121
        Me.btnRichiudi.UseVisualStyleBackColor = True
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
        Me.pnComandi.Location = New System.Drawing.Point(0, 645)
        Me.pnComandi.Name = "pnComandi"
        Me.pnComandi.Size = New System.Drawing.Size(984, 71)
        Me.pnComandi.TabIndex = 122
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
        'pbRestringi
        '
        Me.pbRestringi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbRestringi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbRestringi.Image = My.Resources.Resources.Restringi
        Me.pbRestringi.Location = New System.Drawing.Point(898, 4)
        Me.pbRestringi.Name = "pbRestringi"
        Me.pbRestringi.Size = New System.Drawing.Size(32, 32)
        Me.pbRestringi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRestringi.TabIndex = 125
        Me.pbRestringi.TabStop = False
        '
        'pbAllarga
        '
        Me.pbAllarga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbAllarga.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAllarga.Image = My.Resources.Resources.allarga
        Me.pbAllarga.Location = New System.Drawing.Point(942, 4)
        Me.pbAllarga.Name = "pbAllarga"
        Me.pbAllarga.Size = New System.Drawing.Size(32, 32)
        Me.pbAllarga.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbAllarga.TabIndex = 124
        Me.pbAllarga.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(244, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(441, 62)
        Me.Label1.TabIndex = 126
        Me.Label1.Text = "Rileggi la consegna"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'frmEserciziotipoMM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightCyan
        Me.ClientSize = New System.Drawing.Size(984, 711)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pbRestringi)
        Me.Controls.Add(Me.pbAllarga)
        Me.Controls.Add(Me.pnComandi)
        Me.Controls.Add(Me.pbProsegui)
        Me.Controls.Add(Me.RTB)
        Me.Controls.Add(Me.btnControlla)
        Me.Controls.Add(Me.btnSu)
        Me.Controls.Add(Me.btnGiu)
        Me.Controls.Add(Me.RTB2)
        Me.Controls.Add(Me.tbMappe)
        Me.Controls.Add(Me.tbTipo1)
        Me.Controls.Add(Me.btnRichiudi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmEserciziotipoMM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                                                              " & _
            "                                                                                " & _
            "                "
        Me.TopMost = True
        Me.AutoVerbMenu.ResumeLayout(False)
        Me.tbTipo1.ResumeLayout(False)
        Me.tbTipo1.PerformLayout()
        Me.tbMappe.ResumeLayout(False)
        Me.tbMappe.PerformLayout()
        CType(Me.pbProsegui, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnComandi.ResumeLayout(False)
        CType(Me.pbRestringi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAllarga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RTB As System.Windows.Forms.RichTextBox
    Friend WithEvents AutoVerbMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Annulla As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ripristina As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Taglia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Copia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Incolla_Tutto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbTipo1 As System.Windows.Forms.ToolStrip
    Friend WithEvents lbTipologia As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents C1 As TortaRio.ToolStripCheckBox
    Friend WithEvents C2 As TortaRio.ToolStripCheckBox
    Friend WithEvents C3 As TortaRio.ToolStripCheckBox
    Friend WithEvents C4 As TortaRio.ToolStripCheckBox
    Friend WithEvents C5 As TortaRio.ToolStripCheckBox
    Friend WithEvents C6 As TortaRio.ToolStripCheckBox
    Friend WithEvents C7 As TortaRio.ToolStripCheckBox
    Friend WithEvents C8 As TortaRio.ToolStripCheckBox
    Friend WithEvents C9 As TortaRio.ToolStripCheckBox
    Friend WithEvents C10 As TortaRio.ToolStripCheckBox
    Friend WithEvents C11 As TortaRio.ToolStripCheckBox
    Friend WithEvents C12 As TortaRio.ToolStripCheckBox
    Friend WithEvents C13 As TortaRio.ToolStripCheckBox
    Friend WithEvents C14 As TortaRio.ToolStripCheckBox
    Friend WithEvents C15 As TortaRio.ToolStripCheckBox
    Friend WithEvents C16 As TortaRio.ToolStripCheckBox
    Friend WithEvents C17 As TortaRio.ToolStripCheckBox
    Friend WithEvents C18 As TortaRio.ToolStripCheckBox
    Friend WithEvents C19 As TortaRio.ToolStripCheckBox
    Friend WithEvents C20 As TortaRio.ToolStripCheckBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tbMappe As System.Windows.Forms.ToolStrip
    Friend WithEvents btnF0 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnF1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnF2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnF3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnF4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel29 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnM1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnM2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel30 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnAnnullaMappa As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RTB2 As System.Windows.Forms.RichTextBox
    Friend WithEvents pbProsegui As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnControlla As System.Windows.Forms.Button
    Friend WithEvents btnSu As System.Windows.Forms.Button
    Friend WithEvents btnGiu As System.Windows.Forms.Button
    Friend WithEvents btnDomande As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnFreccia As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLeggi As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnStop As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnImmagine As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRichiudi As System.Windows.Forms.Button
    Friend WithEvents pnComandi As System.Windows.Forms.Panel
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents btnSuggerimento As System.Windows.Forms.Button
    Friend WithEvents btnTutorial As System.Windows.Forms.Button
    Friend WithEvents btnConsegna As System.Windows.Forms.Button
    Friend WithEvents pbRestringi As System.Windows.Forms.PictureBox
    Friend WithEvents pbAllarga As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbtnZoom As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnZoomMeno As System.Windows.Forms.ToolStripButton
End Class
