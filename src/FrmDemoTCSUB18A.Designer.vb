<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDemoTCSUB18A
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.label21 = New System.Windows.Forms.Label()
        Me.label20 = New System.Windows.Forms.Label()
        Me.label19 = New System.Windows.Forms.Label()
        Me.label18 = New System.Windows.Forms.Label()
        Me.label17 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.Txt_serie = New System.Windows.Forms.TextBox()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.label16 = New System.Windows.Forms.Label()
        Me.label14 = New System.Windows.Forms.Label()
        Me.label13 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.label12 = New System.Windows.Forms.Label()
        Me.label11 = New System.Windows.Forms.Label()
        Me.Btn_Ana1 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_Ana2 = New System.Windows.Forms.NumericUpDown()
        Me.timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Btn_E1 = New System.Windows.Forms.Button()
        Me.label10 = New System.Windows.Forms.Label()
        Me.Btn_E2 = New System.Windows.Forms.Button()
        Me.Txt_E8 = New System.Windows.Forms.TextBox()
        Me.Btn_E3 = New System.Windows.Forms.Button()
        Me.label9 = New System.Windows.Forms.Label()
        Me.Btn_E4 = New System.Windows.Forms.Button()
        Me.Txt_E7 = New System.Windows.Forms.TextBox()
        Me.Btn_E5 = New System.Windows.Forms.Button()
        Me.label8 = New System.Windows.Forms.Label()
        Me.Btn_E8 = New System.Windows.Forms.Button()
        Me.Txt_E6 = New System.Windows.Forms.TextBox()
        Me.Btn_E6 = New System.Windows.Forms.Button()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label7 = New System.Windows.Forms.Label()
        Me.Btn_E7 = New System.Windows.Forms.Button()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.Txt_E5 = New System.Windows.Forms.TextBox()
        Me.Btn_S1 = New System.Windows.Forms.Button()
        Me.label6 = New System.Windows.Forms.Label()
        Me.Btn_S2 = New System.Windows.Forms.Button()
        Me.Txt_E4 = New System.Windows.Forms.TextBox()
        Me.Btn_S3 = New System.Windows.Forms.Button()
        Me.label5 = New System.Windows.Forms.Label()
        Me.Btn_S4 = New System.Windows.Forms.Button()
        Me.Txt_E3 = New System.Windows.Forms.TextBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.Txt_E1 = New System.Windows.Forms.TextBox()
        Me.Txt_E2 = New System.Windows.Forms.TextBox()
        Me.ButtonOpen = New System.Windows.Forms.Button()
        Me.LabelSN = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.LabelTxt_Ana1 = New System.Windows.Forms.Label()
        Me.LabelTxt_Ana2 = New System.Windows.Forms.Label()
        Me.LabelTxt_Ana3 = New System.Windows.Forms.Label()
        Me.LabelTxt_Ana4 = New System.Windows.Forms.Label()
        Me.groupBox2.SuspendLayout()
        CType(Me.Btn_Ana1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Btn_Ana2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Location = New System.Drawing.Point(458, 100)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(14, 13)
        Me.label21.TabIndex = 54
        Me.label21.Text = "V"
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Location = New System.Drawing.Point(458, 74)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(14, 13)
        Me.label20.TabIndex = 53
        Me.label20.Text = "V"
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Location = New System.Drawing.Point(458, 48)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(14, 13)
        Me.label19.TabIndex = 52
        Me.label19.Text = "V"
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.Location = New System.Drawing.Point(458, 22)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(14, 13)
        Me.label18.TabIndex = 51
        Me.label18.Text = "V"
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Location = New System.Drawing.Point(138, 80)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(14, 13)
        Me.label17.TabIndex = 50
        Me.label17.Text = "V"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(138, 43)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(14, 13)
        Me.label1.TabIndex = 49
        Me.label1.Text = "V"
        '
        'Txt_serie
        '
        Me.Txt_serie.Location = New System.Drawing.Point(108, 6)
        Me.Txt_serie.Name = "Txt_serie"
        Me.Txt_serie.Size = New System.Drawing.Size(102, 20)
        Me.Txt_serie.TabIndex = 9
        Me.Txt_serie.Text = "0"
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.LabelTxt_Ana4)
        Me.groupBox2.Controls.Add(Me.LabelTxt_Ana3)
        Me.groupBox2.Controls.Add(Me.LabelTxt_Ana2)
        Me.groupBox2.Controls.Add(Me.LabelTxt_Ana1)
        Me.groupBox2.Controls.Add(Me.label21)
        Me.groupBox2.Controls.Add(Me.label20)
        Me.groupBox2.Controls.Add(Me.label19)
        Me.groupBox2.Controls.Add(Me.label18)
        Me.groupBox2.Controls.Add(Me.label17)
        Me.groupBox2.Controls.Add(Me.label1)
        Me.groupBox2.Controls.Add(Me.label16)
        Me.groupBox2.Controls.Add(Me.label14)
        Me.groupBox2.Controls.Add(Me.label13)
        Me.groupBox2.Controls.Add(Me.label15)
        Me.groupBox2.Controls.Add(Me.label12)
        Me.groupBox2.Controls.Add(Me.label11)
        Me.groupBox2.Controls.Add(Me.Btn_Ana1)
        Me.groupBox2.Controls.Add(Me.Btn_Ana2)
        Me.groupBox2.Location = New System.Drawing.Point(12, 150)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(540, 125)
        Me.groupBox2.TabIndex = 8
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Entrées / Sortie Analogiques"
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Location = New System.Drawing.Point(294, 100)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(108, 13)
        Me.label16.TabIndex = 44
        Me.label16.Text = "Entrée analogique 4 :"
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Location = New System.Drawing.Point(294, 74)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(108, 13)
        Me.label14.TabIndex = 43
        Me.label14.Text = "Entrée analogique 3 :"
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Location = New System.Drawing.Point(294, 48)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(108, 13)
        Me.label13.TabIndex = 42
        Me.label13.Text = "Entrée analogique 2 :"
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Location = New System.Drawing.Point(294, 22)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(108, 13)
        Me.label15.TabIndex = 41
        Me.label15.Text = "Entrée analogique 1 :"
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(7, 80)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(49, 13)
        Me.label12.TabIndex = 40
        Me.label12.Text = "Sortie 2 :"
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(7, 43)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(49, 13)
        Me.label11.TabIndex = 39
        Me.label11.Text = "Sortie 1 :"
        '
        'Btn_Ana1
        '
        Me.Btn_Ana1.DecimalPlaces = 2
        Me.Btn_Ana1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Btn_Ana1.Location = New System.Drawing.Point(75, 41)
        Me.Btn_Ana1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Btn_Ana1.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.Btn_Ana1.Name = "Btn_Ana1"
        Me.Btn_Ana1.Size = New System.Drawing.Size(57, 20)
        Me.Btn_Ana1.TabIndex = 35
        '
        'Btn_Ana2
        '
        Me.Btn_Ana2.DecimalPlaces = 2
        Me.Btn_Ana2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Btn_Ana2.Location = New System.Drawing.Point(75, 78)
        Me.Btn_Ana2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Btn_Ana2.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.Btn_Ana2.Name = "Btn_Ana2"
        Me.Btn_Ana2.Size = New System.Drawing.Size(57, 20)
        Me.Btn_Ana2.TabIndex = 34
        '
        'timer1
        '
        '
        'Btn_E1
        '
        Me.Btn_E1.BackColor = System.Drawing.Color.Green
        Me.Btn_E1.Location = New System.Drawing.Point(5, 20)
        Me.Btn_E1.Name = "Btn_E1"
        Me.Btn_E1.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E1.TabIndex = 0
        Me.Btn_E1.Text = "E1"
        Me.Btn_E1.UseVisualStyleBackColor = False
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(471, 59)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(54, 13)
        Me.label10.TabIndex = 32
        Me.label10.Text = "COUNT 8"
        '
        'Btn_E2
        '
        Me.Btn_E2.BackColor = System.Drawing.Color.Green
        Me.Btn_E2.Location = New System.Drawing.Point(40, 20)
        Me.Btn_E2.Name = "Btn_E2"
        Me.Btn_E2.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E2.TabIndex = 11
        Me.Btn_E2.Text = "E2"
        Me.Btn_E2.UseVisualStyleBackColor = False
        '
        'Txt_E8
        '
        Me.Txt_E8.Location = New System.Drawing.Point(474, 75)
        Me.Txt_E8.Name = "Txt_E8"
        Me.Txt_E8.Size = New System.Drawing.Size(51, 20)
        Me.Txt_E8.TabIndex = 31
        '
        'Btn_E3
        '
        Me.Btn_E3.BackColor = System.Drawing.Color.Green
        Me.Btn_E3.Location = New System.Drawing.Point(75, 20)
        Me.Btn_E3.Name = "Btn_E3"
        Me.Btn_E3.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E3.TabIndex = 12
        Me.Btn_E3.Text = "E3"
        Me.Btn_E3.UseVisualStyleBackColor = False
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(411, 59)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(54, 13)
        Me.label9.TabIndex = 30
        Me.label9.Text = "COUNT 7"
        '
        'Btn_E4
        '
        Me.Btn_E4.BackColor = System.Drawing.Color.Green
        Me.Btn_E4.Location = New System.Drawing.Point(110, 20)
        Me.Btn_E4.Name = "Btn_E4"
        Me.Btn_E4.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E4.TabIndex = 13
        Me.Btn_E4.Text = "E4"
        Me.Btn_E4.UseVisualStyleBackColor = False
        '
        'Txt_E7
        '
        Me.Txt_E7.Location = New System.Drawing.Point(414, 75)
        Me.Txt_E7.Name = "Txt_E7"
        Me.Txt_E7.Size = New System.Drawing.Size(51, 20)
        Me.Txt_E7.TabIndex = 29
        '
        'Btn_E5
        '
        Me.Btn_E5.BackColor = System.Drawing.Color.Green
        Me.Btn_E5.Location = New System.Drawing.Point(145, 20)
        Me.Btn_E5.Name = "Btn_E5"
        Me.Btn_E5.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E5.TabIndex = 14
        Me.Btn_E5.Text = "E5"
        Me.Btn_E5.UseVisualStyleBackColor = False
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(351, 59)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(54, 13)
        Me.label8.TabIndex = 28
        Me.label8.Text = "COUNT 6"
        '
        'Btn_E8
        '
        Me.Btn_E8.BackColor = System.Drawing.Color.Green
        Me.Btn_E8.Location = New System.Drawing.Point(250, 20)
        Me.Btn_E8.Name = "Btn_E8"
        Me.Btn_E8.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E8.TabIndex = 17
        Me.Btn_E8.Text = "E8"
        Me.Btn_E8.UseVisualStyleBackColor = False
        '
        'Txt_E6
        '
        Me.Txt_E6.Location = New System.Drawing.Point(354, 75)
        Me.Txt_E6.Name = "Txt_E6"
        Me.Txt_E6.Size = New System.Drawing.Size(51, 20)
        Me.Txt_E6.TabIndex = 27
        '
        'Btn_E6
        '
        Me.Btn_E6.BackColor = System.Drawing.Color.Green
        Me.Btn_E6.Location = New System.Drawing.Point(180, 20)
        Me.Btn_E6.Name = "Btn_E6"
        Me.Btn_E6.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E6.TabIndex = 15
        Me.Btn_E6.Text = "E6"
        Me.Btn_E6.UseVisualStyleBackColor = False
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(12, 9)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(90, 13)
        Me.label2.TabIndex = 10
        Me.label2.Text = "Numéro de série :"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(291, 59)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(54, 13)
        Me.label7.TabIndex = 26
        Me.label7.Text = "COUNT 5"
        '
        'Btn_E7
        '
        Me.Btn_E7.BackColor = System.Drawing.Color.Green
        Me.Btn_E7.Location = New System.Drawing.Point(215, 20)
        Me.Btn_E7.Name = "Btn_E7"
        Me.Btn_E7.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E7.TabIndex = 16
        Me.Btn_E7.Text = "E7"
        Me.Btn_E7.UseVisualStyleBackColor = False
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.Btn_E1)
        Me.groupBox1.Controls.Add(Me.label10)
        Me.groupBox1.Controls.Add(Me.Btn_E2)
        Me.groupBox1.Controls.Add(Me.Txt_E8)
        Me.groupBox1.Controls.Add(Me.Btn_E3)
        Me.groupBox1.Controls.Add(Me.label9)
        Me.groupBox1.Controls.Add(Me.Btn_E4)
        Me.groupBox1.Controls.Add(Me.Txt_E7)
        Me.groupBox1.Controls.Add(Me.Btn_E5)
        Me.groupBox1.Controls.Add(Me.label8)
        Me.groupBox1.Controls.Add(Me.Btn_E8)
        Me.groupBox1.Controls.Add(Me.Txt_E6)
        Me.groupBox1.Controls.Add(Me.Btn_E6)
        Me.groupBox1.Controls.Add(Me.label7)
        Me.groupBox1.Controls.Add(Me.Btn_E7)
        Me.groupBox1.Controls.Add(Me.Txt_E5)
        Me.groupBox1.Controls.Add(Me.Btn_S1)
        Me.groupBox1.Controls.Add(Me.label6)
        Me.groupBox1.Controls.Add(Me.Btn_S2)
        Me.groupBox1.Controls.Add(Me.Txt_E4)
        Me.groupBox1.Controls.Add(Me.Btn_S3)
        Me.groupBox1.Controls.Add(Me.label5)
        Me.groupBox1.Controls.Add(Me.Btn_S4)
        Me.groupBox1.Controls.Add(Me.Txt_E3)
        Me.groupBox1.Controls.Add(Me.label3)
        Me.groupBox1.Controls.Add(Me.label4)
        Me.groupBox1.Controls.Add(Me.Txt_E1)
        Me.groupBox1.Controls.Add(Me.Txt_E2)
        Me.groupBox1.Location = New System.Drawing.Point(12, 32)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(540, 112)
        Me.groupBox1.TabIndex = 7
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Entrées / Sorties "
        '
        'Txt_E5
        '
        Me.Txt_E5.Location = New System.Drawing.Point(294, 75)
        Me.Txt_E5.Name = "Txt_E5"
        Me.Txt_E5.Size = New System.Drawing.Size(51, 20)
        Me.Txt_E5.TabIndex = 25
        '
        'Btn_S1
        '
        Me.Btn_S1.Location = New System.Drawing.Point(22, 60)
        Me.Btn_S1.Name = "Btn_S1"
        Me.Btn_S1.Size = New System.Drawing.Size(40, 40)
        Me.Btn_S1.TabIndex = 7
        Me.Btn_S1.Text = "S1"
        Me.Btn_S1.UseVisualStyleBackColor = True
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(471, 20)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(54, 13)
        Me.label6.TabIndex = 24
        Me.label6.Text = "COUNT 4"
        '
        'Btn_S2
        '
        Me.Btn_S2.Location = New System.Drawing.Point(92, 60)
        Me.Btn_S2.Name = "Btn_S2"
        Me.Btn_S2.Size = New System.Drawing.Size(40, 40)
        Me.Btn_S2.TabIndex = 8
        Me.Btn_S2.Text = "S2"
        Me.Btn_S2.UseVisualStyleBackColor = True
        '
        'Txt_E4
        '
        Me.Txt_E4.Location = New System.Drawing.Point(474, 36)
        Me.Txt_E4.Name = "Txt_E4"
        Me.Txt_E4.Size = New System.Drawing.Size(51, 20)
        Me.Txt_E4.TabIndex = 23
        '
        'Btn_S3
        '
        Me.Btn_S3.Location = New System.Drawing.Point(157, 60)
        Me.Btn_S3.Name = "Btn_S3"
        Me.Btn_S3.Size = New System.Drawing.Size(40, 40)
        Me.Btn_S3.TabIndex = 9
        Me.Btn_S3.Text = "S3"
        Me.Btn_S3.UseVisualStyleBackColor = True
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(411, 20)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(54, 13)
        Me.label5.TabIndex = 22
        Me.label5.Text = "COUNT 3"
        '
        'Btn_S4
        '
        Me.Btn_S4.Location = New System.Drawing.Point(227, 60)
        Me.Btn_S4.Name = "Btn_S4"
        Me.Btn_S4.Size = New System.Drawing.Size(40, 40)
        Me.Btn_S4.TabIndex = 10
        Me.Btn_S4.Text = "S4"
        Me.Btn_S4.UseVisualStyleBackColor = True
        '
        'Txt_E3
        '
        Me.Txt_E3.Location = New System.Drawing.Point(414, 36)
        Me.Txt_E3.Name = "Txt_E3"
        Me.Txt_E3.Size = New System.Drawing.Size(51, 20)
        Me.Txt_E3.TabIndex = 21
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(291, 20)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(54, 13)
        Me.label3.TabIndex = 18
        Me.label3.Text = "COUNT 1"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(351, 20)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(54, 13)
        Me.label4.TabIndex = 20
        Me.label4.Text = "COUNT 2"
        '
        'Txt_E1
        '
        Me.Txt_E1.Location = New System.Drawing.Point(294, 36)
        Me.Txt_E1.Name = "Txt_E1"
        Me.Txt_E1.Size = New System.Drawing.Size(51, 20)
        Me.Txt_E1.TabIndex = 5
        '
        'Txt_E2
        '
        Me.Txt_E2.Location = New System.Drawing.Point(354, 36)
        Me.Txt_E2.Name = "Txt_E2"
        Me.Txt_E2.Size = New System.Drawing.Size(51, 20)
        Me.Txt_E2.TabIndex = 19
        '
        'ButtonOpen
        '
        Me.ButtonOpen.Location = New System.Drawing.Point(216, 4)
        Me.ButtonOpen.Name = "ButtonOpen"
        Me.ButtonOpen.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOpen.TabIndex = 11
        Me.ButtonOpen.Text = "Open!"
        Me.ButtonOpen.UseVisualStyleBackColor = True
        '
        'LabelSN
        '
        Me.LabelSN.AutoSize = True
        Me.LabelSN.Location = New System.Drawing.Point(303, 4)
        Me.LabelSN.Name = "LabelSN"
        Me.LabelSN.Size = New System.Drawing.Size(48, 13)
        Me.LabelSN.TabIndex = 12
        Me.LabelSN.Text = "LabelSN"
        '
        'LabelVersion
        '
        Me.LabelVersion.AutoSize = True
        Me.LabelVersion.Location = New System.Drawing.Point(303, 22)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(68, 13)
        Me.LabelVersion.TabIndex = 33
        Me.LabelVersion.Text = "LabelVersion"
        '
        'LabelTxt_Ana1
        '
        Me.LabelTxt_Ana1.AutoSize = True
        Me.LabelTxt_Ana1.Location = New System.Drawing.Point(414, 22)
        Me.LabelTxt_Ana1.Name = "LabelTxt_Ana1"
        Me.LabelTxt_Ana1.Size = New System.Drawing.Size(28, 13)
        Me.LabelTxt_Ana1.TabIndex = 55
        Me.LabelTxt_Ana1.Text = "0.00"
        '
        'LabelTxt_Ana2
        '
        Me.LabelTxt_Ana2.AutoSize = True
        Me.LabelTxt_Ana2.Location = New System.Drawing.Point(414, 48)
        Me.LabelTxt_Ana2.Name = "LabelTxt_Ana2"
        Me.LabelTxt_Ana2.Size = New System.Drawing.Size(28, 13)
        Me.LabelTxt_Ana2.TabIndex = 56
        Me.LabelTxt_Ana2.Text = "0.00"
        '
        'LabelTxt_Ana3
        '
        Me.LabelTxt_Ana3.AutoSize = True
        Me.LabelTxt_Ana3.Location = New System.Drawing.Point(414, 74)
        Me.LabelTxt_Ana3.Name = "LabelTxt_Ana3"
        Me.LabelTxt_Ana3.Size = New System.Drawing.Size(28, 13)
        Me.LabelTxt_Ana3.TabIndex = 57
        Me.LabelTxt_Ana3.Text = "0.00"
        '
        'LabelTxt_Ana4
        '
        Me.LabelTxt_Ana4.AutoSize = True
        Me.LabelTxt_Ana4.Location = New System.Drawing.Point(414, 100)
        Me.LabelTxt_Ana4.Name = "LabelTxt_Ana4"
        Me.LabelTxt_Ana4.Size = New System.Drawing.Size(28, 13)
        Me.LabelTxt_Ana4.TabIndex = 58
        Me.LabelTxt_Ana4.Text = "0.00"
        '
        'FrmDemoTCSUB18A
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 291)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.LabelSN)
        Me.Controls.Add(Me.ButtonOpen)
        Me.Controls.Add(Me.Txt_serie)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.groupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FrmDemoTCSUB18A"
        Me.Text = "TCUSB-18A VB.NET Demo Program v1.00 (c) 2014 lannoRix S.A.S"
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        CType(Me.Btn_Ana1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Btn_Ana2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents label21 As System.Windows.Forms.Label
    Private WithEvents label20 As System.Windows.Forms.Label
    Private WithEvents label19 As System.Windows.Forms.Label
    Private WithEvents label18 As System.Windows.Forms.Label
    Private WithEvents label17 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents Txt_serie As System.Windows.Forms.TextBox
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents label14 As System.Windows.Forms.Label
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents Btn_Ana1 As System.Windows.Forms.NumericUpDown
    Private WithEvents Btn_Ana2 As System.Windows.Forms.NumericUpDown
    Private WithEvents timer1 As System.Windows.Forms.Timer
    Private WithEvents Btn_E1 As System.Windows.Forms.Button
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents Btn_E2 As System.Windows.Forms.Button
    Private WithEvents Txt_E8 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E3 As System.Windows.Forms.Button
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents Btn_E4 As System.Windows.Forms.Button
    Private WithEvents Txt_E7 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E5 As System.Windows.Forms.Button
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents Btn_E8 As System.Windows.Forms.Button
    Private WithEvents Txt_E6 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E6 As System.Windows.Forms.Button
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents Btn_E7 As System.Windows.Forms.Button
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents Txt_E5 As System.Windows.Forms.TextBox
    Private WithEvents Btn_S1 As System.Windows.Forms.Button
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents Btn_S2 As System.Windows.Forms.Button
    Private WithEvents Txt_E4 As System.Windows.Forms.TextBox
    Private WithEvents Btn_S3 As System.Windows.Forms.Button
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents Btn_S4 As System.Windows.Forms.Button
    Private WithEvents Txt_E3 As System.Windows.Forms.TextBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents Txt_E1 As System.Windows.Forms.TextBox
    Private WithEvents Txt_E2 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOpen As System.Windows.Forms.Button
    Friend WithEvents LabelSN As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelTxt_Ana1 As System.Windows.Forms.Label
    Friend WithEvents LabelTxt_Ana4 As System.Windows.Forms.Label
    Friend WithEvents LabelTxt_Ana3 As System.Windows.Forms.Label
    Friend WithEvents LabelTxt_Ana2 As System.Windows.Forms.Label

End Class
