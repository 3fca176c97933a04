<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEsercizioTipoR1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEsercizioTipoR1))
        Me.AutoVerbMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Annulla = New System.Windows.Forms.ToolStripMenuItem
        Me.Ripristina = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Taglia = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Copia = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.Incolla_Tutto = New System.Windows.Forms.ToolStripMenuItem
        Me.tbMappe = New System.Windows.Forms.ToolStrip
        Me.lbTipologia = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.C1 = New TortaRio.ToolStripCheckBox
        Me.C2 = New TortaRio.ToolStripCheckBox
        Me.C3 = New TortaRio.ToolStripCheckBox
        Me.C4 = New TortaRio.ToolStripCheckBox
        Me.C5 = New TortaRio.ToolStripCheckBox
        Me.C6 = New TortaRio.ToolStripCheckBox
        Me.C7 = New TortaRio.ToolStripCheckBox
        Me.C8 = New TortaRio.ToolStripCheckBox
        Me.C9 = New TortaRio.ToolStripCheckBox
        Me.C10 = New TortaRio.ToolStripCheckBox
        Me.C11 = New TortaRio.ToolStripCheckBox
        Me.C12 = New TortaRio.ToolStripCheckBox
        Me.C13 = New TortaRio.ToolStripCheckBox
        Me.C14 = New TortaRio.ToolStripCheckBox
        Me.C15 = New TortaRio.ToolStripCheckBox
        Me.C16 = New TortaRio.ToolStripCheckBox
        Me.C17 = New TortaRio.ToolStripCheckBox
        Me.C18 = New TortaRio.ToolStripCheckBox
        Me.C19 = New TortaRio.ToolStripCheckBox
        Me.C20 = New TortaRio.ToolStripCheckBox
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.picComandi = New System.Windows.Forms.Panel
        Me.cmdImpostazioni = New System.Windows.Forms.Button
        Me.cmdPausa = New System.Windows.Forms.Button
        Me.cmdLeggi = New System.Windows.Forms.Button
        Me.cmdApriDocumento = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.lblConsegna = New System.Windows.Forms.Label
        Me.pbProsegui = New System.Windows.Forms.PictureBox
        Me.tbRiassunto = New System.Windows.Forms.ToolStrip
        Me.rbSel = New TortaRio.ToolStripCheckBox
        Me.rbCanc = New TortaRio.ToolStripCheckBox
        Me.ToolStripLabel15 = New System.Windows.Forms.ToolStripLabel
        Me.btnEvidenzia = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.btnLeggiEvidenziato = New System.Windows.Forms.ToolStripButton
        Me.btnCancellaEvidenziazione = New System.Windows.Forms.ToolStripButton
        Me.btnElenco = New System.Windows.Forms.ToolStripButton
        Me.btnAnnullaCancellazione = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel26 = New System.Windows.Forms.ToolStripLabel
        Me.btnContaParole = New System.Windows.Forms.ToolStripButton
        Me.lblNumParole = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.txtTrova = New System.Windows.Forms.ToolStripTextBox
        Me.TbtnZoom = New System.Windows.Forms.ToolStripButton
        Me.btnZoomMeno = New System.Windows.Forms.ToolStripButton
        Me.RTB2 = New System.Windows.Forms.RichTextBox
        Me.RTB = New System.Windows.Forms.RichTextBox
        Me.btnGiu = New System.Windows.Forms.Button
        Me.btnSu = New System.Windows.Forms.Button
        Me.btnControlla = New System.Windows.Forms.Button
        Me.btnRichiudi = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pbAllarga = New System.Windows.Forms.PictureBox
        Me.pbRestringi = New System.Windows.Forms.PictureBox
        Me.btnImmagine = New System.Windows.Forms.Button
        Me.pnComandi = New System.Windows.Forms.Panel
        Me.btnMenu = New System.Windows.Forms.Button
        Me.btnSuggerimento = New System.Windows.Forms.Button
        Me.btnTutorial = New System.Windows.Forms.Button
        Me.btnConsegna = New System.Windows.Forms.Button
        Me.AutoVerbMenu.SuspendLayout()
        Me.tbMappe.SuspendLayout()
        Me.picComandi.SuspendLayout()
        CType(Me.pbProsegui, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbRiassunto.SuspendLayout()
        CType(Me.pbAllarga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRestringi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnComandi.SuspendLayout()
        Me.SuspendLayout()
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
        'tbMappe
        '
        Me.tbMappe.AutoSize = False
        Me.tbMappe.BackColor = System.Drawing.Color.MediumTurquoise
        Me.tbMappe.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tbMappe.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbTipologia, Me.ToolStripSplitButton1, Me.ToolStripLabel2, Me.C1, Me.C2, Me.C3, Me.C4, Me.C5, Me.C6, Me.C7, Me.C8, Me.C9, Me.C10, Me.C11, Me.C12, Me.C13, Me.C14, Me.C15, Me.C16, Me.C17, Me.C18, Me.C19, Me.C20, Me.ToolStripSeparator4})
        Me.tbMappe.Location = New System.Drawing.Point(0, 0)
        Me.tbMappe.Name = "tbMappe"
        Me.tbMappe.Size = New System.Drawing.Size(984, 44)
        Me.tbMappe.TabIndex = 91
        Me.tbMappe.Text = "ToolStrip2"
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
        Me.lbTipologia.Text = " RIASSUNTO"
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
        'picComandi
        '
        Me.picComandi.BackColor = System.Drawing.Color.PaleTurquoise
        Me.picComandi.Controls.Add(Me.cmdImpostazioni)
        Me.picComandi.Controls.Add(Me.cmdPausa)
        Me.picComandi.Controls.Add(Me.cmdLeggi)
        Me.picComandi.Controls.Add(Me.cmdApriDocumento)
        Me.picComandi.Controls.Add(Me.cmdStop)
        Me.picComandi.Cursor = System.Windows.Forms.Cursors.Default
        Me.picComandi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picComandi.Location = New System.Drawing.Point(17, 102)
        Me.picComandi.Name = "picComandi"
        Me.picComandi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picComandi.Size = New System.Drawing.Size(166, 48)
        Me.picComandi.TabIndex = 92
        Me.picComandi.TabStop = True
        '
        'cmdImpostazioni
        '
        Me.cmdImpostazioni.BackColor = System.Drawing.Color.Transparent
        Me.cmdImpostazioni.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdImpostazioni.Font = New System.Drawing.Font("Courier New", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImpostazioni.ForeColor = System.Drawing.Color.White
        Me.cmdImpostazioni.Image = CType(resources.GetObject("cmdImpostazioni.Image"), System.Drawing.Image)
        Me.cmdImpostazioni.Location = New System.Drawing.Point(121, 4)
        Me.cmdImpostazioni.Name = "cmdImpostazioni"
        Me.cmdImpostazioni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdImpostazioni.Size = New System.Drawing.Size(40, 40)
        Me.cmdImpostazioni.TabIndex = 20
        Me.cmdImpostazioni.Tag = "IMPOSTAZIONI"
        Me.cmdImpostazioni.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdImpostazioni.UseVisualStyleBackColor = False
        '
        'cmdPausa
        '
        Me.cmdPausa.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdPausa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPausa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPausa.Image = My.Resources.Resources.pausa_2
        Me.cmdPausa.Location = New System.Drawing.Point(82, 4)
        Me.cmdPausa.Name = "cmdPausa"
        Me.cmdPausa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPausa.Size = New System.Drawing.Size(40, 40)
        Me.cmdPausa.TabIndex = 19
        Me.cmdPausa.Tag = "PAUSA LETTURA"
        Me.cmdPausa.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdPausa.UseVisualStyleBackColor = False
        '
        'cmdLeggi
        '
        Me.cmdLeggi.AllowDrop = True
        Me.cmdLeggi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdLeggi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdLeggi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdLeggi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLeggi.Image = My.Resources.Resources.play
        Me.cmdLeggi.Location = New System.Drawing.Point(5, 4)
        Me.cmdLeggi.Name = "cmdLeggi"
        Me.cmdLeggi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLeggi.Size = New System.Drawing.Size(40, 40)
        Me.cmdLeggi.TabIndex = 15
        Me.cmdLeggi.Tag = "LEGGI"
        Me.cmdLeggi.UseVisualStyleBackColor = False
        '
        'cmdApriDocumento
        '
        Me.cmdApriDocumento.AllowDrop = True
        Me.cmdApriDocumento.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdApriDocumento.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdApriDocumento.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdApriDocumento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdApriDocumento.Image = CType(resources.GetObject("cmdApriDocumento.Image"), System.Drawing.Image)
        Me.cmdApriDocumento.Location = New System.Drawing.Point(173, 4)
        Me.cmdApriDocumento.Name = "cmdApriDocumento"
        Me.cmdApriDocumento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdApriDocumento.Size = New System.Drawing.Size(40, 40)
        Me.cmdApriDocumento.TabIndex = 14
        Me.cmdApriDocumento.Tag = "MODALITA' ESTESA"
        Me.cmdApriDocumento.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdApriDocumento.UseVisualStyleBackColor = False
        '
        'cmdStop
        '
        Me.cmdStop.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStop.Image = My.Resources.Resources._stop
        Me.cmdStop.Location = New System.Drawing.Point(44, 4)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStop.Size = New System.Drawing.Size(40, 40)
        Me.cmdStop.TabIndex = 13
        Me.cmdStop.Tag = "FERMA LETTURA"
        Me.cmdStop.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdStop.UseVisualStyleBackColor = False
        '
        'lblConsegna
        '
        Me.lblConsegna.AutoSize = False
        Me.lblConsegna.BackColor = System.Drawing.Color.White
        Me.lblConsegna.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConsegna.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsegna.Location = New System.Drawing.Point(261, 102)
        Me.lblConsegna.Name = "lblConsegna"
        Me.lblConsegna.Size = New System.Drawing.Size(618, 71)
        Me.lblConsegna.TabIndex = 93
        Me.lblConsegna.Text = "Premi il tasto PLAY per ascoltare il testo. Utilizzando gli " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appositi strumenti prova a crea" & _
            "re il tuo primo riassunto. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Appena finito di evidenziare, puoi controllare" & _
            " e poi proseguire." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblConsegna.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbProsegui
        '
        Me.pbProsegui.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbProsegui.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbProsegui.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbProsegui.Image = CType(resources.GetObject("pbProsegui.Image"), System.Drawing.Image)
        Me.pbProsegui.Location = New System.Drawing.Point(898, 106)
        Me.pbProsegui.Name = "pbProsegui"
        Me.pbProsegui.Size = New System.Drawing.Size(71, 67)
        Me.pbProsegui.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbProsegui.TabIndex = 94
        Me.pbProsegui.TabStop = False
        '
        'tbRiassunto
        '
        Me.tbRiassunto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbRiassunto.AutoSize = False
        Me.tbRiassunto.BackColor = System.Drawing.Color.PaleTurquoise
        Me.tbRiassunto.Dock = System.Windows.Forms.DockStyle.None
        Me.tbRiassunto.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRiassunto.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tbRiassunto.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.rbSel, Me.rbCanc, Me.ToolStripLabel15, Me.btnEvidenzia, Me.ToolStripButton1, Me.btnLeggiEvidenziato, Me.btnCancellaEvidenziazione, Me.btnElenco, Me.btnAnnullaCancellazione, Me.ToolStripLabel26, Me.btnContaParole, Me.lblNumParole, Me.ToolStripSeparator8, Me.ToolStripButton5, Me.txtTrova, Me.TbtnZoom, Me.btnZoomMeno})
        Me.tbRiassunto.Location = New System.Drawing.Point(0, 44)
        Me.tbRiassunto.Name = "tbRiassunto"
        Me.tbRiassunto.Size = New System.Drawing.Size(984, 40)
        Me.tbRiassunto.TabIndex = 95
        Me.tbRiassunto.Text = "ToolStrip2"
        '
        'rbSel
        '
        Me.rbSel.BackColor = System.Drawing.Color.Transparent
        Me.rbSel.Checked = True
        Me.rbSel.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSel.Name = "rbSel"
        Me.rbSel.Size = New System.Drawing.Size(88, 37)
        Me.rbSel.Text = "Conserva"
        Me.rbSel.ToolStripCheckBoxEnabled = True
        Me.rbSel.ToolTipText = "Conserva la Selezione"
        '
        'rbCanc
        '
        Me.rbCanc.BackColor = System.Drawing.Color.Transparent
        Me.rbCanc.Checked = False
        Me.rbCanc.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCanc.Name = "rbCanc"
        Me.rbCanc.Size = New System.Drawing.Size(61, 37)
        Me.rbCanc.Text = "Togli"
        Me.rbCanc.ToolStripCheckBoxEnabled = True
        Me.rbCanc.ToolTipText = "Togli la Selezione"
        Me.rbCanc.Visible = False
        '
        'ToolStripLabel15
        '
        Me.ToolStripLabel15.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel15.Name = "ToolStripLabel15"
        Me.ToolStripLabel15.Size = New System.Drawing.Size(27, 37)
        Me.ToolStripLabel15.Text = " | "
        '
        'btnEvidenzia
        '
        Me.btnEvidenzia.Image = My.Resources.Resources.evidenzia
        Me.btnEvidenzia.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnEvidenzia.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEvidenzia.Name = "btnEvidenzia"
        Me.btnEvidenzia.Size = New System.Drawing.Size(60, 37)
        Me.btnEvidenzia.Text = "F1"
        Me.btnEvidenzia.ToolTipText = "Seleziona"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton1.ForeColor = System.Drawing.Color.Red
        Me.ToolStripButton1.Image = My.Resources.Resources.evidenzia
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(38, 37)
        Me.ToolStripButton1.Text = "X"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.ToolStripButton1.ToolTipText = "Elimina evidenziato"
        '
        'btnLeggiEvidenziato
        '
        Me.btnLeggiEvidenziato.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLeggiEvidenziato.Image = My.Resources.Resources.Leggi_giallo
        Me.btnLeggiEvidenziato.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnLeggiEvidenziato.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLeggiEvidenziato.Name = "btnLeggiEvidenziato"
        Me.btnLeggiEvidenziato.Size = New System.Drawing.Size(36, 37)
        Me.btnLeggiEvidenziato.Text = "Leggi la Selezione"
        '
        'btnCancellaEvidenziazione
        '
        Me.btnCancellaEvidenziazione.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCancellaEvidenziazione.Image = My.Resources.Resources.gomma
        Me.btnCancellaEvidenziazione.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnCancellaEvidenziazione.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancellaEvidenziazione.Name = "btnCancellaEvidenziazione"
        Me.btnCancellaEvidenziazione.Size = New System.Drawing.Size(36, 37)
        Me.btnCancellaEvidenziazione.Text = "Conserva la Selezione"
        '
        'btnElenco
        '
        Me.btnElenco.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnElenco.Image = My.Resources.Resources.ListBullets
        Me.btnElenco.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnElenco.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnElenco.Name = "btnElenco"
        Me.btnElenco.Size = New System.Drawing.Size(28, 37)
        Me.btnElenco.Text = "Crea Elenco"
        '
        'btnAnnullaCancellazione
        '
        Me.btnAnnullaCancellazione.BackColor = System.Drawing.Color.PaleTurquoise
        Me.btnAnnullaCancellazione.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAnnullaCancellazione.Image = CType(resources.GetObject("btnAnnullaCancellazione.Image"), System.Drawing.Image)
        Me.btnAnnullaCancellazione.ImageTransparentColor = System.Drawing.Color.White
        Me.btnAnnullaCancellazione.Name = "btnAnnullaCancellazione"
        Me.btnAnnullaCancellazione.Size = New System.Drawing.Size(28, 37)
        Me.btnAnnullaCancellazione.Text = "Annulla Cancellazione"
        '
        'ToolStripLabel26
        '
        Me.ToolStripLabel26.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel26.Name = "ToolStripLabel26"
        Me.ToolStripLabel26.Size = New System.Drawing.Size(27, 37)
        Me.ToolStripLabel26.Text = " | "
        '
        'btnContaParole
        '
        Me.btnContaParole.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnContaParole.Image = CType(resources.GetObject("btnContaParole.Image"), System.Drawing.Image)
        Me.btnContaParole.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnContaParole.Name = "btnContaParole"
        Me.btnContaParole.Size = New System.Drawing.Size(97, 37)
        Me.btnContaParole.Text = "Conta Parole"
        '
        'lblNumParole
        '
        Me.lblNumParole.AutoSize = False
        Me.lblNumParole.BackColor = System.Drawing.Color.White
        Me.lblNumParole.BackgroundImage = My.Resources.Resources.sfondo
        Me.lblNumParole.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumParole.Image = My.Resources.Resources.sfondo
        Me.lblNumParole.Name = "lblNumParole"
        Me.lblNumParole.Size = New System.Drawing.Size(60, 24)
        Me.lblNumParole.Text = "0"
        Me.lblNumParole.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 40)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.BackgroundImage = My.Resources.Resources.sfondo_gr
        Me.ToolStripButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(67, 37)
        Me.ToolStripButton5.Text = " TROVA "
        Me.ToolStripButton5.ToolTipText = "trova parola"
        '
        'txtTrova
        '
        Me.txtTrova.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrova.Name = "txtTrova"
        Me.txtTrova.Size = New System.Drawing.Size(200, 40)
        Me.txtTrova.TextBox.MinimumSize = New System.Drawing.Size(200, 0)
        '
        'TbtnZoom
        '
        Me.TbtnZoom.BackColor = System.Drawing.Color.Transparent
        Me.TbtnZoom.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TbtnZoom.Image = My.Resources.Resources.zoom_1
        Me.TbtnZoom.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TbtnZoom.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TbtnZoom.Name = "TbtnZoom"
        Me.TbtnZoom.Size = New System.Drawing.Size(36, 37)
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
        Me.btnZoomMeno.Size = New System.Drawing.Size(36, 37)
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
        Me.RTB2.HideSelection = False
        Me.RTB2.Location = New System.Drawing.Point(510, 199)
        Me.RTB2.Name = "RTB2"
        Me.RTB2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RTB2.Size = New System.Drawing.Size(450, 435)
        Me.RTB2.TabIndex = 97
        Me.RTB2.Text = "Controllo"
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
        Me.RTB.HideSelection = False
        Me.RTB.Location = New System.Drawing.Point(12, 200)
        Me.RTB.Name = "RTB"
        Me.RTB.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RTB.Size = New System.Drawing.Size(900, 435)
        Me.RTB.TabIndex = 96
        Me.RTB.Text = "Riassunto"
        '
        'btnGiu
        '
        Me.btnGiu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnGiu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGiu.Image = CType(resources.GetObject("btnGiu.Image"), System.Drawing.Image)
        Me.btnGiu.Location = New System.Drawing.Point(470, 596)
        Me.btnGiu.Name = "btnGiu"
        Me.btnGiu.Size = New System.Drawing.Size(37, 39)
        Me.btnGiu.TabIndex = 99
        Me.btnGiu.UseVisualStyleBackColor = True
        '
        'btnSu
        '
        Me.btnSu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSu.Image = CType(resources.GetObject("btnSu.Image"), System.Drawing.Image)
        Me.btnSu.Location = New System.Drawing.Point(470, 200)
        Me.btnSu.Name = "btnSu"
        Me.btnSu.Size = New System.Drawing.Size(37, 39)
        Me.btnSu.TabIndex = 100
        Me.btnSu.UseVisualStyleBackColor = True
        '
        'btnControlla
        '
        Me.btnControlla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnControlla.BackColor = System.Drawing.Color.PaleTurquoise
        Me.btnControlla.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnControlla.Location = New System.Drawing.Point(910, 199)
        Me.btnControlla.Name = "btnControlla"
        Me.btnControlla.Size = New System.Drawing.Size(60, 435)
        Me.btnControlla.TabIndex = 101
        Me.btnControlla.Text = "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A"
        Me.btnControlla.UseVisualStyleBackColor = False
        '
        'btnRichiudi
        '
        Me.btnRichiudi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRichiudi.Image = CType(resources.GetObject("btnRichiudi.Image"), System.Drawing.Image)
        Me.btnRichiudi.Location = New System.Drawing.Point(470, 386)
        Me.btnRichiudi.Name = "btnRichiudi"
        Me.btnRichiudi.Size = New System.Drawing.Size(37, 39)
        Me.btnRichiudi.TabIndex = 102
        Me.ToolTip1.SetToolTip(Me.btnRichiudi, "RICHIUDI")
        Me.btnRichiudi.UseVisualStyleBackColor = True
        '
        'pbAllarga
        '
        Me.pbAllarga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbAllarga.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAllarga.Image = My.Resources.Resources.allarga
        Me.pbAllarga.Location = New System.Drawing.Point(944, 6)
        Me.pbAllarga.Name = "pbAllarga"
        Me.pbAllarga.Size = New System.Drawing.Size(32, 32)
        Me.pbAllarga.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbAllarga.TabIndex = 122
        Me.pbAllarga.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAllarga, "Allarga")
        '
        'pbRestringi
        '
        Me.pbRestringi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbRestringi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbRestringi.Image = My.Resources.Resources.Restringi
        Me.pbRestringi.Location = New System.Drawing.Point(898, 6)
        Me.pbRestringi.Name = "pbRestringi"
        Me.pbRestringi.Size = New System.Drawing.Size(32, 32)
        Me.pbRestringi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRestringi.TabIndex = 123
        Me.pbRestringi.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbRestringi, "Restringi")
        '
        'btnImmagine
        '
        Me.btnImmagine.BackColor = System.Drawing.Color.PaleTurquoise
        Me.btnImmagine.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImmagine.Location = New System.Drawing.Point(37, 158)
        Me.btnImmagine.Name = "btnImmagine"
        Me.btnImmagine.Size = New System.Drawing.Size(130, 31)
        Me.btnImmagine.TabIndex = 103
        Me.btnImmagine.Text = "IMMAGINE"
        Me.btnImmagine.UseVisualStyleBackColor = False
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
        Me.pnComandi.Location = New System.Drawing.Point(0, 640)
        Me.pnComandi.Name = "pnComandi"
        Me.pnComandi.Size = New System.Drawing.Size(984, 71)
        Me.pnComandi.TabIndex = 124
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
        'frmEsercizioTipoR1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightCyan
        Me.ClientSize = New System.Drawing.Size(984, 711)
        Me.ControlBox = False
        Me.Controls.Add(Me.RTB)
        Me.Controls.Add(Me.pnComandi)
        Me.Controls.Add(Me.pbRestringi)
        Me.Controls.Add(Me.pbAllarga)
        Me.Controls.Add(Me.btnImmagine)
        Me.Controls.Add(Me.btnControlla)
        Me.Controls.Add(Me.btnSu)
        Me.Controls.Add(Me.btnGiu)
        Me.Controls.Add(Me.tbRiassunto)
        Me.Controls.Add(Me.lblConsegna)
        Me.Controls.Add(Me.pbProsegui)
        Me.Controls.Add(Me.picComandi)
        Me.Controls.Add(Me.tbMappe)
        Me.Controls.Add(Me.btnRichiudi)
        Me.Controls.Add(Me.RTB2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmEsercizioTipoR1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Project_4s"
        Me.TopMost = True
        Me.AutoVerbMenu.ResumeLayout(False)
        Me.tbMappe.ResumeLayout(False)
        Me.tbMappe.PerformLayout()
        Me.picComandi.ResumeLayout(False)
        CType(Me.pbProsegui, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbRiassunto.ResumeLayout(False)
        Me.tbRiassunto.PerformLayout()
        CType(Me.pbAllarga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRestringi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnComandi.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AutoVerbMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Annulla As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ripristina As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Taglia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Copia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Incolla_Tutto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbMappe As System.Windows.Forms.ToolStrip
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
    Public WithEvents picComandi As System.Windows.Forms.Panel
    Public WithEvents cmdImpostazioni As System.Windows.Forms.Button
    Public WithEvents cmdPausa As System.Windows.Forms.Button
    Friend WithEvents cmdLeggi As System.Windows.Forms.Button
    Public WithEvents cmdApriDocumento As System.Windows.Forms.Button
    Public WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents lblConsegna As System.Windows.Forms.Label
    Friend WithEvents pbProsegui As System.Windows.Forms.PictureBox
    Friend WithEvents tbRiassunto As System.Windows.Forms.ToolStrip
    Friend WithEvents rbSel As TortaRio.ToolStripCheckBox
    Friend WithEvents rbCanc As TortaRio.ToolStripCheckBox
    Friend WithEvents ToolStripLabel15 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnEvidenzia As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLeggiEvidenziato As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancellaEvidenziazione As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnElenco As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel26 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnContaParole As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblNumParole As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnAnnullaCancellazione As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtTrova As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RTB2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RTB As System.Windows.Forms.RichTextBox
    Friend WithEvents btnGiu As System.Windows.Forms.Button
    Friend WithEvents btnSu As System.Windows.Forms.Button
    Friend WithEvents btnControlla As System.Windows.Forms.Button
    Friend WithEvents btnRichiudi As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnImmagine As System.Windows.Forms.Button
    Friend WithEvents pbAllarga As System.Windows.Forms.PictureBox
    Friend WithEvents pbRestringi As System.Windows.Forms.PictureBox
    Friend WithEvents TbtnZoom As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnZoomMeno As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnComandi As System.Windows.Forms.Panel
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents btnSuggerimento As System.Windows.Forms.Button
    Friend WithEvents btnTutorial As System.Windows.Forms.Button
    Friend WithEvents btnConsegna As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton

End Class
