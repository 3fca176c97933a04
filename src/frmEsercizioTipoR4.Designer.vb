<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEsercizioTipoR4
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEsercizioTipoR4))
        Me.AutoVerbMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Annulla = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ripristina = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Taglia = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Copia = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Incolla_Tutto = New System.Windows.Forms.ToolStripMenuItem()
        Me.tbRiassunto = New System.Windows.Forms.ToolStrip()
        Me.lbTipologia = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.C1 = New ToolStripCheckBox()
        Me.C2 = New ToolStripCheckBox()
        Me.C3 = New ToolStripCheckBox()
        Me.C4 = New ToolStripCheckBox()
        Me.C5 = New ToolStripCheckBox()
        Me.C6 = New ToolStripCheckBox()
        Me.C7 = New ToolStripCheckBox()
        Me.C8 = New ToolStripCheckBox()
        Me.C9 = New ToolStripCheckBox()
        Me.C10 = New ToolStripCheckBox()
        Me.C11 = New ToolStripCheckBox()
        Me.C12 = New ToolStripCheckBox()
        Me.C13 = New ToolStripCheckBox()
        Me.C14 = New ToolStripCheckBox()
        Me.C15 = New ToolStripCheckBox()
        Me.C16 = New ToolStripCheckBox()
        Me.C17 = New ToolStripCheckBox()
        Me.C18 = New ToolStripCheckBox()
        Me.C19 = New ToolStripCheckBox()
        Me.C20 = New ToolStripCheckBox()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.picComandi = New System.Windows.Forms.Panel()
        Me.cmdImpostazioni = New System.Windows.Forms.Button()
        Me.cmdPausa = New System.Windows.Forms.Button()
        Me.cmdLeggi = New System.Windows.Forms.Button()
        Me.cmdApriDocumento = New System.Windows.Forms.Button()
        Me.cmdStop = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pbProsegui = New System.Windows.Forms.PictureBox()
        Me.RTB1 = New System.Windows.Forms.RichTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RTB2 = New System.Windows.Forms.RichTextBox()
        Me.RTB3 = New System.Windows.Forms.RichTextBox()
        Me.titolo_1_1 = New System.Windows.Forms.Label()
        Me.titolo_1_2 = New System.Windows.Forms.Label()
        Me.titolo_1_3 = New System.Windows.Forms.Label()
        Me.titolo_2_3 = New System.Windows.Forms.Label()
        Me.titolo_2_2 = New System.Windows.Forms.Label()
        Me.titolo_2_1 = New System.Windows.Forms.Label()
        Me.titolo_3_3 = New System.Windows.Forms.Label()
        Me.titolo_3_2 = New System.Windows.Forms.Label()
        Me.titolo_3_1 = New System.Windows.Forms.Label()
        Me.Leggi_1_1 = New System.Windows.Forms.Button()
        Me.Leggi_1_2 = New System.Windows.Forms.Button()
        Me.Leggi_1_3 = New System.Windows.Forms.Button()
        Me.Leggi_2_3 = New System.Windows.Forms.Button()
        Me.Leggi_2_2 = New System.Windows.Forms.Button()
        Me.Leggi_2_1 = New System.Windows.Forms.Button()
        Me.Leggi_3_3 = New System.Windows.Forms.Button()
        Me.Leggi_3_2 = New System.Windows.Forms.Button()
        Me.Leggi_3_1 = New System.Windows.Forms.Button()
        Me.btnControlla = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.pnComandi = New System.Windows.Forms.Panel()
        Me.btnMenu = New System.Windows.Forms.Button()
        Me.btnSuggerimento = New System.Windows.Forms.Button()
        Me.btnTutorial = New System.Windows.Forms.Button()
        Me.btnConsegna = New System.Windows.Forms.Button()
        Me.AutoVerbMenu.SuspendLayout()
        Me.tbRiassunto.SuspendLayout()
        Me.picComandi.SuspendLayout()
        CType(Me.pbProsegui, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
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
        'tbRiassunto
        '
        Me.tbRiassunto.AutoSize = False
        Me.tbRiassunto.BackColor = System.Drawing.Color.MediumTurquoise
        Me.tbRiassunto.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tbRiassunto.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbTipologia, Me.ToolStripSplitButton1, Me.ToolStripLabel2, Me.C1, Me.C2, Me.C3, Me.C4, Me.C5, Me.C6, Me.C7, Me.C8, Me.C9, Me.C10, Me.C11, Me.C12, Me.C13, Me.C14, Me.C15, Me.C16, Me.C17, Me.C18, Me.C19, Me.C20, Me.ToolStripSeparator4})
        Me.tbRiassunto.Location = New System.Drawing.Point(0, 0)
        Me.tbRiassunto.Name = "tbRiassunto"
        Me.tbRiassunto.Size = New System.Drawing.Size(984, 44)
        Me.tbRiassunto.TabIndex = 91
        Me.tbRiassunto.Text = "ToolStrip2"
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
        Me.picComandi.Location = New System.Drawing.Point(17, 63)
        Me.picComandi.Name = "picComandi"
        Me.picComandi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picComandi.Size = New System.Drawing.Size(165, 48)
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
        Me.cmdApriDocumento.Location = New System.Drawing.Point(168, 4)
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
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(282, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(505, 48)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Premi il tasto PLAY per ascoltare il testo. Scegli poi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "il titolo più adatto per ciascuno dei tr" & _
    "e paragrafi." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbProsegui
        '
        Me.pbProsegui.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbProsegui.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbProsegui.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbProsegui.Image = CType(resources.GetObject("pbProsegui.Image"), System.Drawing.Image)
        Me.pbProsegui.Location = New System.Drawing.Point(906, 71)
        Me.pbProsegui.Name = "pbProsegui"
        Me.pbProsegui.Size = New System.Drawing.Size(71, 67)
        Me.pbProsegui.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbProsegui.TabIndex = 94
        Me.pbProsegui.TabStop = False
        '
        'RTB1
        '
        Me.RTB1.AcceptsTab = True
        Me.RTB1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RTB1.BackColor = System.Drawing.Color.White
        Me.RTB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RTB1.ContextMenuStrip = Me.AutoVerbMenu
        Me.RTB1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTB1.HideSelection = False
        Me.RTB1.Location = New System.Drawing.Point(15, 145)
        Me.RTB1.Name = "RTB1"
        Me.RTB1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RTB1.Size = New System.Drawing.Size(593, 161)
        Me.RTB1.TabIndex = 96
        Me.RTB1.Text = "testo di prova per vedere se le cose funzionano o meno in attesa di preparare i te" & _
    "sti giusti"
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
        Me.RTB2.Location = New System.Drawing.Point(15, 312)
        Me.RTB2.Name = "RTB2"
        Me.RTB2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RTB2.Size = New System.Drawing.Size(593, 170)
        Me.RTB2.TabIndex = 122
        Me.RTB2.Text = "Riassunto"
        '
        'RTB3
        '
        Me.RTB3.AcceptsTab = True
        Me.RTB3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RTB3.BackColor = System.Drawing.Color.White
        Me.RTB3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RTB3.ContextMenuStrip = Me.AutoVerbMenu
        Me.RTB3.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTB3.HideSelection = False
        Me.RTB3.Location = New System.Drawing.Point(15, 487)
        Me.RTB3.Name = "RTB3"
        Me.RTB3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RTB3.Size = New System.Drawing.Size(593, 151)
        Me.RTB3.TabIndex = 123
        Me.RTB3.Text = "Riassunto"
        '
        'titolo_1_1
        '
        Me.titolo_1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.titolo_1_1.BackColor = System.Drawing.Color.White
        Me.titolo_1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.titolo_1_1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titolo_1_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.titolo_1_1.Location = New System.Drawing.Point(48, 3)
        Me.titolo_1_1.Name = "titolo_1_1"
        Me.titolo_1_1.Size = New System.Drawing.Size(315, 46)
        Me.titolo_1_1.TabIndex = 124
        Me.titolo_1_1.Tag = "1"
        Me.titolo_1_1.Text = "Da trovare: 0"
        Me.titolo_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'titolo_1_2
        '
        Me.titolo_1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.titolo_1_2.BackColor = System.Drawing.Color.White
        Me.titolo_1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.titolo_1_2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titolo_1_2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.titolo_1_2.Location = New System.Drawing.Point(48, 50)
        Me.titolo_1_2.Name = "titolo_1_2"
        Me.titolo_1_2.Size = New System.Drawing.Size(315, 44)
        Me.titolo_1_2.TabIndex = 125
        Me.titolo_1_2.Tag = "2"
        Me.titolo_1_2.Text = "Da trovare: 0"
        Me.titolo_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'titolo_1_3
        '
        Me.titolo_1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.titolo_1_3.BackColor = System.Drawing.Color.White
        Me.titolo_1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.titolo_1_3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titolo_1_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.titolo_1_3.Location = New System.Drawing.Point(48, 96)
        Me.titolo_1_3.Name = "titolo_1_3"
        Me.titolo_1_3.Size = New System.Drawing.Size(315, 44)
        Me.titolo_1_3.TabIndex = 126
        Me.titolo_1_3.Tag = "3"
        Me.titolo_1_3.Text = "Da trovare: 0"
        Me.titolo_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'titolo_2_3
        '
        Me.titolo_2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.titolo_2_3.BackColor = System.Drawing.Color.White
        Me.titolo_2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.titolo_2_3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titolo_2_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.titolo_2_3.Location = New System.Drawing.Point(50, 96)
        Me.titolo_2_3.Name = "titolo_2_3"
        Me.titolo_2_3.Size = New System.Drawing.Size(315, 44)
        Me.titolo_2_3.TabIndex = 129
        Me.titolo_2_3.Tag = "3"
        Me.titolo_2_3.Text = "Da trovare: 0"
        Me.titolo_2_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'titolo_2_2
        '
        Me.titolo_2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.titolo_2_2.BackColor = System.Drawing.Color.White
        Me.titolo_2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.titolo_2_2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titolo_2_2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.titolo_2_2.Location = New System.Drawing.Point(50, 49)
        Me.titolo_2_2.Name = "titolo_2_2"
        Me.titolo_2_2.Size = New System.Drawing.Size(315, 44)
        Me.titolo_2_2.TabIndex = 128
        Me.titolo_2_2.Tag = "2"
        Me.titolo_2_2.Text = "Da trovare: 0"
        Me.titolo_2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'titolo_2_1
        '
        Me.titolo_2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.titolo_2_1.BackColor = System.Drawing.Color.White
        Me.titolo_2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.titolo_2_1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titolo_2_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.titolo_2_1.Location = New System.Drawing.Point(50, 2)
        Me.titolo_2_1.Name = "titolo_2_1"
        Me.titolo_2_1.Size = New System.Drawing.Size(315, 44)
        Me.titolo_2_1.TabIndex = 127
        Me.titolo_2_1.Tag = "1"
        Me.titolo_2_1.Text = "Da trovare: 0"
        Me.titolo_2_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'titolo_3_3
        '
        Me.titolo_3_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.titolo_3_3.BackColor = System.Drawing.Color.White
        Me.titolo_3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.titolo_3_3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titolo_3_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.titolo_3_3.Location = New System.Drawing.Point(48, 94)
        Me.titolo_3_3.Name = "titolo_3_3"
        Me.titolo_3_3.Size = New System.Drawing.Size(315, 44)
        Me.titolo_3_3.TabIndex = 132
        Me.titolo_3_3.Tag = "3"
        Me.titolo_3_3.Text = "Da trovare: 0"
        Me.titolo_3_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'titolo_3_2
        '
        Me.titolo_3_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.titolo_3_2.BackColor = System.Drawing.Color.White
        Me.titolo_3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.titolo_3_2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titolo_3_2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.titolo_3_2.Location = New System.Drawing.Point(48, 48)
        Me.titolo_3_2.Name = "titolo_3_2"
        Me.titolo_3_2.Size = New System.Drawing.Size(315, 44)
        Me.titolo_3_2.TabIndex = 131
        Me.titolo_3_2.Tag = "2"
        Me.titolo_3_2.Text = "Da trovare: 0"
        Me.titolo_3_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'titolo_3_1
        '
        Me.titolo_3_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.titolo_3_1.BackColor = System.Drawing.Color.White
        Me.titolo_3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.titolo_3_1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titolo_3_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.titolo_3_1.Location = New System.Drawing.Point(48, 1)
        Me.titolo_3_1.Name = "titolo_3_1"
        Me.titolo_3_1.Size = New System.Drawing.Size(315, 44)
        Me.titolo_3_1.TabIndex = 130
        Me.titolo_3_1.Tag = "1"
        Me.titolo_3_1.Text = "Da trovare: 0"
        Me.titolo_3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Leggi_1_1
        '
        Me.Leggi_1_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Leggi_1_1.BackColor = System.Drawing.Color.White
        Me.Leggi_1_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Leggi_1_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leggi_1_1.Image = My.Resources.Resources.AUDIO
        Me.Leggi_1_1.Location = New System.Drawing.Point(0, 4)
        Me.Leggi_1_1.Name = "Leggi_1_1"
        Me.Leggi_1_1.Size = New System.Drawing.Size(45, 41)
        Me.Leggi_1_1.TabIndex = 133
        Me.Leggi_1_1.UseVisualStyleBackColor = False
        '
        'Leggi_1_2
        '
        Me.Leggi_1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Leggi_1_2.BackColor = System.Drawing.Color.White
        Me.Leggi_1_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Leggi_1_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leggi_1_2.Image = My.Resources.Resources.AUDIO
        Me.Leggi_1_2.Location = New System.Drawing.Point(0, 50)
        Me.Leggi_1_2.Name = "Leggi_1_2"
        Me.Leggi_1_2.Size = New System.Drawing.Size(45, 41)
        Me.Leggi_1_2.TabIndex = 134
        Me.Leggi_1_2.UseVisualStyleBackColor = False
        '
        'Leggi_1_3
        '
        Me.Leggi_1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Leggi_1_3.BackColor = System.Drawing.Color.White
        Me.Leggi_1_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Leggi_1_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leggi_1_3.Image = My.Resources.Resources.AUDIO
        Me.Leggi_1_3.Location = New System.Drawing.Point(0, 97)
        Me.Leggi_1_3.Name = "Leggi_1_3"
        Me.Leggi_1_3.Size = New System.Drawing.Size(45, 41)
        Me.Leggi_1_3.TabIndex = 135
        Me.Leggi_1_3.UseVisualStyleBackColor = False
        '
        'Leggi_2_3
        '
        Me.Leggi_2_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Leggi_2_3.BackColor = System.Drawing.Color.White
        Me.Leggi_2_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Leggi_2_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leggi_2_3.Image = My.Resources.Resources.AUDIO
        Me.Leggi_2_3.Location = New System.Drawing.Point(2, 96)
        Me.Leggi_2_3.Name = "Leggi_2_3"
        Me.Leggi_2_3.Size = New System.Drawing.Size(45, 41)
        Me.Leggi_2_3.TabIndex = 138
        Me.Leggi_2_3.UseVisualStyleBackColor = False
        '
        'Leggi_2_2
        '
        Me.Leggi_2_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Leggi_2_2.BackColor = System.Drawing.Color.White
        Me.Leggi_2_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Leggi_2_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leggi_2_2.Image = My.Resources.Resources.AUDIO
        Me.Leggi_2_2.Location = New System.Drawing.Point(2, 49)
        Me.Leggi_2_2.Name = "Leggi_2_2"
        Me.Leggi_2_2.Size = New System.Drawing.Size(45, 41)
        Me.Leggi_2_2.TabIndex = 137
        Me.Leggi_2_2.UseVisualStyleBackColor = False
        '
        'Leggi_2_1
        '
        Me.Leggi_2_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Leggi_2_1.BackColor = System.Drawing.Color.White
        Me.Leggi_2_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Leggi_2_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leggi_2_1.Image = My.Resources.Resources.AUDIO
        Me.Leggi_2_1.Location = New System.Drawing.Point(2, 3)
        Me.Leggi_2_1.Name = "Leggi_2_1"
        Me.Leggi_2_1.Size = New System.Drawing.Size(45, 41)
        Me.Leggi_2_1.TabIndex = 136
        Me.Leggi_2_1.UseVisualStyleBackColor = False
        '
        'Leggi_3_3
        '
        Me.Leggi_3_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Leggi_3_3.BackColor = System.Drawing.Color.White
        Me.Leggi_3_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Leggi_3_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leggi_3_3.Image = My.Resources.Resources.AUDIO
        Me.Leggi_3_3.Location = New System.Drawing.Point(0, 95)
        Me.Leggi_3_3.Name = "Leggi_3_3"
        Me.Leggi_3_3.Size = New System.Drawing.Size(45, 41)
        Me.Leggi_3_3.TabIndex = 141
        Me.Leggi_3_3.UseVisualStyleBackColor = False
        '
        'Leggi_3_2
        '
        Me.Leggi_3_2.BackColor = System.Drawing.Color.White
        Me.Leggi_3_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Leggi_3_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leggi_3_2.Image = My.Resources.Resources.AUDIO
        Me.Leggi_3_2.Location = New System.Drawing.Point(2, 48)
        Me.Leggi_3_2.Name = "Leggi_3_2"
        Me.Leggi_3_2.Size = New System.Drawing.Size(45, 41)
        Me.Leggi_3_2.TabIndex = 140
        Me.Leggi_3_2.UseVisualStyleBackColor = False
        '
        'Leggi_3_1
        '
        Me.Leggi_3_1.BackColor = System.Drawing.Color.White
        Me.Leggi_3_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Leggi_3_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leggi_3_1.Image = My.Resources.Resources.AUDIO
        Me.Leggi_3_1.Location = New System.Drawing.Point(2, 2)
        Me.Leggi_3_1.Name = "Leggi_3_1"
        Me.Leggi_3_1.Size = New System.Drawing.Size(45, 41)
        Me.Leggi_3_1.TabIndex = 139
        Me.Leggi_3_1.UseVisualStyleBackColor = False
        '
        'btnControlla
        '
        Me.btnControlla.BackColor = System.Drawing.Color.PaleTurquoise
        Me.btnControlla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnControlla.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnControlla.Location = New System.Drawing.Point(837, 61)
        Me.btnControlla.Name = "btnControlla"
        Me.btnControlla.Size = New System.Drawing.Size(139, 66)
        Me.btnControlla.TabIndex = 143
        Me.btnControlla.Text = "CONTROLLA"
        Me.btnControlla.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Leggi_1_3)
        Me.Panel1.Controls.Add(Me.Leggi_1_2)
        Me.Panel1.Controls.Add(Me.Leggi_1_1)
        Me.Panel1.Controls.Add(Me.titolo_1_3)
        Me.Panel1.Controls.Add(Me.titolo_1_2)
        Me.Panel1.Controls.Add(Me.titolo_1_1)
        Me.Panel1.Location = New System.Drawing.Point(612, 153)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(371, 148)
        Me.Panel1.TabIndex = 144
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Leggi_2_3)
        Me.Panel2.Controls.Add(Me.Leggi_2_2)
        Me.Panel2.Controls.Add(Me.Leggi_2_1)
        Me.Panel2.Controls.Add(Me.titolo_2_3)
        Me.Panel2.Controls.Add(Me.titolo_2_2)
        Me.Panel2.Controls.Add(Me.titolo_2_1)
        Me.Panel2.Location = New System.Drawing.Point(610, 321)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(373, 149)
        Me.Panel2.TabIndex = 145
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Leggi_3_3)
        Me.Panel3.Controls.Add(Me.Leggi_3_2)
        Me.Panel3.Controls.Add(Me.Leggi_3_1)
        Me.Panel3.Controls.Add(Me.titolo_3_3)
        Me.Panel3.Controls.Add(Me.titolo_3_2)
        Me.Panel3.Controls.Add(Me.titolo_3_1)
        Me.Panel3.Location = New System.Drawing.Point(613, 492)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(370, 147)
        Me.Panel3.TabIndex = 146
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
        Me.pnComandi.Location = New System.Drawing.Point(0, 643)
        Me.pnComandi.Name = "pnComandi"
        Me.pnComandi.Size = New System.Drawing.Size(984, 71)
        Me.pnComandi.TabIndex = 147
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
        'frmEsercizioTipoR4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightCyan
        Me.ClientSize = New System.Drawing.Size(984, 711)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnComandi)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnControlla)
        Me.Controls.Add(Me.pbProsegui)
        Me.Controls.Add(Me.RTB3)
        Me.Controls.Add(Me.RTB2)
        Me.Controls.Add(Me.RTB1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.picComandi)
        Me.Controls.Add(Me.tbRiassunto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmEsercizioTipoR4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Project_4s"
        Me.TopMost = True
        Me.AutoVerbMenu.ResumeLayout(False)
        Me.tbRiassunto.ResumeLayout(False)
        Me.tbRiassunto.PerformLayout()
        Me.picComandi.ResumeLayout(False)
        CType(Me.pbProsegui, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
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
    Friend WithEvents tbRiassunto As System.Windows.Forms.ToolStrip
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pbProsegui As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents RTB1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RTB2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RTB3 As System.Windows.Forms.RichTextBox
    Friend WithEvents titolo_1_1 As System.Windows.Forms.Label
    Friend WithEvents titolo_1_2 As System.Windows.Forms.Label
    Friend WithEvents titolo_1_3 As System.Windows.Forms.Label
    Friend WithEvents titolo_2_3 As System.Windows.Forms.Label
    Friend WithEvents titolo_2_2 As System.Windows.Forms.Label
    Friend WithEvents titolo_2_1 As System.Windows.Forms.Label
    Friend WithEvents titolo_3_3 As System.Windows.Forms.Label
    Friend WithEvents titolo_3_2 As System.Windows.Forms.Label
    Friend WithEvents titolo_3_1 As System.Windows.Forms.Label
    Friend WithEvents Leggi_1_1 As System.Windows.Forms.Button
    Friend WithEvents Leggi_1_2 As System.Windows.Forms.Button
    Friend WithEvents Leggi_1_3 As System.Windows.Forms.Button
    Friend WithEvents Leggi_2_3 As System.Windows.Forms.Button
    Friend WithEvents Leggi_2_2 As System.Windows.Forms.Button
    Friend WithEvents Leggi_2_1 As System.Windows.Forms.Button
    Friend WithEvents Leggi_3_3 As System.Windows.Forms.Button
    Friend WithEvents Leggi_3_2 As System.Windows.Forms.Button
    Friend WithEvents Leggi_3_1 As System.Windows.Forms.Button
    Friend WithEvents btnControlla As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents pnComandi As System.Windows.Forms.Panel
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents btnSuggerimento As System.Windows.Forms.Button
    Friend WithEvents btnTutorial As System.Windows.Forms.Button
    Friend WithEvents btnConsegna As System.Windows.Forms.Button

End Class
