<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSuggerimento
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSuggerimento))
        Me.PB = New System.Windows.Forms.PictureBox()
        Me.btnControlla = New System.Windows.Forms.Button()
        Me.Leggi1 = New System.Windows.Forms.Button()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PB
        '
        Me.PB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PB.Location = New System.Drawing.Point(12, 12)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(896, 637)
        Me.PB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB.TabIndex = 0
        Me.PB.TabStop = False
        '
        'btnControlla
        '
        Me.btnControlla.BackColor = System.Drawing.Color.Red
        Me.btnControlla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnControlla.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnControlla.ForeColor = System.Drawing.Color.White
        Me.btnControlla.Location = New System.Drawing.Point(923, 91)
        Me.btnControlla.Name = "btnControlla"
        Me.btnControlla.Size = New System.Drawing.Size(49, 537)
        Me.btnControlla.TabIndex = 111
        Me.btnControlla.Text = "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "H" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "U" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "U" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "G" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "G" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O"
    Me.btnControlla.UseVisualStyleBackColor = False
    '
    'Leggi1
    '
    Me.Leggi1.BackColor = System.Drawing.Color.White
    Me.Leggi1.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Leggi1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Leggi1.Image = My.Resources.Resources.AUDIO
    Me.Leggi1.Location = New System.Drawing.Point(923, 23)
    Me.Leggi1.Name = "Leggi1"
    Me.Leggi1.Size = New System.Drawing.Size(45, 41)
    Me.Leggi1.TabIndex = 120
    Me.Leggi1.UseVisualStyleBackColor = False
    '
    'frmSuggerimento
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.PaleTurquoise
    Me.ClientSize = New System.Drawing.Size(984, 661)
    Me.Controls.Add(Me.Leggi1)
    Me.Controls.Add(Me.btnControlla)
    Me.Controls.Add(Me.PB)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmSuggerimento"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "SUGGERIMENTO"
    Me.TopMost = True
    CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

End Sub
    Friend WithEvents PB As System.Windows.Forms.PictureBox
    Friend WithEvents btnControlla As System.Windows.Forms.Button
    Friend WithEvents Leggi1 As System.Windows.Forms.Button
End Class
