<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenu))
        Me.btnEsci = New System.Windows.Forms.Button
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl6 = New System.Windows.Forms.Label
        Me.pnAscolto = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.pnTesto = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.pnRiassunto = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.pnMappe = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.pnRevisione = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.pnRisultati = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblNome = New System.Windows.Forms.Label
        Me.pnAscolto.SuspendLayout()
        Me.pnTesto.SuspendLayout()
        Me.pnRiassunto.SuspendLayout()
        Me.pnMappe.SuspendLayout()
        Me.pnRevisione.SuspendLayout()
        Me.pnRisultati.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnEsci
        '
        Me.btnEsci.BackColor = System.Drawing.Color.Ivory
        Me.btnEsci.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEsci.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEsci.ForeColor = System.Drawing.Color.Black
        Me.btnEsci.Location = New System.Drawing.Point(483, 530)
        Me.btnEsci.Name = "btnEsci"
        Me.btnEsci.Size = New System.Drawing.Size(288, 48)
        Me.btnEsci.TabIndex = 7
        Me.btnEsci.Text = "TORNA AL LOGIN"
        Me.btnEsci.UseVisualStyleBackColor = False
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.Color.Transparent
        Me.lbl1.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.White
        Me.lbl1.Location = New System.Drawing.Point(65, 200)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(120, 36)
        Me.lbl1.TabIndex = 13
        Me.lbl1.Text = "0/20"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.Color.Transparent
        Me.lbl2.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.White
        Me.lbl2.Location = New System.Drawing.Point(65, 200)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(120, 36)
        Me.lbl2.TabIndex = 14
        Me.lbl2.Text = "0/20"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.Transparent
        Me.lbl3.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.ForeColor = System.Drawing.Color.White
        Me.lbl3.Location = New System.Drawing.Point(65, 200)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(120, 36)
        Me.lbl3.TabIndex = 15
        Me.lbl3.Text = "0/20"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.Color.Transparent
        Me.lbl4.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.ForeColor = System.Drawing.Color.White
        Me.lbl4.Location = New System.Drawing.Point(65, 200)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(120, 36)
        Me.lbl4.TabIndex = 16
        Me.lbl4.Text = "0/20"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.Color.Transparent
        Me.lbl5.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.ForeColor = System.Drawing.Color.White
        Me.lbl5.Location = New System.Drawing.Point(65, 200)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(120, 36)
        Me.lbl5.TabIndex = 17
        Me.lbl5.Text = "0/20"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6
        '
        Me.lbl6.BackColor = System.Drawing.Color.Transparent
        Me.lbl6.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.ForeColor = System.Drawing.Color.White
        Me.lbl6.Location = New System.Drawing.Point(65, 200)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(120, 36)
        Me.lbl6.TabIndex = 18
        Me.lbl6.Text = "0/20"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl6.Visible = False
        '
        'pnAscolto
        '
        Me.pnAscolto.BackgroundImage = CType(resources.GetObject("pnAscolto.BackgroundImage"), System.Drawing.Image)
        Me.pnAscolto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnAscolto.Controls.Add(Me.Label2)
        Me.pnAscolto.Controls.Add(Me.lbl1)
        Me.pnAscolto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnAscolto.Location = New System.Drawing.Point(39, 22)
        Me.pnAscolto.Name = "pnAscolto"
        Me.pnAscolto.Size = New System.Drawing.Size(240, 240)
        Me.pnAscolto.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(25, 141)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 58)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "COMPRENSIONE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D'ASCOLTO"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnTesto
        '
        Me.pnTesto.BackgroundImage = CType(resources.GetObject("pnTesto.BackgroundImage"), System.Drawing.Image)
        Me.pnTesto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnTesto.Controls.Add(Me.Label3)
        Me.pnTesto.Controls.Add(Me.lbl2)
        Me.pnTesto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnTesto.Location = New System.Drawing.Point(285, 22)
        Me.pnTesto.Name = "pnTesto"
        Me.pnTesto.Size = New System.Drawing.Size(240, 240)
        Me.pnTesto.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(28, 141)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(188, 58)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "COMPRENSIONE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEL TESTO"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnRiassunto
        '
        Me.pnRiassunto.BackgroundImage = CType(resources.GetObject("pnRiassunto.BackgroundImage"), System.Drawing.Image)
        Me.pnRiassunto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnRiassunto.Controls.Add(Me.Label4)
        Me.pnRiassunto.Controls.Add(Me.lbl3)
        Me.pnRiassunto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnRiassunto.Location = New System.Drawing.Point(531, 22)
        Me.pnRiassunto.Name = "pnRiassunto"
        Me.pnRiassunto.Size = New System.Drawing.Size(240, 240)
        Me.pnRiassunto.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(50, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 29)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "RIASSUNTO"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnMappe
        '
        Me.pnMappe.BackgroundImage = CType(resources.GetObject("pnMappe.BackgroundImage"), System.Drawing.Image)
        Me.pnMappe.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnMappe.Controls.Add(Me.Label5)
        Me.pnMappe.Controls.Add(Me.lbl4)
        Me.pnMappe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnMappe.Location = New System.Drawing.Point(39, 268)
        Me.pnMappe.Name = "pnMappe"
        Me.pnMappe.Size = New System.Drawing.Size(240, 240)
        Me.pnMappe.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(81, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 29)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "MAPPE"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnRevisione
        '
        Me.pnRevisione.BackgroundImage = CType(resources.GetObject("pnRevisione.BackgroundImage"), System.Drawing.Image)
        Me.pnRevisione.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnRevisione.Controls.Add(Me.Label6)
        Me.pnRevisione.Controls.Add(Me.lbl5)
        Me.pnRevisione.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnRevisione.Location = New System.Drawing.Point(285, 268)
        Me.pnRevisione.Name = "pnRevisione"
        Me.pnRevisione.Size = New System.Drawing.Size(240, 240)
        Me.pnRevisione.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(56, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(133, 58)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "REVISIONE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DEL TESTO"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnRisultati
        '
        Me.pnRisultati.BackgroundImage = CType(resources.GetObject("pnRisultati.BackgroundImage"), System.Drawing.Image)
        Me.pnRisultati.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnRisultati.Controls.Add(Me.Label7)
        Me.pnRisultati.Controls.Add(Me.lbl6)
        Me.pnRisultati.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnRisultati.Location = New System.Drawing.Point(531, 268)
        Me.pnRisultati.Name = "pnRisultati"
        Me.pnRisultati.Size = New System.Drawing.Size(240, 240)
        Me.pnRisultati.TabIndex = 24
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(56, 150)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 29)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "RISULTATI"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNome
        '
        Me.lblNome.AutoSize = True
        Me.lblNome.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNome.Location = New System.Drawing.Point(35, 534)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(176, 25)
        Me.lblNome.TabIndex = 25
        Me.lblNome.Text = "NOME UTENTE"
        '
        'frmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(806, 597)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.pnRisultati)
        Me.Controls.Add(Me.pnRevisione)
        Me.Controls.Add(Me.pnMappe)
        Me.Controls.Add(Me.pnRiassunto)
        Me.Controls.Add(Me.pnTesto)
        Me.Controls.Add(Me.pnAscolto)
        Me.Controls.Add(Me.btnEsci)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Project_4s - Menu Esercizi"
        Me.TopMost = True
        Me.pnAscolto.ResumeLayout(False)
        Me.pnAscolto.PerformLayout()
        Me.pnTesto.ResumeLayout(False)
        Me.pnTesto.PerformLayout()
        Me.pnRiassunto.ResumeLayout(False)
        Me.pnRiassunto.PerformLayout()
        Me.pnMappe.ResumeLayout(False)
        Me.pnMappe.PerformLayout()
        Me.pnRevisione.ResumeLayout(False)
        Me.pnRevisione.PerformLayout()
        Me.pnRisultati.ResumeLayout(False)
        Me.pnRisultati.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnEsci As System.Windows.Forms.Button
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents pnAscolto As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnTesto As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pnRiassunto As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnMappe As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pnRevisione As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pnRisultati As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblNome As System.Windows.Forms.Label
End Class
