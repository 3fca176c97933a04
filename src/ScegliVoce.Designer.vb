<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScegliVoce
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cbVoci As System.Windows.Forms.ComboBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ScegliVoce))
		Me.cbVoci = New System.Windows.Forms.ComboBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.btnOK = New System.Windows.Forms.Button
		Me.Button2 = New System.Windows.Forms.Button
		Me.Label2 = New System.Windows.Forms.Label
		Me.Button3 = New System.Windows.Forms.Button
		Me.Label3 = New System.Windows.Forms.Label
		Me.btnMeno = New System.Windows.Forms.Button
		Me.btnPiu = New System.Windows.Forms.Button
		Me.txtVelocità = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.rtb = New System.Windows.Forms.RichTextBox
		Me.Button5 = New System.Windows.Forms.Button
		Me.Button6 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		Me.cbVoci.BackColor = System.Drawing.SystemColors.Window
		Me.cbVoci.Cursor = System.Windows.Forms.Cursors.Default
		Me.cbVoci.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cbVoci.Location = New System.Drawing.Point(66, 68)
		Me.cbVoci.Margin = New System.Windows.Forms.Padding(4)
		Me.cbVoci.Name = "cbVoci"
		Me.cbVoci.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cbVoci.Size = New System.Drawing.Size(325, 24)
		Me.cbVoci.TabIndex = 0
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(20, 68)
		Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(50, 20)
		Me.Label4.TabIndex = 4
		Me.Label4.Text = "Voce:"
		Me.btnOK.BackColor = System.Drawing.Color.Green
		Me.btnOK.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnOK.ForeColor = System.Drawing.Color.White
		Me.btnOK.Location = New System.Drawing.Point(421, 289)
		Me.btnOK.Name = "btnOK"
		Me.btnOK.Size = New System.Drawing.Size(57, 50)
		Me.btnOK.TabIndex = 5
		Me.btnOK.Text = "OK"
		Me.btnOK.UseVisualStyleBackColor = False
		Me.Button2.BackColor = System.Drawing.Color.Khaki
		Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button2.Location = New System.Drawing.Point(229, 109)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(162, 30)
		Me.Button2.TabIndex = 6
		Me.Button2.Text = "Prova la voce"
		Me.Button2.UseVisualStyleBackColor = False
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(20, 22)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(236, 20)
		Me.Label2.TabIndex = 8
		Me.Label2.Text = "SCEGLI UNA VOCE ITALIANA."
		Me.Button3.BackColor = System.Drawing.Color.Gold
		Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button3.Location = New System.Drawing.Point(373, 12)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(105, 40)
		Me.Button3.TabIndex = 9
		Me.Button3.Text = "ANNULLA"
		Me.Button3.UseVisualStyleBackColor = False
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(20, 108)
		Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(70, 20)
		Me.Label3.TabIndex = 10
		Me.Label3.Text = "Velocità:"
		Me.btnMeno.BackColor = System.Drawing.Color.Khaki
		Me.btnMeno.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnMeno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnMeno.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnMeno.Location = New System.Drawing.Point(95, 102)
		Me.btnMeno.Name = "btnMeno"
		Me.btnMeno.Size = New System.Drawing.Size(38, 37)
		Me.btnMeno.TabIndex = 11
		Me.btnMeno.Text = "-"
		Me.btnMeno.UseVisualStyleBackColor = False
		Me.btnPiu.BackColor = System.Drawing.Color.Khaki
		Me.btnPiu.Cursor = System.Windows.Forms.Cursors.Hand
		Me.btnPiu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnPiu.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnPiu.Location = New System.Drawing.Point(175, 102)
		Me.btnPiu.Name = "btnPiu"
		Me.btnPiu.Size = New System.Drawing.Size(38, 37)
		Me.btnPiu.TabIndex = 12
		Me.btnPiu.Text = "+"
		Me.btnPiu.UseVisualStyleBackColor = False
		Me.txtVelocità.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVelocità.Location = New System.Drawing.Point(134, 105)
		Me.txtVelocità.Name = "txtVelocità"
		Me.txtVelocità.Size = New System.Drawing.Size(40, 29)
		Me.txtVelocità.TabIndex = 13
		Me.txtVelocità.Text = "0"
		Me.txtVelocità.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Label5.AutoSize = True
		Me.Label5.BackColor = System.Drawing.Color.Transparent
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(12, 152)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(188, 20)
		Me.Label5.TabIndex = 14
		Me.Label5.Text = "SCEGLI IL CARATTERE"
		Me.rtb.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rtb.Location = New System.Drawing.Point(19, 186)
		Me.rtb.Name = "rtb"
		Me.rtb.Size = New System.Drawing.Size(372, 153)
		Me.rtb.TabIndex = 15
		Me.rtb.Text = "Spinta dalla fame, una volpe tentava di raggiungere un grappolo d'uva posto in al" & _
			"to sulla vite, saltando con tutte le sue forze. Non potendo raggiungerla, esclam" & _
			"ò: ""Non è ancora matura!"""
		Me.Button5.BackColor = System.Drawing.Color.White
		Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Button5.FlatAppearance.BorderSize = 2
		Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button5.ForeColor = System.Drawing.Color.White
		Me.Button5.Image = Global.TortaRio.My.Resources.Resources.carattere
		Me.Button5.Location = New System.Drawing.Point(421, 204)
		Me.Button5.Name = "Button5"
		Me.Button5.Size = New System.Drawing.Size(57, 50)
		Me.Button5.TabIndex = 16
		Me.Button5.UseVisualStyleBackColor = False
		Me.Button6.BackColor = System.Drawing.Color.Khaki
		Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button6.Location = New System.Drawing.Point(411, 109)
		Me.Button6.Name = "Button6"
		Me.Button6.Size = New System.Drawing.Size(67, 30)
		Me.Button6.TabIndex = 17
		Me.Button6.Text = "STOP"
		Me.Button6.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(493, 350)
		Me.ControlBox = False
		Me.Controls.Add(Me.Button6)
		Me.Controls.Add(Me.Button5)
		Me.Controls.Add(Me.rtb)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.txtVelocità)
		Me.Controls.Add(Me.btnPiu)
		Me.Controls.Add(Me.btnMeno)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Button3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Button2)
		Me.Controls.Add(Me.btnOK)
		Me.Controls.Add(Me.cbVoci)
		Me.Controls.Add(Me.Label4)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Margin = New System.Windows.Forms.Padding(4)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "ScegliVoce"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "IMPOSTAZIONI"
		Me.TopMost = True
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents btnOK As System.Windows.Forms.Button
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Button3 As System.Windows.Forms.Button
	Public WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents btnMeno As System.Windows.Forms.Button
	Friend WithEvents btnPiu As System.Windows.Forms.Button
	Friend WithEvents txtVelocità As System.Windows.Forms.TextBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents rtb As System.Windows.Forms.RichTextBox
	Friend WithEvents Button5 As System.Windows.Forms.Button
	Friend WithEvents Button6 As System.Windows.Forms.Button
#End Region
End Class
