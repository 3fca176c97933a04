<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVideo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVideo))
        Me.btnControlla = New System.Windows.Forms.Button()
        Me.WMP = New AxWMPLib.AxWindowsMediaPlayer()
        Me.pbRestringi = New System.Windows.Forms.PictureBox()
        Me.pbAllarga = New System.Windows.Forms.PictureBox()
        CType(Me.WMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRestringi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAllarga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnControlla
        '
        Me.btnControlla.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnControlla.BackColor = System.Drawing.Color.Red
        Me.btnControlla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnControlla.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnControlla.ForeColor = System.Drawing.Color.White
        Me.btnControlla.Location = New System.Drawing.Point(923, 110)
        Me.btnControlla.Name = "btnControlla"
        Me.btnControlla.Size = New System.Drawing.Size(49, 447)
        Me.btnControlla.TabIndex = 112
        Me.btnControlla.Text = "C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "H" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "U" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "O"
    Me.btnControlla.UseVisualStyleBackColor = False
    '
    'WMP
    '
    Me.WMP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.WMP.Enabled = True
    Me.WMP.Location = New System.Drawing.Point(2, 0)
    Me.WMP.Name = "WMP"
    Me.WMP.OcxState = CType(resources.GetObject("WMP.OcxState"), System.Windows.Forms.AxHost.State)
    Me.WMP.Size = New System.Drawing.Size(915, 658)
    Me.WMP.TabIndex = 0
    '
    'pbRestringi
    '
    Me.pbRestringi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.pbRestringi.Image = My.Resources.Resources.Restringi
    Me.pbRestringi.Location = New System.Drawing.Point(931, 54)
    Me.pbRestringi.Name = "pbRestringi"
    Me.pbRestringi.Size = New System.Drawing.Size(32, 32)
    Me.pbRestringi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.pbRestringi.TabIndex = 125
    Me.pbRestringi.TabStop = False
    Me.pbRestringi.Visible = False
    '
    'pbAllarga
    '
    Me.pbAllarga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.pbAllarga.Image = My.Resources.Resources.allarga
    Me.pbAllarga.Location = New System.Drawing.Point(929, 10)
    Me.pbAllarga.Name = "pbAllarga"
    Me.pbAllarga.Size = New System.Drawing.Size(32, 32)
    Me.pbAllarga.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.pbAllarga.TabIndex = 124
    Me.pbAllarga.TabStop = False
    Me.pbAllarga.Visible = False
    '
    'frmVideo
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.LightSeaGreen
    Me.ClientSize = New System.Drawing.Size(984, 661)
    Me.ControlBox = False
    Me.Controls.Add(Me.pbRestringi)
    Me.Controls.Add(Me.pbAllarga)
    Me.Controls.Add(Me.WMP)
    Me.Controls.Add(Me.btnControlla)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Name = "frmVideo"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "VIDEO TUTORIAL"
    Me.TopMost = True
    CType(Me.WMP, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbRestringi, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbAllarga, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

End Sub
    Friend WithEvents btnControlla As System.Windows.Forms.Button
    Friend WithEvents WMP As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents pbRestringi As System.Windows.Forms.PictureBox
    Friend WithEvents pbAllarga As System.Windows.Forms.PictureBox
End Class
