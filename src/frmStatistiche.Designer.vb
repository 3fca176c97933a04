<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStatistiche
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblNome = New System.Windows.Forms.Label()
        Me.dgRisultati = New System.Windows.Forms.DataGridView()
        Me.btnChiudi = New System.Windows.Forms.Button()
        CType(Me.dgRisultati, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNome
        '
        Me.lblNome.AutoSize = True
        Me.lblNome.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNome.Location = New System.Drawing.Point(20, 15)
        Me.lblNome.Name = "lblNome"
        '
        'dgRisultati
        '
        Me.dgRisultati.AllowUserToAddRows = False
        Me.dgRisultati.AllowUserToDeleteRows = False
        Me.dgRisultati.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgRisultati.Location = New System.Drawing.Point(20, 60)
        Me.dgRisultati.Name = "dgRisultati"
        Me.dgRisultati.ReadOnly = True
        Me.dgRisultati.RowHeadersVisible = False
        Me.dgRisultati.Size = New System.Drawing.Size(960, 190)
        Me.dgRisultati.TabIndex = 0
        '
        'btnChiudi
        '
        Me.btnChiudi.Location = New System.Drawing.Point(830, 265)
        Me.btnChiudi.Name = "btnChiudi"
        Me.btnChiudi.Size = New System.Drawing.Size(150, 40)
        Me.btnChiudi.TabIndex = 1
        Me.btnChiudi.Text = "CHIUDI"
        '
        'frmStatistiche
        '
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(1000, 320)
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.dgRisultati)
        Me.Controls.Add(Me.btnChiudi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmStatistiche"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.dgRisultati, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents dgRisultati As System.Windows.Forms.DataGridView
    Friend WithEvents btnChiudi As System.Windows.Forms.Button
End Class
