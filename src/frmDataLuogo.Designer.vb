<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataLuogo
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
        Me.lblData = New System.Windows.Forms.Label()
        Me.txtData = New System.Windows.Forms.TextBox()
        Me.lblLuogo = New System.Windows.Forms.Label()
        Me.txtLuogo = New System.Windows.Forms.TextBox()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.btnAnnulla = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblData
        '
        Me.lblData.AutoSize = True
        Me.lblData.Location = New System.Drawing.Point(20, 25)
        Me.lblData.Name = "lblData"
        Me.lblData.Text = "Data"
        '
        'txtData
        '
        Me.txtData.Location = New System.Drawing.Point(110, 20)
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New System.Drawing.Size(250, 30)
        Me.txtData.TabIndex = 0
        '
        'lblLuogo
        '
        Me.lblLuogo.AutoSize = True
        Me.lblLuogo.Location = New System.Drawing.Point(20, 70)
        Me.lblLuogo.Name = "lblLuogo"
        Me.lblLuogo.Text = "Luogo"
        '
        'txtLuogo
        '
        Me.txtLuogo.Location = New System.Drawing.Point(110, 65)
        Me.txtLuogo.Name = "txtLuogo"
        Me.txtLuogo.Size = New System.Drawing.Size(250, 30)
        Me.txtLuogo.TabIndex = 1
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(110, 115)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(120, 40)
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "OK"
        '
        'btnAnnulla
        '
        Me.btnAnnulla.Location = New System.Drawing.Point(240, 115)
        Me.btnAnnulla.Name = "btnAnnulla"
        Me.btnAnnulla.Size = New System.Drawing.Size(120, 40)
        Me.btnAnnulla.TabIndex = 3
        Me.btnAnnulla.Text = "ANNULLA"
        '
        'frmDataLuogo
        '
        Me.AcceptButton = Me.OK_Button
        Me.BackColor = System.Drawing.Color.Ivory
        Me.CancelButton = Me.btnAnnulla
        Me.ClientSize = New System.Drawing.Size(390, 175)
        Me.Controls.Add(Me.lblData)
        Me.Controls.Add(Me.txtData)
        Me.Controls.Add(Me.lblLuogo)
        Me.Controls.Add(Me.txtLuogo)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.btnAnnulla)
        Me.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmDataLuogo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblData As System.Windows.Forms.Label
    Friend WithEvents txtData As System.Windows.Forms.TextBox
    Friend WithEvents lblLuogo As System.Windows.Forms.Label
    Friend WithEvents txtLuogo As System.Windows.Forms.TextBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents btnAnnulla As System.Windows.Forms.Button
End Class
