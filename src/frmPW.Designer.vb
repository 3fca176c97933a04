<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPW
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPW))
        Me.lblAlunno = New System.Windows.Forms.Label()
        Me.txtAlunno = New System.Windows.Forms.TextBox()
        Me.btnAlunno = New System.Windows.Forms.Button()
        Me.lblDocente = New System.Windows.Forms.Label()
        Me.txtDocente = New System.Windows.Forms.TextBox()
        Me.btnDocente = New System.Windows.Forms.Button()
        Me.btnImpostazioni = New System.Windows.Forms.Button()
        Me.btnCredits = New System.Windows.Forms.Button()
        Me.btnEsci = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblAlunno
        '
        Me.lblAlunno.AutoSize = True
        Me.lblAlunno.Location = New System.Drawing.Point(30, 30)
        Me.lblAlunno.Name = "lblAlunno"
        Me.lblAlunno.Text = "Password alunno (vuota per UTENTE)"
        '
        'txtAlunno
        '
        Me.txtAlunno.Location = New System.Drawing.Point(30, 60)
        Me.txtAlunno.Name = "txtAlunno"
        Me.txtAlunno.Size = New System.Drawing.Size(220, 30)
        Me.txtAlunno.TabIndex = 0
        Me.txtAlunno.UseSystemPasswordChar = True
        '
        'btnAlunno
        '
        Me.btnAlunno.Location = New System.Drawing.Point(270, 55)
        Me.btnAlunno.Name = "btnAlunno"
        Me.btnAlunno.Size = New System.Drawing.Size(180, 40)
        Me.btnAlunno.TabIndex = 1
        Me.btnAlunno.Text = "ENTRA"
        '
        'lblDocente
        '
        Me.lblDocente.AutoSize = True
        Me.lblDocente.Location = New System.Drawing.Point(30, 120)
        Me.lblDocente.Name = "lblDocente"
        Me.lblDocente.Text = "Password docente"
        '
        'txtDocente
        '
        Me.txtDocente.Location = New System.Drawing.Point(30, 150)
        Me.txtDocente.Name = "txtDocente"
        Me.txtDocente.Size = New System.Drawing.Size(220, 30)
        Me.txtDocente.TabIndex = 2
        Me.txtDocente.UseSystemPasswordChar = True
        '
        'btnDocente
        '
        Me.btnDocente.Location = New System.Drawing.Point(270, 145)
        Me.btnDocente.Name = "btnDocente"
        Me.btnDocente.Size = New System.Drawing.Size(180, 40)
        Me.btnDocente.TabIndex = 3
        Me.btnDocente.Text = "DOCENTE"
        '
        'btnImpostazioni
        '
        Me.btnImpostazioni.Location = New System.Drawing.Point(30, 220)
        Me.btnImpostazioni.Name = "btnImpostazioni"
        Me.btnImpostazioni.Size = New System.Drawing.Size(130, 40)
        Me.btnImpostazioni.TabIndex = 4
        Me.btnImpostazioni.Text = "IMPOSTAZIONI"
        '
        'btnCredits
        '
        Me.btnCredits.Location = New System.Drawing.Point(175, 220)
        Me.btnCredits.Name = "btnCredits"
        Me.btnCredits.Size = New System.Drawing.Size(130, 40)
        Me.btnCredits.TabIndex = 5
        Me.btnCredits.Text = "CREDITS"
        '
        'btnEsci
        '
        Me.btnEsci.Location = New System.Drawing.Point(320, 220)
        Me.btnEsci.Name = "btnEsci"
        Me.btnEsci.Size = New System.Drawing.Size(130, 40)
        Me.btnEsci.TabIndex = 6
        Me.btnEsci.Text = "ESCI"
        '
        'frmPW
        '
        Me.AcceptButton = Me.btnAlunno
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(480, 290)
        Me.Controls.Add(Me.lblAlunno)
        Me.Controls.Add(Me.txtAlunno)
        Me.Controls.Add(Me.btnAlunno)
        Me.Controls.Add(Me.lblDocente)
        Me.Controls.Add(Me.txtDocente)
        Me.Controls.Add(Me.btnDocente)
        Me.Controls.Add(Me.btnImpostazioni)
        Me.Controls.Add(Me.btnCredits)
        Me.Controls.Add(Me.btnEsci)
        Me.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPW"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAlunno As System.Windows.Forms.Label
    Friend WithEvents txtAlunno As System.Windows.Forms.TextBox
    Friend WithEvents btnAlunno As System.Windows.Forms.Button
    Friend WithEvents lblDocente As System.Windows.Forms.Label
    Friend WithEvents txtDocente As System.Windows.Forms.TextBox
    Friend WithEvents btnDocente As System.Windows.Forms.Button
    Friend WithEvents btnImpostazioni As System.Windows.Forms.Button
    Friend WithEvents btnCredits As System.Windows.Forms.Button
    Friend WithEvents btnEsci As System.Windows.Forms.Button
End Class
