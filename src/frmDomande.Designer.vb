<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDomande
    Inherits System.Windows.Forms.Form

    'Form reimposta il metodo Dispose per pulire l'elenco dei componenti.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDomande))
        Me.btnControlla = New System.Windows.Forms.Button
        Me.Leggi1 = New System.Windows.Forms.Button
        Me.Leggi2 = New System.Windows.Forms.Button
        Me.Leggi3 = New System.Windows.Forms.Button
        Me.Dom4 = New System.Windows.Forms.Label
        Me.Leggi4 = New System.Windows.Forms.Button
        Me.Dom3 = New System.Windows.Forms.Label
        Me.Dom2 = New System.Windows.Forms.Label
        Me.Dom1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Dom5 = New System.Windows.Forms.Label
        Me.leggi5 = New System.Windows.Forms.Button
        Me.Pb1 = New System.Windows.Forms.PictureBox
        Me.Pb2 = New System.Windows.Forms.PictureBox
        Me.Pb3 = New System.Windows.Forms.PictureBox
        Me.Pb4 = New System.Windows.Forms.PictureBox
        Me.Pb5 = New System.Windows.Forms.PictureBox
        CType(Me.Pb1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pb5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnControlla
        '
        Me.btnControlla.BackColor = System.Drawing.Color.Red
        Me.btnControlla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnControlla.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnControlla.ForeColor = System.Drawing.Color.White
        Me.btnControlla.Location = New System.Drawing.Point(193, 401)
        Me.btnControlla.Name = "btnControlla"
        Me.btnControlla.Size = New System.Drawing.Size(257, 38)
        Me.btnControlla.TabIndex = 111
        Me.btnControlla.Text = "CHIUDI DOMANDE"
        Me.btnControlla.UseVisualStyleBackColor = False
        '
        'Leggi1
        '
        Me.Leggi1.BackColor = System.Drawing.Color.White
        Me.Leggi1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Leggi1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leggi1.Image = My.Resources.Resources.AUDIO
        Me.Leggi1.Location = New System.Drawing.Point(7, 94)
        Me.Leggi1.Name = "Leggi1"
        Me.Leggi1.Size = New System.Drawing.Size(45, 41)
        Me.Leggi1.TabIndex = 112
        Me.Leggi1.UseVisualStyleBackColor = False
        Me.Leggi1.Visible = False
        '
        'Leggi2
        '
        Me.Leggi2.BackColor = System.Drawing.Color.White
        Me.Leggi2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Leggi2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leggi2.Image = My.Resources.Resources.AUDIO
        Me.Leggi2.Location = New System.Drawing.Point(7, 153)
        Me.Leggi2.Name = "Leggi2"
        Me.Leggi2.Size = New System.Drawing.Size(45, 41)
        Me.Leggi2.TabIndex = 113
        Me.Leggi2.UseVisualStyleBackColor = False
        Me.Leggi2.Visible = False
        '
        'Leggi3
        '
        Me.Leggi3.BackColor = System.Drawing.Color.White
        Me.Leggi3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Leggi3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leggi3.Image = My.Resources.Resources.AUDIO
        Me.Leggi3.Location = New System.Drawing.Point(7, 215)
        Me.Leggi3.Name = "Leggi3"
        Me.Leggi3.Size = New System.Drawing.Size(45, 41)
        Me.Leggi3.TabIndex = 114
        Me.Leggi3.UseVisualStyleBackColor = False
        Me.Leggi3.Visible = False
        '
        'Dom4
        '
        Me.Dom4.BackColor = System.Drawing.Color.White
        Me.Dom4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dom4.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dom4.Location = New System.Drawing.Point(52, 275)
        Me.Dom4.Name = "Dom4"
        Me.Dom4.Size = New System.Drawing.Size(479, 41)
        Me.Dom4.TabIndex = 116
        Me.Dom4.Text = "Domanda 4"
        Me.Dom4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Dom4.Visible = False
        '
        'Leggi4
        '
        Me.Leggi4.BackColor = System.Drawing.Color.White
        Me.Leggi4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Leggi4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Leggi4.Image = My.Resources.Resources.AUDIO
        Me.Leggi4.Location = New System.Drawing.Point(7, 275)
        Me.Leggi4.Name = "Leggi4"
        Me.Leggi4.Size = New System.Drawing.Size(45, 41)
        Me.Leggi4.TabIndex = 115
        Me.Leggi4.UseVisualStyleBackColor = False
        Me.Leggi4.Visible = False
        '
        'Dom3
        '
        Me.Dom3.BackColor = System.Drawing.Color.White
        Me.Dom3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dom3.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dom3.Location = New System.Drawing.Point(52, 215)
        Me.Dom3.Name = "Dom3"
        Me.Dom3.Size = New System.Drawing.Size(479, 41)
        Me.Dom3.TabIndex = 117
        Me.Dom3.Text = "Domanda 3"
        Me.Dom3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Dom3.Visible = False
        '
        'Dom2
        '
        Me.Dom2.BackColor = System.Drawing.Color.White
        Me.Dom2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dom2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dom2.Location = New System.Drawing.Point(52, 153)
        Me.Dom2.Name = "Dom2"
        Me.Dom2.Size = New System.Drawing.Size(479, 41)
        Me.Dom2.TabIndex = 118
        Me.Dom2.Text = "Domanda 2"
        Me.Dom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Dom2.Visible = False
        '
        'Dom1
        '
        Me.Dom1.BackColor = System.Drawing.Color.White
        Me.Dom1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dom1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dom1.Location = New System.Drawing.Point(52, 94)
        Me.Dom1.Name = "Dom1"
        Me.Dom1.Size = New System.Drawing.Size(479, 41)
        Me.Dom1.TabIndex = 119
        Me.Dom1.Text = "Domanda 1"
        Me.Dom1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Dom1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(158, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(348, 33)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "LEGGI CON ATTENZIONE"
        '
        'Dom5
        '
        Me.Dom5.BackColor = System.Drawing.Color.White
        Me.Dom5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dom5.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dom5.Location = New System.Drawing.Point(52, 334)
        Me.Dom5.Name = "Dom5"
        Me.Dom5.Size = New System.Drawing.Size(479, 41)
        Me.Dom5.TabIndex = 122
        Me.Dom5.Text = "Domanda 5"
        Me.Dom5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Dom5.Visible = False
        '
        'leggi5
        '
        Me.leggi5.BackColor = System.Drawing.Color.White
        Me.leggi5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.leggi5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.leggi5.Image = My.Resources.Resources.AUDIO
        Me.leggi5.Location = New System.Drawing.Point(7, 334)
        Me.leggi5.Name = "leggi5"
        Me.leggi5.Size = New System.Drawing.Size(45, 41)
        Me.leggi5.TabIndex = 121
        Me.leggi5.UseVisualStyleBackColor = False
        Me.leggi5.Visible = False
        '
        'Pb1
        '
        Me.Pb1.BackColor = System.Drawing.Color.White
        Me.Pb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pb1.Location = New System.Drawing.Point(540, 90)
        Me.Pb1.Name = "Pb1"
        Me.Pb1.Size = New System.Drawing.Size(48, 48)
        Me.Pb1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pb1.TabIndex = 123
        Me.Pb1.TabStop = False
        Me.Pb1.Visible = False
        '
        'Pb2
        '
        Me.Pb2.BackColor = System.Drawing.Color.White
        Me.Pb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pb2.Location = New System.Drawing.Point(540, 150)
        Me.Pb2.Name = "Pb2"
        Me.Pb2.Size = New System.Drawing.Size(48, 48)
        Me.Pb2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pb2.TabIndex = 124
        Me.Pb2.TabStop = False
        Me.Pb2.Visible = False
        '
        'Pb3
        '
        Me.Pb3.BackColor = System.Drawing.Color.White
        Me.Pb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pb3.Location = New System.Drawing.Point(540, 210)
        Me.Pb3.Name = "Pb3"
        Me.Pb3.Size = New System.Drawing.Size(48, 48)
        Me.Pb3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pb3.TabIndex = 125
        Me.Pb3.TabStop = False
        Me.Pb3.Visible = False
        '
        'Pb4
        '
        Me.Pb4.BackColor = System.Drawing.Color.White
        Me.Pb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pb4.Location = New System.Drawing.Point(540, 270)
        Me.Pb4.Name = "Pb4"
        Me.Pb4.Size = New System.Drawing.Size(48, 48)
        Me.Pb4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pb4.TabIndex = 126
        Me.Pb4.TabStop = False
        Me.Pb4.Visible = False
        '
        'Pb5
        '
        Me.Pb5.BackColor = System.Drawing.Color.White
        Me.Pb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pb5.Location = New System.Drawing.Point(540, 330)
        Me.Pb5.Name = "Pb5"
        Me.Pb5.Size = New System.Drawing.Size(48, 48)
        Me.Pb5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pb5.TabIndex = 127
        Me.Pb5.TabStop = False
        Me.Pb5.Visible = False
        '
        'frmDomande
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PeachPuff
        Me.ClientSize = New System.Drawing.Size(694, 473)
        Me.Controls.Add(Me.Pb5)
        Me.Controls.Add(Me.Pb4)
        Me.Controls.Add(Me.Pb3)
        Me.Controls.Add(Me.Pb2)
        Me.Controls.Add(Me.Pb1)
        Me.Controls.Add(Me.Dom5)
        Me.Controls.Add(Me.leggi5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Leggi1)
        Me.Controls.Add(Me.Leggi2)
        Me.Controls.Add(Me.Leggi3)
        Me.Controls.Add(Me.Dom4)
        Me.Controls.Add(Me.Leggi4)
        Me.Controls.Add(Me.Dom3)
        Me.Controls.Add(Me.Dom2)
        Me.Controls.Add(Me.Dom1)
        Me.Controls.Add(Me.btnControlla)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDomande"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DOMANDE STIMOLO"
        Me.TopMost = True
        CType(Me.Pb1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pb5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnControlla As System.Windows.Forms.Button
    Friend WithEvents Leggi1 As System.Windows.Forms.Button
    Friend WithEvents Leggi2 As System.Windows.Forms.Button
    Friend WithEvents Leggi3 As System.Windows.Forms.Button
    Friend WithEvents Dom4 As System.Windows.Forms.Label
    Friend WithEvents Leggi4 As System.Windows.Forms.Button
    Friend WithEvents Dom3 As System.Windows.Forms.Label
    Friend WithEvents Dom2 As System.Windows.Forms.Label
    Friend WithEvents Dom1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Dom5 As System.Windows.Forms.Label
    Friend WithEvents leggi5 As System.Windows.Forms.Button
    Friend WithEvents Pb1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pb2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pb3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pb4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pb5 As System.Windows.Forms.PictureBox
End Class
