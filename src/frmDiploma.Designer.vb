<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiploma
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDiploma))
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btnConNomi = New System.Windows.Forms.Button()
        Me.PB = New System.Windows.Forms.PictureBox()
        Me.lblNome = New System.Windows.Forms.Label()
        Me.lblLuogo = New System.Windows.Forms.Label()
        Me.lblData = New System.Windows.Forms.Label()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Yellow
        Me.Button4.Location = New System.Drawing.Point(783, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 31)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "INDIETRO"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'btnConNomi
        '
        Me.btnConNomi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnConNomi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConNomi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConNomi.Location = New System.Drawing.Point(899, 12)
        Me.btnConNomi.Name = "btnConNomi"
        Me.btnConNomi.Size = New System.Drawing.Size(89, 31)
        Me.btnConNomi.TabIndex = 24
        Me.btnConNomi.Text = "Salva PDF " & Global.Microsoft.VisualBasic.ChrW(13)
        Me.btnConNomi.UseVisualStyleBackColor = False
        '
        'PB
        '
        Me.PB.Image = CType(resources.GetObject("PB.Image"), System.Drawing.Image)
        Me.PB.Location = New System.Drawing.Point(11, 52)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(1035, 657)
        Me.PB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB.TabIndex = 60
        Me.PB.TabStop = False
        '
        'lblNome
        '
        Me.lblNome.AutoSize = True
        Me.lblNome.BackColor = System.Drawing.Color.White
        Me.lblNome.Font = New System.Drawing.Font("Palatino Linotype", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNome.Location = New System.Drawing.Point(390, 271)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(277, 50)
        Me.lblNome.TabIndex = 61
        Me.lblNome.Text = "Mario Rossi"
        Me.lblNome.Visible = False
        '
        'lblLuogo
        '
        Me.lblLuogo.AutoSize = True
        Me.lblLuogo.BackColor = System.Drawing.Color.White
        Me.lblLuogo.Font = New System.Drawing.Font("Palatino Linotype", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLuogo.Location = New System.Drawing.Point(252, 503)
        Me.lblLuogo.Name = "lblLuogo"
        Me.lblLuogo.Size = New System.Drawing.Size(87, 28)
        Me.lblLuogo.TabIndex = 62
        Me.lblLuogo.Text = "Vicenza"
        '
        'lblData
        '
        Me.lblData.AutoSize = True
        Me.lblData.BackColor = System.Drawing.Color.White
        Me.lblData.Font = New System.Drawing.Font("Palatino Linotype", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblData.Location = New System.Drawing.Point(252, 545)
        Me.lblData.Name = "lblData"
        Me.lblData.Size = New System.Drawing.Size(114, 28)
        Me.lblData.TabIndex = 63
        Me.lblData.Text = "11/01/2017"
        '
        'frmDiploma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1074, 721)
        Me.Controls.Add(Me.lblData)
        Me.Controls.Add(Me.lblLuogo)
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.PB)
        Me.Controls.Add(Me.btnConNomi)
        Me.Controls.Add(Me.Button4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDiploma"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Project_4s"
        Me.TopMost = True
        CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnConNomi As System.Windows.Forms.Button
    Friend WithEvents PB As System.Windows.Forms.PictureBox
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents lblLuogo As System.Windows.Forms.Label
    Friend WithEvents lblData As System.Windows.Forms.Label
End Class
