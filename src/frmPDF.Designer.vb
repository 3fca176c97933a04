<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPDF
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
        Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend9 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.d0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.d20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btnSenzaNomi = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnInfo = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAlunni = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbSezioni = New System.Windows.Forms.ComboBox()
        Me.rbAreog = New System.Windows.Forms.RadioButton()
        Me.rbIstogr = New System.Windows.Forms.RadioButton()
        Me.Panel0 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ChartLet = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lblProva = New System.Windows.Forms.Label()
        Me.rbTutti = New System.Windows.Forms.RadioButton()
        Me.rbMaschi = New System.Windows.Forms.RadioButton()
        Me.rbFemmine = New System.Windows.Forms.RadioButton()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel0.SuspendLayout()
        Me.Panel3.SuspendLayout()
        ' Mono's Chart has no BeginInit/EndInit (they throw), so the two charts are set up without them.
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.d0, Me.d1, Me.d2, Me.d3, Me.d4, Me.d5, Me.d6, Me.d7, Me.d8, Me.d9, Me.d10, Me.d11, Me.d12, Me.d13, Me.d14, Me.d15, Me.d16, Me.d17, Me.d18, Me.d19, Me.d20})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView1.Location = New System.Drawing.Point(13, 60)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView1.Size = New System.Drawing.Size(1037, 166)
        Me.DataGridView1.TabIndex = 0
        '
        'd0
        '
        Me.d0.HeaderText = ""
        Me.d0.Name = "d0"
        Me.d0.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d0.Width = 50
        '
        'd1
        '
        Me.d1.HeaderText = "1"
        Me.d1.Name = "d1"
        Me.d1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d1.Width = 50
        '
        'd2
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.d2.DefaultCellStyle = DataGridViewCellStyle21
        Me.d2.DividerWidth = 1
        Me.d2.HeaderText = "2"
        Me.d2.Name = "d2"
        Me.d2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d2.Width = 50
        '
        'd3
        '
        Me.d3.HeaderText = "3"
        Me.d3.Name = "d3"
        Me.d3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d3.Width = 50
        '
        'd4
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.d4.DefaultCellStyle = DataGridViewCellStyle22
        Me.d4.DividerWidth = 1
        Me.d4.HeaderText = "4"
        Me.d4.Name = "d4"
        Me.d4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d4.Width = 50
        '
        'd5
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.d5.DefaultCellStyle = DataGridViewCellStyle23
        Me.d5.DividerWidth = 1
        Me.d5.HeaderText = "5"
        Me.d5.Name = "d5"
        Me.d5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d5.Width = 50
        '
        'd6
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.d6.DefaultCellStyle = DataGridViewCellStyle24
        Me.d6.DividerWidth = 1
        Me.d6.HeaderText = "6"
        Me.d6.Name = "d6"
        Me.d6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d6.Width = 50
        '
        'd7
        '
        Me.d7.HeaderText = "7"
        Me.d7.Name = "d7"
        Me.d7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d7.Width = 50
        '
        'd8
        '
        Me.d8.DividerWidth = 1
        Me.d8.HeaderText = "8"
        Me.d8.Name = "d8"
        Me.d8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d8.Width = 50
        '
        'd9
        '
        Me.d9.DividerWidth = 1
        Me.d9.HeaderText = "9"
        Me.d9.Name = "d9"
        Me.d9.ReadOnly = True
        Me.d9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d9.Width = 50
        '
        'd10
        '
        Me.d10.DividerWidth = 1
        Me.d10.HeaderText = "10"
        Me.d10.Name = "d10"
        Me.d10.ReadOnly = True
        Me.d10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d10.Width = 50
        '
        'd11
        '
        Me.d11.HeaderText = "11"
        Me.d11.Name = "d11"
        Me.d11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d11.Width = 48
        '
        'd12
        '
        Me.d12.DividerWidth = 1
        Me.d12.HeaderText = "12"
        Me.d12.Name = "d12"
        Me.d12.ReadOnly = True
        Me.d12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d12.Width = 50
        '
        'd13
        '
        Me.d13.DividerWidth = 1
        Me.d13.HeaderText = "13"
        Me.d13.Name = "d13"
        Me.d13.ReadOnly = True
        Me.d13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d13.Width = 50
        '
        'd14
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.d14.DefaultCellStyle = DataGridViewCellStyle25
        Me.d14.DividerWidth = 1
        Me.d14.HeaderText = "14"
        Me.d14.Name = "d14"
        Me.d14.ReadOnly = True
        Me.d14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d14.Width = 50
        '
        'd15
        '
        Me.d15.HeaderText = "15"
        Me.d15.Name = "d15"
        Me.d15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d15.Width = 50
        '
        'd16
        '
        Me.d16.HeaderText = "16"
        Me.d16.Name = "d16"
        Me.d16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d16.Width = 50
        '
        'd17
        '
        Me.d17.HeaderText = "17"
        Me.d17.Name = "d17"
        Me.d17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d17.Width = 50
        '
        'd18
        '
        Me.d18.HeaderText = "18"
        Me.d18.Name = "d18"
        Me.d18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d18.Width = 50
        '
        'd19
        '
        Me.d19.HeaderText = "19"
        Me.d19.Name = "d19"
        Me.d19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d19.Width = 50
        '
        'd20
        '
        Me.d20.HeaderText = "20"
        Me.d20.Name = "d20"
        Me.d20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.d20.Width = 50
        ' Set once the columns are NotSortable: Mono checks them at once, not at EndInit.
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullColumnSelect
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(12, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 42)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "INDIETRO"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'btnSenzaNomi
        '
        Me.btnSenzaNomi.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSenzaNomi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSenzaNomi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSenzaNomi.Location = New System.Drawing.Point(911, 6)
        Me.btnSenzaNomi.Name = "btnSenzaNomi"
        Me.btnSenzaNomi.Size = New System.Drawing.Size(89, 39)
        Me.btnSenzaNomi.TabIndex = 25
        Me.btnSenzaNomi.Text = "Salva PDF"
        Me.btnSenzaNomi.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(249, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 22)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "DATI DI"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnInfo
        '
        Me.btnInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInfo.BackColor = System.Drawing.Color.Teal
        Me.btnInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Maroon
        Me.btnInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnInfo.Location = New System.Drawing.Point(1031, 2)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(43, 42)
        Me.btnInfo.TabIndex = 60
        Me.btnInfo.Text = "?"
        Me.btnInfo.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.rbFemmine)
        Me.Panel1.Controls.Add(Me.rbMaschi)
        Me.Panel1.Controls.Add(Me.rbTutti)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtAlunni)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.cbSezioni)
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1067, 231)
        Me.Panel1.TabIndex = 61
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(634, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 22)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "ALUNNI"
        '
        'txtAlunni
        '
        Me.txtAlunni.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlunni.Location = New System.Drawing.Point(638, 28)
        Me.txtAlunni.Name = "txtAlunni"
        Me.txtAlunni.Size = New System.Drawing.Size(119, 26)
        Me.txtAlunni.TabIndex = 63
        Me.txtAlunni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(769, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 22)
        Me.Label5.TabIndex = 61
        Me.Label5.Text = "SEZIONE"
        '
        'cbSezioni
        '
        Me.cbSezioni.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSezioni.FormattingEnabled = True
        Me.cbSezioni.Items.AddRange(New Object() {"COMPRENSIONE DA ASCOLTO", "COMPRENSIONE DEL TESTO", "RIASSUNTO", "MAPPE", "REVISIONE DEL TESTO"})
        Me.cbSezioni.Location = New System.Drawing.Point(773, 28)
        Me.cbSezioni.Name = "cbSezioni"
        Me.cbSezioni.Size = New System.Drawing.Size(274, 26)
        Me.cbSezioni.TabIndex = 60
        '
        'rbAreog
        '
        Me.rbAreog.AutoSize = True
        Me.rbAreog.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAreog.Location = New System.Drawing.Point(156, 14)
        Me.rbAreog.Name = "rbAreog"
        Me.rbAreog.Size = New System.Drawing.Size(84, 20)
        Me.rbAreog.TabIndex = 68
        Me.rbAreog.TabStop = True
        Me.rbAreog.Text = "AREOGR"
        Me.rbAreog.UseVisualStyleBackColor = True
        '
        'rbIstogr
        '
        Me.rbIstogr.AutoSize = True
        Me.rbIstogr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbIstogr.Location = New System.Drawing.Point(260, 14)
        Me.rbIstogr.Name = "rbIstogr"
        Me.rbIstogr.Size = New System.Drawing.Size(77, 20)
        Me.rbIstogr.TabIndex = 69
        Me.rbIstogr.TabStop = True
        Me.rbIstogr.Text = "ISTOGR"
        Me.rbIstogr.UseVisualStyleBackColor = True
        '
        'Panel0
        '
        Me.Panel0.Controls.Add(Me.Panel3)
        Me.Panel0.Controls.Add(Me.Panel1)
        Me.Panel0.Location = New System.Drawing.Point(2, 47)
        Me.Panel0.Name = "Panel0"
        Me.Panel0.Size = New System.Drawing.Size(1077, 519)
        Me.Panel0.TabIndex = 77
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.ChartLet)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Chart2)
        Me.Panel3.Controls.Add(Me.lblProva)
        Me.Panel3.Location = New System.Drawing.Point(4, 241)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1060, 265)
        Me.Panel3.TabIndex = 78
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(388, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(361, 22)
        Me.Label7.TabIndex = 77
        Me.Label7.Text = "RIEPILOGO DELLA SEZIONE (PUNTEGGIO MEDIO)"
        '
        'ChartLet
        '
        Me.ChartLet.BorderlineColor = System.Drawing.Color.DimGray
        ChartArea9.BackColor = System.Drawing.Color.White
        ChartArea9.Name = "ChartArea1"
        Me.ChartLet.ChartAreas.Add(ChartArea9)
        Legend9.Name = "Legend1"
        Me.ChartLet.Legends.Add(Legend9)
        Me.ChartLet.Location = New System.Drawing.Point(12, 41)
        Me.ChartLet.Name = "ChartLet"
        Series9.ChartArea = "ChartArea1"
        Series9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series9.Legend = "Legend1"
        Series9.Name = "Series1"
        Me.ChartLet.Series.Add(Series9)
        Me.ChartLet.Size = New System.Drawing.Size(192, 221)
        Me.ChartLet.TabIndex = 60
        Me.ChartLet.Text = "Chart1"
        Me.ChartLet.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(177, 146)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "CLICCA SU UNA COLONNA PER VISUALIZZARE QUI IL GRAFICO RELATIVO"
        '
        'Chart2
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend1)
        Me.Chart2.Location = New System.Drawing.Point(210, 43)
        Me.Chart2.Name = "Chart2"
        Series1.ChartArea = "ChartArea1"
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.Chart2.Series.Add(Series1)
        Me.Chart2.Size = New System.Drawing.Size(838, 221)
        Me.Chart2.TabIndex = 62
        Me.Chart2.Text = "Chart2"
        '
        'lblProva
        '
        Me.lblProva.AutoSize = True
        Me.lblProva.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProva.Location = New System.Drawing.Point(68, 6)
        Me.lblProva.Name = "lblProva"
        Me.lblProva.Size = New System.Drawing.Size(0, 22)
        Me.lblProva.TabIndex = 70
        '
        'rbTutti
        '
        Me.rbTutti.AutoSize = True
        Me.rbTutti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTutti.Location = New System.Drawing.Point(106, 28)
        Me.rbTutti.Name = "rbTutti"
        Me.rbTutti.Size = New System.Drawing.Size(71, 20)
        Me.rbTutti.TabIndex = 64
        Me.rbTutti.TabStop = True
        Me.rbTutti.Text = "TUTTI"
        Me.rbTutti.UseVisualStyleBackColor = True
        '
        'rbMaschi
        '
        Me.rbMaschi.AutoSize = True
        Me.rbMaschi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMaschi.Location = New System.Drawing.Point(355, 28)
        Me.rbMaschi.Name = "rbMaschi"
        Me.rbMaschi.Size = New System.Drawing.Size(83, 20)
        Me.rbMaschi.TabIndex = 65
        Me.rbMaschi.TabStop = True
        Me.rbMaschi.Text = "MASCHI"
        Me.rbMaschi.UseVisualStyleBackColor = True
        '
        'rbFemmine
        '
        Me.rbFemmine.AutoSize = True
        Me.rbFemmine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbFemmine.Location = New System.Drawing.Point(228, 28)
        Me.rbFemmine.Name = "rbFemmine"
        Me.rbFemmine.Size = New System.Drawing.Size(94, 20)
        Me.rbFemmine.TabIndex = 66
        Me.rbFemmine.TabStop = True
        Me.rbFemmine.Text = "FEMMINE"
        Me.rbFemmine.UseVisualStyleBackColor = True
        '
        'frmPDF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1084, 571)
        Me.Controls.Add(Me.rbIstogr)
        Me.Controls.Add(Me.rbAreog)
        Me.Controls.Add(Me.btnSenzaNomi)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.btnInfo)
        Me.Controls.Add(Me.Panel0)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmPDF"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel0.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnSenzaNomi As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnInfo As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rbAreog As System.Windows.Forms.RadioButton
    Friend WithEvents rbIstogr As System.Windows.Forms.RadioButton
    Friend WithEvents Panel0 As System.Windows.Forms.Panel
    Friend WithEvents cbSezioni As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ChartLet As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblProva As System.Windows.Forms.Label
    Friend WithEvents d0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents d20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAlunni As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rbFemmine As System.Windows.Forms.RadioButton
    Friend WithEvents rbMaschi As System.Windows.Forms.RadioButton
    Friend WithEvents rbTutti As System.Windows.Forms.RadioButton
    Dim buttonPanel As New Panel
    Private WithEvents addNewRowButton As New Button
    Private WithEvents deleteRowButton As New Button

End Class
