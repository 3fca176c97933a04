<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEsercizioTipoRV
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEsercizioTipoRV))
        Me.AutoVerbMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Annulla = New System.Windows.Forms.ToolStripMenuItem
        Me.Ripristina = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Taglia = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Copia = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.Incolla_Tutto = New System.Windows.Forms.ToolStripMenuItem
        Me.tbTipo1 = New System.Windows.Forms.ToolStrip
        Me.lbTipologia = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSeparator
        Me.C1 = New ToolStripCheckBox
        Me.C2 = New ToolStripCheckBox
        Me.C3 = New ToolStripCheckBox
        Me.C4 = New ToolStripCheckBox
        Me.C5 = New ToolStripCheckBox
        Me.C6 = New ToolStripCheckBox
        Me.C7 = New ToolStripCheckBox
        Me.C8 = New ToolStripCheckBox
        Me.C9 = New ToolStripCheckBox
        Me.C10 = New ToolStripCheckBox
        Me.C11 = New ToolStripCheckBox
        Me.C12 = New ToolStripCheckBox
        Me.C13 = New ToolStripCheckBox
        Me.C14 = New ToolStripCheckBox
        Me.C15 = New ToolStripCheckBox
        Me.C16 = New ToolStripCheckBox
        Me.C17 = New ToolStripCheckBox
        Me.C18 = New ToolStripCheckBox
        Me.C19 = New ToolStripCheckBox
        Me.C20 = New ToolStripCheckBox
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.picComandi = New System.Windows.Forms.Panel
        Me.cmdImpostazioni = New System.Windows.Forms.Button
        Me.cmdPausa = New System.Windows.Forms.Button
        Me.cmdLeggi = New System.Windows.Forms.Button
        Me.cmdApriDocumento = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.pbProsegui = New System.Windows.Forms.PictureBox
        Me.tbCorrettore = New System.Windows.Forms.ToolStrip
        Me.btnTrovaErrori = New System.Windows.Forms.ToolStripButton
        Me.btnCorreggiErrori = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel13 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel12 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel14 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel25 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.CTutte = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel27 = New System.Windows.Forms.ToolStripLabel
        Me.btnSinonimi = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.btnAcca = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripSeparator
        Me.btnTrovaParola = New System.Windows.Forms.ToolStripButton
        Me.txtTrova = New System.Windows.Forms.ToolStripTextBox
        Me.btnAnnulla = New System.Windows.Forms.ToolStripButton
        Me.TbtnZoom = New System.Windows.Forms.ToolStripButton
        Me.btnZoomMeno = New System.Windows.Forms.ToolStripButton
        Me.panErrori = New System.Windows.Forms.Panel
        Me.btnDaCapo = New System.Windows.Forms.Button
        Me.txtRisposta = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnControlla = New System.Windows.Forms.Button
        Me.lbPos = New System.Windows.Forms.ListBox
        Me.btnIgnora = New System.Windows.Forms.Button
        Me.btnSostituisci = New System.Windows.Forms.Button
        Me.lbSuggerimenti = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbErrate = New System.Windows.Forms.ListBox
        Me.lblTrovati = New System.Windows.Forms.Label
        Me.RTB = New System.Windows.Forms.RichTextBox
        Me.pnComandi = New System.Windows.Forms.Panel
        Me.btnMenu = New System.Windows.Forms.Button
        Me.btnSuggerimento = New System.Windows.Forms.Button
        Me.btnTutorial = New System.Windows.Forms.Button
        Me.btnConsegna = New System.Windows.Forms.Button
        Me.lblMessaggio = New System.Windows.Forms.Label
        Me.pbRestringi = New System.Windows.Forms.PictureBox
        Me.pbAllarga = New System.Windows.Forms.PictureBox
        Me.AutoVerbMenu.SuspendLayout()
        Me.tbTipo1.SuspendLayout()
        Me.picComandi.SuspendLayout()
        CType(Me.pbProsegui, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbCorrettore.SuspendLayout()
        Me.panErrori.SuspendLayout()
        Me.pnComandi.SuspendLayout()
        CType(Me.pbRestringi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAllarga, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'tbTipo1
        '
        Me.tbTipo1.AutoSize = False
        Me.tbTipo1.BackColor = System.Drawing.Color.MediumTurquoise
        Me.tbTipo1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tbTipo1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbTipologia, Me.ToolStripLabel2, Me.ToolStripSplitButton1, Me.C1, Me.C2, Me.C3, Me.C4, Me.C5, Me.C6, Me.C7, Me.C8, Me.C9, Me.C10, Me.C11, Me.C12, Me.C13, Me.C14, Me.C15, Me.C16, Me.C17, Me.C18, Me.C19, Me.C20, Me.ToolStripSeparator4})
        Me.tbTipo1.Location = New System.Drawing.Point(0, 0)
        Me.tbTipo1.Name = "tbTipo1"
        Me.tbTipo1.Size = New System.Drawing.Size(984, 44)
        Me.tbTipo1.TabIndex = 91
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
        Me.lbTipologia.Text = "REVISIONE DEL TESTO"
        Me.lbTipologia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(86, 41)
        Me.ToolStripLabel2.Text = "Esercizio "
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(6, 44)
        '
        'C1
        '
        Me.C1.BackColor = System.Drawing.Color.Transparent
        Me.C1.Checked = False
        Me.C1.Enabled = False
        Me.C1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.picComandi.Location = New System.Drawing.Point(0, 90)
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
        Me.cmdApriDocumento.Location = New System.Drawing.Point(171, 4)
        Me.cmdApriDocumento.Name = "cmdApriDocumento"
        Me.cmdApriDocumento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdApriDocumento.Size = New System.Drawing.Size(43, 40)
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
        'pbProsegui
        '
        Me.pbProsegui.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbProsegui.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbProsegui.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbProsegui.Image = CType(resources.GetObject("pbProsegui.Image"), System.Drawing.Image)
        Me.pbProsegui.Location = New System.Drawing.Point(133, 505)
        Me.pbProsegui.Name = "pbProsegui"
        Me.pbProsegui.Size = New System.Drawing.Size(49, 44)
        Me.pbProsegui.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbProsegui.TabIndex = 94
        Me.pbProsegui.TabStop = False
        '
        'tbCorrettore
        '
        Me.tbCorrettore.AutoSize = False
        Me.tbCorrettore.BackColor = System.Drawing.Color.PaleTurquoise
        Me.tbCorrettore.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCorrettore.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tbCorrettore.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnTrovaErrori, Me.btnCorreggiErrori, Me.ToolStripLabel13, Me.ToolStripLabel12, Me.ToolStripLabel14, Me.ToolStripLabel25, Me.ToolStripButton1, Me.ToolStripButton2, Me.CTutte, Me.ToolStripLabel27, Me.btnSinonimi, Me.ToolStripSeparator6, Me.btnAcca, Me.ToolStripButton6, Me.btnTrovaParola, Me.txtTrova, Me.btnAnnulla, Me.TbtnZoom, Me.btnZoomMeno})
        Me.tbCorrettore.Location = New System.Drawing.Point(0, 44)
        Me.tbCorrettore.Name = "tbCorrettore"
        Me.tbCorrettore.Size = New System.Drawing.Size(984, 40)
        Me.tbCorrettore.TabIndex = 95
        Me.tbCorrettore.Text = "ToolStrip2"
        '
        'btnTrovaErrori
        '
        Me.btnTrovaErrori.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnTrovaErrori.Image = My.Resources.Resources.TROVA
        Me.btnTrovaErrori.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnTrovaErrori.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTrovaErrori.Name = "btnTrovaErrori"
        Me.btnTrovaErrori.Size = New System.Drawing.Size(36, 37)
        Me.btnTrovaErrori.Text = "Segna Errori"
        '
        'btnCorreggiErrori
        '
        Me.btnCorreggiErrori.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnCorreggiErrori.Image = My.Resources.Resources.PENNA_ROSSA
        Me.btnCorreggiErrori.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnCorreggiErrori.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCorreggiErrori.Name = "btnCorreggiErrori"
        Me.btnCorreggiErrori.Size = New System.Drawing.Size(36, 37)
        Me.btnCorreggiErrori.Text = "Correggi Errori"
        '
        'ToolStripLabel13
        '
        Me.ToolStripLabel13.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel13.Name = "ToolStripLabel13"
        Me.ToolStripLabel13.Size = New System.Drawing.Size(27, 37)
        Me.ToolStripLabel13.Text = " | "
        '
        'ToolStripLabel12
        '
        Me.ToolStripLabel12.BackColor = System.Drawing.Color.White
        Me.ToolStripLabel12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripLabel12.Name = "ToolStripLabel12"
        Me.ToolStripLabel12.Size = New System.Drawing.Size(73, 37)
        Me.ToolStripLabel12.Text = "ITALIANO"
        '
        'ToolStripLabel14
        '
        Me.ToolStripLabel14.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel14.Name = "ToolStripLabel14"
        Me.ToolStripLabel14.Size = New System.Drawing.Size(27, 37)
        Me.ToolStripLabel14.Text = " | "
        '
        'ToolStripLabel25
        '
        Me.ToolStripLabel25.Name = "ToolStripLabel25"
        Me.ToolStripLabel25.Size = New System.Drawing.Size(101, 37)
        Me.ToolStripLabel25.Text = "Suggerimenti:"
        Me.ToolStripLabel25.ToolTipText = "Suggerimenti"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 37)
        Me.ToolStripButton1.Text = "5"
        Me.ToolStripButton1.ToolTipText = "NORMALE"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(29, 37)
        Me.ToolStripButton2.Text = "10"
        '
        'CTutte
        '
        Me.CTutte.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CTutte.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CTutte.Image = CType(resources.GetObject("CTutte.Image"), System.Drawing.Image)
        Me.CTutte.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CTutte.Name = "CTutte"
        Me.CTutte.Size = New System.Drawing.Size(43, 37)
        Me.CTutte.Text = "Tutti"
        '
        'ToolStripLabel27
        '
        Me.ToolStripLabel27.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel27.Name = "ToolStripLabel27"
        Me.ToolStripLabel27.Size = New System.Drawing.Size(27, 37)
        Me.ToolStripLabel27.Text = " | "
        '
        'btnSinonimi
        '
        Me.btnSinonimi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSinonimi.Image = My.Resources.Resources.Thesaurus32
        Me.btnSinonimi.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSinonimi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSinonimi.Name = "btnSinonimi"
        Me.btnSinonimi.Size = New System.Drawing.Size(36, 37)
        Me.btnSinonimi.ToolTipText = "SINONIMI"
        Me.btnSinonimi.Visible = False
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 40)
        '
        'btnAcca
        '
        Me.btnAcca.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAcca.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAcca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAcca.Image = CType(resources.GetObject("btnAcca.Image"), System.Drawing.Image)
        Me.btnAcca.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAcca.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAcca.Name = "btnAcca"
        Me.btnAcca.Size = New System.Drawing.Size(23, 37)
        Me.btnAcca.Tag = "H"
        Me.btnAcca.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnAcca.Visible = False
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(6, 40)
        '
        'btnTrovaParola
        '
        Me.btnTrovaParola.BackgroundImage = My.Resources.Resources.sfondo_gr
        Me.btnTrovaParola.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTrovaParola.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnTrovaParola.Image = CType(resources.GetObject("btnTrovaParola.Image"), System.Drawing.Image)
        Me.btnTrovaParola.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTrovaParola.Name = "btnTrovaParola"
        Me.btnTrovaParola.Size = New System.Drawing.Size(67, 37)
        Me.btnTrovaParola.Text = " TROVA "
        Me.btnTrovaParola.ToolTipText = "trova parola"
        '
        'txtTrova
        '
        Me.txtTrova.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrova.Name = "txtTrova"
        Me.txtTrova.Size = New System.Drawing.Size(200, 40)
        Me.txtTrova.TextBox.MinimumSize = New System.Drawing.Size(200, 0)
        '
        'btnAnnulla
        '
        Me.btnAnnulla.BackColor = System.Drawing.Color.Transparent
        Me.btnAnnulla.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAnnulla.Image = My.Resources.Resources.undo_icon
        Me.btnAnnulla.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAnnulla.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(36, 37)
        Me.btnAnnulla.Text = "Annulla"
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
        'panErrori
        '
        Me.panErrori.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panErrori.BackColor = System.Drawing.Color.PaleTurquoise
        Me.panErrori.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.panErrori.Controls.Add(Me.btnDaCapo)
        Me.panErrori.Controls.Add(Me.txtRisposta)
        Me.panErrori.Controls.Add(Me.Label1)
        Me.panErrori.Controls.Add(Me.btnControlla)
        Me.panErrori.Controls.Add(Me.lbPos)
        Me.panErrori.Controls.Add(Me.btnIgnora)
        Me.panErrori.Controls.Add(Me.pbProsegui)
        Me.panErrori.Controls.Add(Me.btnSostituisci)
        Me.panErrori.Controls.Add(Me.lbSuggerimenti)
        Me.panErrori.Controls.Add(Me.Label5)
        Me.panErrori.Controls.Add(Me.lbErrate)
        Me.panErrori.Controls.Add(Me.lblTrovati)
        Me.panErrori.Location = New System.Drawing.Point(791, 87)
        Me.panErrori.Name = "panErrori"
        Me.panErrori.Size = New System.Drawing.Size(193, 557)
        Me.panErrori.TabIndex = 96
        '
        'btnDaCapo
        '
        Me.btnDaCapo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDaCapo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnDaCapo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDaCapo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDaCapo.ForeColor = System.Drawing.Color.Black
        Me.btnDaCapo.Location = New System.Drawing.Point(7, 396)
        Me.btnDaCapo.Name = "btnDaCapo"
        Me.btnDaCapo.Size = New System.Drawing.Size(125, 44)
        Me.btnDaCapo.TabIndex = 98
        Me.btnDaCapo.Text = "DA CAPO"
        Me.btnDaCapo.UseVisualStyleBackColor = False
        '
        'txtRisposta
        '
        Me.txtRisposta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRisposta.Location = New System.Drawing.Point(7, 473)
        Me.txtRisposta.Name = "txtRisposta"
        Me.txtRisposta.Size = New System.Drawing.Size(166, 26)
        Me.txtRisposta.TabIndex = 97
        Me.txtRisposta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 442)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 28)
        Me.Label1.TabIndex = 96
        Me.Label1.Text = "RISPOSTA"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnControlla
        '
        Me.btnControlla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnControlla.BackColor = System.Drawing.Color.MediumTurquoise
        Me.btnControlla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnControlla.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnControlla.ForeColor = System.Drawing.Color.Black
        Me.btnControlla.Location = New System.Drawing.Point(3, 505)
        Me.btnControlla.Name = "btnControlla"
        Me.btnControlla.Size = New System.Drawing.Size(125, 44)
        Me.btnControlla.TabIndex = 95
        Me.btnControlla.Text = "CONTROLLA"
        Me.btnControlla.UseVisualStyleBackColor = False
        '
        'lbPos
        '
        Me.lbPos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbPos.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPos.FormattingEnabled = True
        Me.lbPos.ItemHeight = 18
        Me.lbPos.Location = New System.Drawing.Point(13, 596)
        Me.lbPos.Name = "lbPos"
        Me.lbPos.Size = New System.Drawing.Size(177, 22)
        Me.lbPos.TabIndex = 86
        Me.lbPos.Visible = False
        '
        'btnIgnora
        '
        Me.btnIgnora.Location = New System.Drawing.Point(6, 356)
        Me.btnIgnora.Name = "btnIgnora"
        Me.btnIgnora.Size = New System.Drawing.Size(176, 23)
        Me.btnIgnora.TabIndex = 84
        Me.btnIgnora.Text = "IGNORA"
        Me.btnIgnora.UseVisualStyleBackColor = True
        '
        'btnSostituisci
        '
        Me.btnSostituisci.Location = New System.Drawing.Point(6, 332)
        Me.btnSostituisci.Name = "btnSostituisci"
        Me.btnSostituisci.Size = New System.Drawing.Size(176, 23)
        Me.btnSostituisci.TabIndex = 83
        Me.btnSostituisci.Text = "SOSTITUISCI"
        Me.btnSostituisci.UseVisualStyleBackColor = True
        '
        'lbSuggerimenti
        '
        Me.lbSuggerimenti.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSuggerimenti.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSuggerimenti.FormattingEnabled = True
        Me.lbSuggerimenti.ItemHeight = 18
        Me.lbSuggerimenti.Location = New System.Drawing.Point(6, 199)
        Me.lbSuggerimenti.Name = "lbSuggerimenti"
        Me.lbSuggerimenti.Size = New System.Drawing.Size(177, 112)
        Me.lbSuggerimenti.TabIndex = 81
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(175, 27)
        Me.Label5.TabIndex = 82
        Me.Label5.Text = "SUGGERIMENTI"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbErrate
        '
        Me.lbErrate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbErrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbErrate.FormattingEnabled = True
        Me.lbErrate.ItemHeight = 18
        Me.lbErrate.Location = New System.Drawing.Point(6, 34)
        Me.lbErrate.Name = "lbErrate"
        Me.lbErrate.Size = New System.Drawing.Size(177, 112)
        Me.lbErrate.TabIndex = 79
        '
        'lblTrovati
        '
        Me.lblTrovati.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTrovati.BackColor = System.Drawing.Color.Teal
        Me.lblTrovati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTrovati.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrovati.ForeColor = System.Drawing.Color.White
        Me.lblTrovati.Location = New System.Drawing.Point(6, -1)
        Me.lblTrovati.Name = "lblTrovati"
        Me.lblTrovati.Size = New System.Drawing.Size(176, 34)
        Me.lblTrovati.TabIndex = 81
        Me.lblTrovati.Text = "ERRORI TROVATI"
        Me.lblTrovati.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.RTB.Location = New System.Drawing.Point(2, 144)
        Me.RTB.Name = "RTB"
        Me.RTB.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RTB.Size = New System.Drawing.Size(786, 500)
        Me.RTB.TabIndex = 97
        Me.RTB.Text = "Testo per Correttore"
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
        Me.pnComandi.Location = New System.Drawing.Point(5, 645)
        Me.pnComandi.Name = "pnComandi"
        Me.pnComandi.Size = New System.Drawing.Size(984, 71)
        Me.pnComandi.TabIndex = 106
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
        'lblMessaggio
        '
        Me.lblMessaggio.BackColor = System.Drawing.Color.White
        Me.lblMessaggio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessaggio.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessaggio.Location = New System.Drawing.Point(246, 90)
        Me.lblMessaggio.Name = "lblMessaggio"
        Me.lblMessaggio.Size = New System.Drawing.Size(455, 47)
        Me.lblMessaggio.TabIndex = 107
        Me.lblMessaggio.Text = "Rileggi la consegna"
        Me.lblMessaggio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMessaggio.Visible = False
        '
        'pbRestringi
        '
        Me.pbRestringi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbRestringi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbRestringi.Image = My.Resources.Resources.Restringi
        Me.pbRestringi.Location = New System.Drawing.Point(901, 6)
        Me.pbRestringi.Name = "pbRestringi"
        Me.pbRestringi.Size = New System.Drawing.Size(32, 32)
        Me.pbRestringi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbRestringi.TabIndex = 129
        Me.pbRestringi.TabStop = False
        '
        'pbAllarga
        '
        Me.pbAllarga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbAllarga.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAllarga.Image = My.Resources.Resources.allarga
        Me.pbAllarga.Location = New System.Drawing.Point(945, 6)
        Me.pbAllarga.Name = "pbAllarga"
        Me.pbAllarga.Size = New System.Drawing.Size(32, 32)
        Me.pbAllarga.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbAllarga.TabIndex = 128
        Me.pbAllarga.TabStop = False
        '
        'frmEsercizioTipoRV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(984, 711)
        Me.ControlBox = False
        Me.Controls.Add(Me.pbRestringi)
        Me.Controls.Add(Me.pbAllarga)
        Me.Controls.Add(Me.lblMessaggio)
        Me.Controls.Add(Me.pnComandi)
        Me.Controls.Add(Me.RTB)
        Me.Controls.Add(Me.panErrori)
        Me.Controls.Add(Me.tbCorrettore)
        Me.Controls.Add(Me.tbTipo1)
        Me.Controls.Add(Me.picComandi)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmEsercizioTipoRV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Project_4s"
        Me.TopMost = True
        Me.AutoVerbMenu.ResumeLayout(False)
        Me.tbTipo1.ResumeLayout(False)
        Me.tbTipo1.PerformLayout()
        Me.picComandi.ResumeLayout(False)
        CType(Me.pbProsegui, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbCorrettore.ResumeLayout(False)
        Me.tbCorrettore.PerformLayout()
        Me.panErrori.ResumeLayout(False)
        Me.panErrori.PerformLayout()
        Me.pnComandi.ResumeLayout(False)
        CType(Me.pbRestringi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAllarga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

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
    Friend WithEvents tbTipo1 As System.Windows.Forms.ToolStrip
    Friend WithEvents lbTipologia As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSeparator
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
    Public WithEvents picComandi As System.Windows.Forms.Panel
    Public WithEvents cmdImpostazioni As System.Windows.Forms.Button
    Public WithEvents cmdPausa As System.Windows.Forms.Button
    Friend WithEvents cmdLeggi As System.Windows.Forms.Button
    Public WithEvents cmdApriDocumento As System.Windows.Forms.Button
    Public WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents pbProsegui As System.Windows.Forms.PictureBox
    Friend WithEvents tbCorrettore As System.Windows.Forms.ToolStrip
    Friend WithEvents btnTrovaErrori As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCorreggiErrori As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel13 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel12 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel14 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel25 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CTutte As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel27 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnSinonimi As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAcca As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnTrovaParola As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtTrova As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents panErrori As System.Windows.Forms.Panel
    Friend WithEvents lbPos As System.Windows.Forms.ListBox
    Friend WithEvents btnIgnora As System.Windows.Forms.Button
    Friend WithEvents btnSostituisci As System.Windows.Forms.Button
    Friend WithEvents lbSuggerimenti As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbErrate As System.Windows.Forms.ListBox
    Friend WithEvents lblTrovati As System.Windows.Forms.Label
    Friend WithEvents RTB As System.Windows.Forms.RichTextBox
    Friend WithEvents btnControlla As System.Windows.Forms.Button
    Friend WithEvents txtRisposta As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAnnulla As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnComandi As System.Windows.Forms.Panel
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents btnSuggerimento As System.Windows.Forms.Button
    Friend WithEvents btnTutorial As System.Windows.Forms.Button
    Friend WithEvents btnConsegna As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnDaCapo As System.Windows.Forms.Button
    Friend WithEvents lblMessaggio As System.Windows.Forms.Label
    Friend WithEvents TbtnZoom As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnZoomMeno As System.Windows.Forms.ToolStripButton
    Friend WithEvents pbRestringi As System.Windows.Forms.PictureBox
    Friend WithEvents pbAllarga As System.Windows.Forms.PictureBox

End Class
