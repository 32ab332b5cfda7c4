Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.labelDensityErr = New System.Windows.Forms.Label()
        Me.label32 = New System.Windows.Forms.Label()
        Me.textBoxDensity = New System.Windows.Forms.TextBox()
        Me.label31 = New System.Windows.Forms.Label()
        Me.panel12 = New System.Windows.Forms.Panel()
        Me.button24 = New System.Windows.Forms.Button()
        Me.textBox12 = New System.Windows.Forms.TextBox()
        Me.textBox24 = New System.Windows.Forms.TextBox()
        Me.textBox36 = New System.Windows.Forms.TextBox()
        Me.textBox48 = New System.Windows.Forms.TextBox()
        Me.textBox60 = New System.Windows.Forms.TextBox()
        Me.textBox72 = New System.Windows.Forms.TextBox()
        Me.textBox84 = New System.Windows.Forms.TextBox()
        Me.textBox96 = New System.Windows.Forms.TextBox()
        Me.textBox108 = New System.Windows.Forms.TextBox()
        Me.textBox120 = New System.Windows.Forms.TextBox()
        Me.textBox132 = New System.Windows.Forms.TextBox()
        Me.panel4 = New System.Windows.Forms.Panel()
        Me.button16 = New System.Windows.Forms.Button()
        Me.textBox4 = New System.Windows.Forms.TextBox()
        Me.textBox16 = New System.Windows.Forms.TextBox()
        Me.textBox28 = New System.Windows.Forms.TextBox()
        Me.textBox40 = New System.Windows.Forms.TextBox()
        Me.textBox52 = New System.Windows.Forms.TextBox()
        Me.textBox64 = New System.Windows.Forms.TextBox()
        Me.textBox76 = New System.Windows.Forms.TextBox()
        Me.textBox88 = New System.Windows.Forms.TextBox()
        Me.textBox100 = New System.Windows.Forms.TextBox()
        Me.textBox112 = New System.Windows.Forms.TextBox()
        Me.textBox124 = New System.Windows.Forms.TextBox()
        Me.panel11 = New System.Windows.Forms.Panel()
        Me.button23 = New System.Windows.Forms.Button()
        Me.textBox11 = New System.Windows.Forms.TextBox()
        Me.textBox23 = New System.Windows.Forms.TextBox()
        Me.textBox35 = New System.Windows.Forms.TextBox()
        Me.textBox47 = New System.Windows.Forms.TextBox()
        Me.textBox59 = New System.Windows.Forms.TextBox()
        Me.textBox71 = New System.Windows.Forms.TextBox()
        Me.textBox83 = New System.Windows.Forms.TextBox()
        Me.textBox95 = New System.Windows.Forms.TextBox()
        Me.textBox107 = New System.Windows.Forms.TextBox()
        Me.textBox119 = New System.Windows.Forms.TextBox()
        Me.textBox131 = New System.Windows.Forms.TextBox()
        Me.panel3 = New System.Windows.Forms.Panel()
        Me.button15 = New System.Windows.Forms.Button()
        Me.textBox3 = New System.Windows.Forms.TextBox()
        Me.textBox15 = New System.Windows.Forms.TextBox()
        Me.textBox27 = New System.Windows.Forms.TextBox()
        Me.textBox39 = New System.Windows.Forms.TextBox()
        Me.textBox51 = New System.Windows.Forms.TextBox()
        Me.textBox63 = New System.Windows.Forms.TextBox()
        Me.textBox75 = New System.Windows.Forms.TextBox()
        Me.textBox87 = New System.Windows.Forms.TextBox()
        Me.textBox99 = New System.Windows.Forms.TextBox()
        Me.textBox111 = New System.Windows.Forms.TextBox()
        Me.textBox123 = New System.Windows.Forms.TextBox()
        Me.panel10 = New System.Windows.Forms.Panel()
        Me.button22 = New System.Windows.Forms.Button()
        Me.textBox10 = New System.Windows.Forms.TextBox()
        Me.textBox22 = New System.Windows.Forms.TextBox()
        Me.textBox34 = New System.Windows.Forms.TextBox()
        Me.textBox46 = New System.Windows.Forms.TextBox()
        Me.textBox58 = New System.Windows.Forms.TextBox()
        Me.textBox70 = New System.Windows.Forms.TextBox()
        Me.textBox82 = New System.Windows.Forms.TextBox()
        Me.textBox94 = New System.Windows.Forms.TextBox()
        Me.textBox106 = New System.Windows.Forms.TextBox()
        Me.textBox118 = New System.Windows.Forms.TextBox()
        Me.textBox130 = New System.Windows.Forms.TextBox()
        Me.panel2 = New System.Windows.Forms.Panel()
        Me.button14 = New System.Windows.Forms.Button()
        Me.textBox2 = New System.Windows.Forms.TextBox()
        Me.textBox14 = New System.Windows.Forms.TextBox()
        Me.textBox26 = New System.Windows.Forms.TextBox()
        Me.textBox38 = New System.Windows.Forms.TextBox()
        Me.textBox50 = New System.Windows.Forms.TextBox()
        Me.textBox62 = New System.Windows.Forms.TextBox()
        Me.textBox74 = New System.Windows.Forms.TextBox()
        Me.textBox86 = New System.Windows.Forms.TextBox()
        Me.textBox98 = New System.Windows.Forms.TextBox()
        Me.textBox110 = New System.Windows.Forms.TextBox()
        Me.textBox122 = New System.Windows.Forms.TextBox()
        Me.panel9 = New System.Windows.Forms.Panel()
        Me.button21 = New System.Windows.Forms.Button()
        Me.textBox9 = New System.Windows.Forms.TextBox()
        Me.textBox21 = New System.Windows.Forms.TextBox()
        Me.textBox33 = New System.Windows.Forms.TextBox()
        Me.textBox45 = New System.Windows.Forms.TextBox()
        Me.textBox57 = New System.Windows.Forms.TextBox()
        Me.textBox69 = New System.Windows.Forms.TextBox()
        Me.textBox81 = New System.Windows.Forms.TextBox()
        Me.textBox93 = New System.Windows.Forms.TextBox()
        Me.textBox105 = New System.Windows.Forms.TextBox()
        Me.textBox117 = New System.Windows.Forms.TextBox()
        Me.textBox129 = New System.Windows.Forms.TextBox()
        Me.label30 = New System.Windows.Forms.Label()
        Me.panel8 = New System.Windows.Forms.Panel()
        Me.button20 = New System.Windows.Forms.Button()
        Me.textBox8 = New System.Windows.Forms.TextBox()
        Me.textBox20 = New System.Windows.Forms.TextBox()
        Me.textBox32 = New System.Windows.Forms.TextBox()
        Me.textBox44 = New System.Windows.Forms.TextBox()
        Me.textBox56 = New System.Windows.Forms.TextBox()
        Me.textBox68 = New System.Windows.Forms.TextBox()
        Me.textBox80 = New System.Windows.Forms.TextBox()
        Me.textBox92 = New System.Windows.Forms.TextBox()
        Me.textBox104 = New System.Windows.Forms.TextBox()
        Me.textBox116 = New System.Windows.Forms.TextBox()
        Me.textBox128 = New System.Windows.Forms.TextBox()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.button13 = New System.Windows.Forms.Button()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.textBox13 = New System.Windows.Forms.TextBox()
        Me.textBox25 = New System.Windows.Forms.TextBox()
        Me.textBox37 = New System.Windows.Forms.TextBox()
        Me.textBox49 = New System.Windows.Forms.TextBox()
        Me.textBox61 = New System.Windows.Forms.TextBox()
        Me.textBox73 = New System.Windows.Forms.TextBox()
        Me.textBox85 = New System.Windows.Forms.TextBox()
        Me.textBox97 = New System.Windows.Forms.TextBox()
        Me.textBox109 = New System.Windows.Forms.TextBox()
        Me.textBox121 = New System.Windows.Forms.TextBox()
        Me.panel7 = New System.Windows.Forms.Panel()
        Me.button19 = New System.Windows.Forms.Button()
        Me.textBox7 = New System.Windows.Forms.TextBox()
        Me.textBox19 = New System.Windows.Forms.TextBox()
        Me.textBox31 = New System.Windows.Forms.TextBox()
        Me.textBox43 = New System.Windows.Forms.TextBox()
        Me.textBox55 = New System.Windows.Forms.TextBox()
        Me.textBox67 = New System.Windows.Forms.TextBox()
        Me.textBox79 = New System.Windows.Forms.TextBox()
        Me.textBox91 = New System.Windows.Forms.TextBox()
        Me.textBox103 = New System.Windows.Forms.TextBox()
        Me.textBox115 = New System.Windows.Forms.TextBox()
        Me.textBox127 = New System.Windows.Forms.TextBox()
        Me.label29 = New System.Windows.Forms.Label()
        Me.panel6 = New System.Windows.Forms.Panel()
        Me.button18 = New System.Windows.Forms.Button()
        Me.textBox6 = New System.Windows.Forms.TextBox()
        Me.textBox18 = New System.Windows.Forms.TextBox()
        Me.textBox30 = New System.Windows.Forms.TextBox()
        Me.textBox42 = New System.Windows.Forms.TextBox()
        Me.textBox54 = New System.Windows.Forms.TextBox()
        Me.textBox66 = New System.Windows.Forms.TextBox()
        Me.textBox78 = New System.Windows.Forms.TextBox()
        Me.textBox90 = New System.Windows.Forms.TextBox()
        Me.textBox102 = New System.Windows.Forms.TextBox()
        Me.textBox114 = New System.Windows.Forms.TextBox()
        Me.textBox126 = New System.Windows.Forms.TextBox()
        Me.label28 = New System.Windows.Forms.Label()
        Me.panel5 = New System.Windows.Forms.Panel()
        Me.button17 = New System.Windows.Forms.Button()
        Me.textBox5 = New System.Windows.Forms.TextBox()
        Me.textBox17 = New System.Windows.Forms.TextBox()
        Me.textBox29 = New System.Windows.Forms.TextBox()
        Me.textBox41 = New System.Windows.Forms.TextBox()
        Me.textBox53 = New System.Windows.Forms.TextBox()
        Me.textBox65 = New System.Windows.Forms.TextBox()
        Me.textBox77 = New System.Windows.Forms.TextBox()
        Me.textBox89 = New System.Windows.Forms.TextBox()
        Me.textBox101 = New System.Windows.Forms.TextBox()
        Me.textBox113 = New System.Windows.Forms.TextBox()
        Me.textBox125 = New System.Windows.Forms.TextBox()
        Me.label27 = New System.Windows.Forms.Label()
        Me.label26 = New System.Windows.Forms.Label()
        Me.label25 = New System.Windows.Forms.Label()
        Me.label24 = New System.Windows.Forms.Label()
        Me.label23 = New System.Windows.Forms.Label()
        Me.label22 = New System.Windows.Forms.Label()
        Me.label21 = New System.Windows.Forms.Label()
        Me.label20 = New System.Windows.Forms.Label()
        Me.label19 = New System.Windows.Forms.Label()
        Me.label18 = New System.Windows.Forms.Label()
        Me.numericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.label17 = New System.Windows.Forms.Label()
        Me.label16 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.label14 = New System.Windows.Forms.Label()
        Me.label13 = New System.Windows.Forms.Label()
        Me.label12 = New System.Windows.Forms.Label()
        Me.label11 = New System.Windows.Forms.Label()
        Me.label10 = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me.label7 = New System.Windows.Forms.Label()
        Me.textBox133 = New System.Windows.Forms.TextBox()
        Me.groupBox4 = New System.Windows.Forms.GroupBox()
        Me.richTextBoxPolynom = New System.Windows.Forms.RichTextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonGetProductsPC = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxElements = New System.Windows.Forms.TextBox()
        Me.ComboBoxType = New System.Windows.Forms.ComboBox()
        Me.ComboBoxIdNo = New System.Windows.Forms.ComboBox()
        Me.ListBoxProducts = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_Set_XML_Path_PC = New System.Windows.Forms.Button()
        Me.TextBox_Status = New System.Windows.Forms.TextBox()
        Me.TextBox_DLL_Error_Code = New System.Windows.Forms.TextBox()
        Me.TextBox_Pfad = New System.Windows.Forms.TextBox()
        Me.groupBox1.SuspendLayout()
        Me.panel12.SuspendLayout()
        Me.panel4.SuspendLayout()
        Me.panel11.SuspendLayout()
        Me.panel3.SuspendLayout()
        Me.panel10.SuspendLayout()
        Me.panel2.SuspendLayout()
        Me.panel9.SuspendLayout()
        Me.panel8.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.panel7.SuspendLayout()
        Me.panel6.SuspendLayout()
        Me.panel5.SuspendLayout()
        CType(Me.numericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.labelDensityErr)
        Me.groupBox1.Controls.Add(Me.label32)
        Me.groupBox1.Controls.Add(Me.textBoxDensity)
        Me.groupBox1.Controls.Add(Me.label31)
        Me.groupBox1.Controls.Add(Me.panel12)
        Me.groupBox1.Controls.Add(Me.panel4)
        Me.groupBox1.Controls.Add(Me.panel11)
        Me.groupBox1.Controls.Add(Me.panel3)
        Me.groupBox1.Controls.Add(Me.panel10)
        Me.groupBox1.Controls.Add(Me.panel2)
        Me.groupBox1.Controls.Add(Me.panel9)
        Me.groupBox1.Controls.Add(Me.label30)
        Me.groupBox1.Controls.Add(Me.panel8)
        Me.groupBox1.Controls.Add(Me.panel1)
        Me.groupBox1.Controls.Add(Me.panel7)
        Me.groupBox1.Controls.Add(Me.label29)
        Me.groupBox1.Controls.Add(Me.panel6)
        Me.groupBox1.Controls.Add(Me.label28)
        Me.groupBox1.Controls.Add(Me.panel5)
        Me.groupBox1.Controls.Add(Me.label27)
        Me.groupBox1.Controls.Add(Me.label26)
        Me.groupBox1.Controls.Add(Me.label25)
        Me.groupBox1.Controls.Add(Me.label24)
        Me.groupBox1.Controls.Add(Me.label23)
        Me.groupBox1.Controls.Add(Me.label22)
        Me.groupBox1.Controls.Add(Me.label21)
        Me.groupBox1.Controls.Add(Me.label20)
        Me.groupBox1.Controls.Add(Me.label19)
        Me.groupBox1.Controls.Add(Me.label18)
        Me.groupBox1.Controls.Add(Me.numericUpDown1)
        Me.groupBox1.Controls.Add(Me.label17)
        Me.groupBox1.Controls.Add(Me.label16)
        Me.groupBox1.Controls.Add(Me.label15)
        Me.groupBox1.Controls.Add(Me.label14)
        Me.groupBox1.Controls.Add(Me.label13)
        Me.groupBox1.Controls.Add(Me.label12)
        Me.groupBox1.Controls.Add(Me.label11)
        Me.groupBox1.Controls.Add(Me.label10)
        Me.groupBox1.Controls.Add(Me.label9)
        Me.groupBox1.Controls.Add(Me.label8)
        Me.groupBox1.Controls.Add(Me.label7)
        Me.groupBox1.Controls.Add(Me.textBox133)
        Me.groupBox1.Location = New System.Drawing.Point(12, 249)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(1199, 386)
        Me.groupBox1.TabIndex = 86
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Polynom"
        '
        'labelDensityErr
        '
        Me.labelDensityErr.AutoSize = True
        Me.labelDensityErr.ForeColor = System.Drawing.Color.Red
        Me.labelDensityErr.Location = New System.Drawing.Point(341, 16)
        Me.labelDensityErr.Name = "labelDensityErr"
        Me.labelDensityErr.Size = New System.Drawing.Size(0, 13)
        Me.labelDensityErr.TabIndex = 176
        '
        'label32
        '
        Me.label32.AutoSize = True
        Me.label32.Location = New System.Drawing.Point(225, 16)
        Me.label32.Name = "label32"
        Me.label32.Size = New System.Drawing.Size(45, 13)
        Me.label32.TabIndex = 175
        Me.label32.Text = "Density:"
        '
        'textBoxDensity
        '
        Me.textBoxDensity.Location = New System.Drawing.Point(276, 13)
        Me.textBoxDensity.MaxLength = 9
        Me.textBoxDensity.Name = "textBoxDensity"
        Me.textBoxDensity.Size = New System.Drawing.Size(59, 20)
        Me.textBoxDensity.TabIndex = 66
        '
        'label31
        '
        Me.label31.AutoSize = True
        Me.label31.Location = New System.Drawing.Point(27, 43)
        Me.label31.Name = "label31"
        Me.label31.Size = New System.Drawing.Size(103, 13)
        Me.label31.TabIndex = 29
        Me.label31.Text = "Polynom Error Code:"
        '
        'panel12
        '
        Me.panel12.Controls.Add(Me.button24)
        Me.panel12.Controls.Add(Me.textBox12)
        Me.panel12.Controls.Add(Me.textBox24)
        Me.panel12.Controls.Add(Me.textBox36)
        Me.panel12.Controls.Add(Me.textBox48)
        Me.panel12.Controls.Add(Me.textBox60)
        Me.panel12.Controls.Add(Me.textBox72)
        Me.panel12.Controls.Add(Me.textBox84)
        Me.panel12.Controls.Add(Me.textBox96)
        Me.panel12.Controls.Add(Me.textBox108)
        Me.panel12.Controls.Add(Me.textBox120)
        Me.panel12.Controls.Add(Me.textBox132)
        Me.panel12.Location = New System.Drawing.Point(6, 356)
        Me.panel12.Name = "panel12"
        Me.panel12.Size = New System.Drawing.Size(1145, 22)
        Me.panel12.TabIndex = 174
        '
        'button24
        '
        Me.button24.Location = New System.Drawing.Point(3, -1)
        Me.button24.Name = "button24"
        Me.button24.Size = New System.Drawing.Size(95, 23)
        Me.button24.TabIndex = 169
        Me.button24.Text = "Sound=f(V) [PC]"
        Me.button24.UseVisualStyleBackColor = True
        '
        'textBox12
        '
        Me.textBox12.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox12.Location = New System.Drawing.Point(144, 1)
        Me.textBox12.Name = "textBox12"
        Me.textBox12.ReadOnly = True
        Me.textBox12.Size = New System.Drawing.Size(85, 20)
        Me.textBox12.TabIndex = 21
        '
        'textBox24
        '
        Me.textBox24.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox24.Location = New System.Drawing.Point(235, 1)
        Me.textBox24.Name = "textBox24"
        Me.textBox24.ReadOnly = True
        Me.textBox24.Size = New System.Drawing.Size(85, 20)
        Me.textBox24.TabIndex = 31
        '
        'textBox36
        '
        Me.textBox36.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox36.Location = New System.Drawing.Point(326, 1)
        Me.textBox36.Name = "textBox36"
        Me.textBox36.ReadOnly = True
        Me.textBox36.Size = New System.Drawing.Size(85, 20)
        Me.textBox36.TabIndex = 41
        '
        'textBox48
        '
        Me.textBox48.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox48.Location = New System.Drawing.Point(417, 1)
        Me.textBox48.Name = "textBox48"
        Me.textBox48.ReadOnly = True
        Me.textBox48.Size = New System.Drawing.Size(85, 20)
        Me.textBox48.TabIndex = 51
        '
        'textBox60
        '
        Me.textBox60.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox60.Location = New System.Drawing.Point(508, 1)
        Me.textBox60.Name = "textBox60"
        Me.textBox60.ReadOnly = True
        Me.textBox60.Size = New System.Drawing.Size(85, 20)
        Me.textBox60.TabIndex = 61
        '
        'textBox72
        '
        Me.textBox72.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox72.Location = New System.Drawing.Point(599, 1)
        Me.textBox72.Name = "textBox72"
        Me.textBox72.ReadOnly = True
        Me.textBox72.Size = New System.Drawing.Size(85, 20)
        Me.textBox72.TabIndex = 71
        '
        'textBox84
        '
        Me.textBox84.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox84.Location = New System.Drawing.Point(690, 1)
        Me.textBox84.Name = "textBox84"
        Me.textBox84.ReadOnly = True
        Me.textBox84.Size = New System.Drawing.Size(85, 20)
        Me.textBox84.TabIndex = 81
        '
        'textBox96
        '
        Me.textBox96.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox96.Location = New System.Drawing.Point(781, 1)
        Me.textBox96.Name = "textBox96"
        Me.textBox96.ReadOnly = True
        Me.textBox96.Size = New System.Drawing.Size(85, 20)
        Me.textBox96.TabIndex = 91
        '
        'textBox108
        '
        Me.textBox108.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox108.Location = New System.Drawing.Point(872, 1)
        Me.textBox108.Name = "textBox108"
        Me.textBox108.ReadOnly = True
        Me.textBox108.Size = New System.Drawing.Size(85, 20)
        Me.textBox108.TabIndex = 101
        '
        'textBox120
        '
        Me.textBox120.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox120.Location = New System.Drawing.Point(963, 1)
        Me.textBox120.Name = "textBox120"
        Me.textBox120.ReadOnly = True
        Me.textBox120.Size = New System.Drawing.Size(85, 20)
        Me.textBox120.TabIndex = 111
        '
        'textBox132
        '
        Me.textBox132.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox132.Location = New System.Drawing.Point(1054, 1)
        Me.textBox132.Name = "textBox132"
        Me.textBox132.ReadOnly = True
        Me.textBox132.Size = New System.Drawing.Size(85, 20)
        Me.textBox132.TabIndex = 156
        '
        'panel4
        '
        Me.panel4.Controls.Add(Me.button16)
        Me.panel4.Controls.Add(Me.textBox4)
        Me.panel4.Controls.Add(Me.textBox16)
        Me.panel4.Controls.Add(Me.textBox28)
        Me.panel4.Controls.Add(Me.textBox40)
        Me.panel4.Controls.Add(Me.textBox52)
        Me.panel4.Controls.Add(Me.textBox64)
        Me.panel4.Controls.Add(Me.textBox76)
        Me.panel4.Controls.Add(Me.textBox88)
        Me.panel4.Controls.Add(Me.textBox100)
        Me.panel4.Controls.Add(Me.textBox112)
        Me.panel4.Controls.Add(Me.textBox124)
        Me.panel4.Location = New System.Drawing.Point(6, 148)
        Me.panel4.Name = "panel4"
        Me.panel4.Size = New System.Drawing.Size(1145, 22)
        Me.panel4.TabIndex = 172
        '
        'button16
        '
        Me.button16.Location = New System.Drawing.Point(3, -1)
        Me.button16.Name = "button16"
        Me.button16.Size = New System.Drawing.Size(95, 23)
        Me.button16.TabIndex = 165
        Me.button16.Text = "Eta=f(V) [PC]"
        Me.button16.UseVisualStyleBackColor = True
        '
        'textBox4
        '
        Me.textBox4.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox4.Location = New System.Drawing.Point(144, 1)
        Me.textBox4.Name = "textBox4"
        Me.textBox4.ReadOnly = True
        Me.textBox4.Size = New System.Drawing.Size(85, 20)
        Me.textBox4.TabIndex = 3
        '
        'textBox16
        '
        Me.textBox16.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox16.Location = New System.Drawing.Point(235, 1)
        Me.textBox16.Name = "textBox16"
        Me.textBox16.ReadOnly = True
        Me.textBox16.Size = New System.Drawing.Size(85, 20)
        Me.textBox16.TabIndex = 17
        '
        'textBox28
        '
        Me.textBox28.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox28.Location = New System.Drawing.Point(326, 1)
        Me.textBox28.Name = "textBox28"
        Me.textBox28.ReadOnly = True
        Me.textBox28.Size = New System.Drawing.Size(85, 20)
        Me.textBox28.TabIndex = 27
        '
        'textBox40
        '
        Me.textBox40.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox40.Location = New System.Drawing.Point(417, 1)
        Me.textBox40.Name = "textBox40"
        Me.textBox40.ReadOnly = True
        Me.textBox40.Size = New System.Drawing.Size(85, 20)
        Me.textBox40.TabIndex = 37
        '
        'textBox52
        '
        Me.textBox52.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox52.Location = New System.Drawing.Point(508, 1)
        Me.textBox52.Name = "textBox52"
        Me.textBox52.ReadOnly = True
        Me.textBox52.Size = New System.Drawing.Size(85, 20)
        Me.textBox52.TabIndex = 47
        '
        'textBox64
        '
        Me.textBox64.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox64.Location = New System.Drawing.Point(599, 1)
        Me.textBox64.Name = "textBox64"
        Me.textBox64.ReadOnly = True
        Me.textBox64.Size = New System.Drawing.Size(85, 20)
        Me.textBox64.TabIndex = 57
        '
        'textBox76
        '
        Me.textBox76.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox76.Location = New System.Drawing.Point(690, 1)
        Me.textBox76.Name = "textBox76"
        Me.textBox76.ReadOnly = True
        Me.textBox76.Size = New System.Drawing.Size(85, 20)
        Me.textBox76.TabIndex = 67
        '
        'textBox88
        '
        Me.textBox88.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox88.Location = New System.Drawing.Point(781, 1)
        Me.textBox88.Name = "textBox88"
        Me.textBox88.ReadOnly = True
        Me.textBox88.Size = New System.Drawing.Size(85, 20)
        Me.textBox88.TabIndex = 77
        '
        'textBox100
        '
        Me.textBox100.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox100.Location = New System.Drawing.Point(872, 1)
        Me.textBox100.Name = "textBox100"
        Me.textBox100.ReadOnly = True
        Me.textBox100.Size = New System.Drawing.Size(85, 20)
        Me.textBox100.TabIndex = 109
        '
        'textBox112
        '
        Me.textBox112.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox112.Location = New System.Drawing.Point(963, 1)
        Me.textBox112.Name = "textBox112"
        Me.textBox112.ReadOnly = True
        Me.textBox112.Size = New System.Drawing.Size(85, 20)
        Me.textBox112.TabIndex = 119
        '
        'textBox124
        '
        Me.textBox124.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox124.Location = New System.Drawing.Point(1054, 1)
        Me.textBox124.Name = "textBox124"
        Me.textBox124.ReadOnly = True
        Me.textBox124.Size = New System.Drawing.Size(85, 20)
        Me.textBox124.TabIndex = 164
        '
        'panel11
        '
        Me.panel11.Controls.Add(Me.button23)
        Me.panel11.Controls.Add(Me.textBox11)
        Me.panel11.Controls.Add(Me.textBox23)
        Me.panel11.Controls.Add(Me.textBox35)
        Me.panel11.Controls.Add(Me.textBox47)
        Me.panel11.Controls.Add(Me.textBox59)
        Me.panel11.Controls.Add(Me.textBox71)
        Me.panel11.Controls.Add(Me.textBox83)
        Me.panel11.Controls.Add(Me.textBox95)
        Me.panel11.Controls.Add(Me.textBox107)
        Me.panel11.Controls.Add(Me.textBox119)
        Me.panel11.Controls.Add(Me.textBox131)
        Me.panel11.Location = New System.Drawing.Point(6, 330)
        Me.panel11.Name = "panel11"
        Me.panel11.Size = New System.Drawing.Size(1145, 22)
        Me.panel11.TabIndex = 174
        '
        'button23
        '
        Me.button23.Location = New System.Drawing.Point(3, -1)
        Me.button23.Name = "button23"
        Me.button23.Size = New System.Drawing.Size(95, 23)
        Me.button23.TabIndex = 158
        Me.button23.Text = "RPM=f(V) [PC]"
        Me.button23.UseVisualStyleBackColor = True
        '
        'textBox11
        '
        Me.textBox11.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox11.Location = New System.Drawing.Point(144, 1)
        Me.textBox11.Name = "textBox11"
        Me.textBox11.ReadOnly = True
        Me.textBox11.Size = New System.Drawing.Size(85, 20)
        Me.textBox11.TabIndex = 10
        '
        'textBox23
        '
        Me.textBox23.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox23.Location = New System.Drawing.Point(235, 1)
        Me.textBox23.Name = "textBox23"
        Me.textBox23.ReadOnly = True
        Me.textBox23.Size = New System.Drawing.Size(85, 20)
        Me.textBox23.TabIndex = 32
        '
        'textBox35
        '
        Me.textBox35.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox35.Location = New System.Drawing.Point(326, 1)
        Me.textBox35.Name = "textBox35"
        Me.textBox35.ReadOnly = True
        Me.textBox35.Size = New System.Drawing.Size(85, 20)
        Me.textBox35.TabIndex = 42
        '
        'textBox47
        '
        Me.textBox47.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox47.Location = New System.Drawing.Point(417, 1)
        Me.textBox47.Name = "textBox47"
        Me.textBox47.ReadOnly = True
        Me.textBox47.Size = New System.Drawing.Size(85, 20)
        Me.textBox47.TabIndex = 52
        '
        'textBox59
        '
        Me.textBox59.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox59.Location = New System.Drawing.Point(508, 1)
        Me.textBox59.Name = "textBox59"
        Me.textBox59.ReadOnly = True
        Me.textBox59.Size = New System.Drawing.Size(85, 20)
        Me.textBox59.TabIndex = 62
        '
        'textBox71
        '
        Me.textBox71.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox71.Location = New System.Drawing.Point(599, 1)
        Me.textBox71.Name = "textBox71"
        Me.textBox71.ReadOnly = True
        Me.textBox71.Size = New System.Drawing.Size(85, 20)
        Me.textBox71.TabIndex = 72
        '
        'textBox83
        '
        Me.textBox83.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox83.Location = New System.Drawing.Point(690, 1)
        Me.textBox83.Name = "textBox83"
        Me.textBox83.ReadOnly = True
        Me.textBox83.Size = New System.Drawing.Size(85, 20)
        Me.textBox83.TabIndex = 82
        '
        'textBox95
        '
        Me.textBox95.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox95.Location = New System.Drawing.Point(781, 1)
        Me.textBox95.Name = "textBox95"
        Me.textBox95.ReadOnly = True
        Me.textBox95.Size = New System.Drawing.Size(85, 20)
        Me.textBox95.TabIndex = 92
        '
        'textBox107
        '
        Me.textBox107.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox107.Location = New System.Drawing.Point(872, 1)
        Me.textBox107.Name = "textBox107"
        Me.textBox107.ReadOnly = True
        Me.textBox107.Size = New System.Drawing.Size(85, 20)
        Me.textBox107.TabIndex = 102
        '
        'textBox119
        '
        Me.textBox119.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox119.Location = New System.Drawing.Point(963, 1)
        Me.textBox119.Name = "textBox119"
        Me.textBox119.ReadOnly = True
        Me.textBox119.Size = New System.Drawing.Size(85, 20)
        Me.textBox119.TabIndex = 112
        '
        'textBox131
        '
        Me.textBox131.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox131.Location = New System.Drawing.Point(1054, 1)
        Me.textBox131.Name = "textBox131"
        Me.textBox131.ReadOnly = True
        Me.textBox131.Size = New System.Drawing.Size(85, 20)
        Me.textBox131.TabIndex = 157
        '
        'panel3
        '
        Me.panel3.Controls.Add(Me.button15)
        Me.panel3.Controls.Add(Me.textBox3)
        Me.panel3.Controls.Add(Me.textBox15)
        Me.panel3.Controls.Add(Me.textBox27)
        Me.panel3.Controls.Add(Me.textBox39)
        Me.panel3.Controls.Add(Me.textBox51)
        Me.panel3.Controls.Add(Me.textBox63)
        Me.panel3.Controls.Add(Me.textBox75)
        Me.panel3.Controls.Add(Me.textBox87)
        Me.panel3.Controls.Add(Me.textBox99)
        Me.panel3.Controls.Add(Me.textBox111)
        Me.panel3.Controls.Add(Me.textBox123)
        Me.panel3.Location = New System.Drawing.Point(6, 122)
        Me.panel3.Name = "panel3"
        Me.panel3.Size = New System.Drawing.Size(1145, 22)
        Me.panel3.TabIndex = 167
        '
        'button15
        '
        Me.button15.Location = New System.Drawing.Point(3, -1)
        Me.button15.Name = "button15"
        Me.button15.Size = New System.Drawing.Size(95, 23)
        Me.button15.TabIndex = 166
        Me.button15.Text = "Pt=f(V) [PC]"
        Me.button15.UseVisualStyleBackColor = True
        '
        'textBox3
        '
        Me.textBox3.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox3.Location = New System.Drawing.Point(144, 1)
        Me.textBox3.Name = "textBox3"
        Me.textBox3.ReadOnly = True
        Me.textBox3.Size = New System.Drawing.Size(85, 20)
        Me.textBox3.TabIndex = 2
        '
        'textBox15
        '
        Me.textBox15.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox15.Location = New System.Drawing.Point(235, 1)
        Me.textBox15.Name = "textBox15"
        Me.textBox15.ReadOnly = True
        Me.textBox15.Size = New System.Drawing.Size(85, 20)
        Me.textBox15.TabIndex = 18
        '
        'textBox27
        '
        Me.textBox27.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox27.Location = New System.Drawing.Point(326, 1)
        Me.textBox27.Name = "textBox27"
        Me.textBox27.ReadOnly = True
        Me.textBox27.Size = New System.Drawing.Size(85, 20)
        Me.textBox27.TabIndex = 28
        '
        'textBox39
        '
        Me.textBox39.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox39.Location = New System.Drawing.Point(417, 1)
        Me.textBox39.Name = "textBox39"
        Me.textBox39.ReadOnly = True
        Me.textBox39.Size = New System.Drawing.Size(85, 20)
        Me.textBox39.TabIndex = 38
        '
        'textBox51
        '
        Me.textBox51.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox51.Location = New System.Drawing.Point(508, 1)
        Me.textBox51.Name = "textBox51"
        Me.textBox51.ReadOnly = True
        Me.textBox51.Size = New System.Drawing.Size(85, 20)
        Me.textBox51.TabIndex = 48
        '
        'textBox63
        '
        Me.textBox63.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox63.Location = New System.Drawing.Point(599, 1)
        Me.textBox63.Name = "textBox63"
        Me.textBox63.ReadOnly = True
        Me.textBox63.Size = New System.Drawing.Size(85, 20)
        Me.textBox63.TabIndex = 58
        '
        'textBox75
        '
        Me.textBox75.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox75.Location = New System.Drawing.Point(690, 1)
        Me.textBox75.Name = "textBox75"
        Me.textBox75.ReadOnly = True
        Me.textBox75.Size = New System.Drawing.Size(85, 20)
        Me.textBox75.TabIndex = 68
        '
        'textBox87
        '
        Me.textBox87.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox87.Location = New System.Drawing.Point(781, 1)
        Me.textBox87.Name = "textBox87"
        Me.textBox87.ReadOnly = True
        Me.textBox87.Size = New System.Drawing.Size(85, 20)
        Me.textBox87.TabIndex = 78
        '
        'textBox99
        '
        Me.textBox99.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox99.Location = New System.Drawing.Point(872, 1)
        Me.textBox99.Name = "textBox99"
        Me.textBox99.ReadOnly = True
        Me.textBox99.Size = New System.Drawing.Size(85, 20)
        Me.textBox99.TabIndex = 88
        '
        'textBox111
        '
        Me.textBox111.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox111.Location = New System.Drawing.Point(963, 1)
        Me.textBox111.Name = "textBox111"
        Me.textBox111.ReadOnly = True
        Me.textBox111.Size = New System.Drawing.Size(85, 20)
        Me.textBox111.TabIndex = 120
        '
        'textBox123
        '
        Me.textBox123.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox123.Location = New System.Drawing.Point(1054, 1)
        Me.textBox123.Name = "textBox123"
        Me.textBox123.ReadOnly = True
        Me.textBox123.Size = New System.Drawing.Size(85, 20)
        Me.textBox123.TabIndex = 165
        '
        'panel10
        '
        Me.panel10.Controls.Add(Me.button22)
        Me.panel10.Controls.Add(Me.textBox10)
        Me.panel10.Controls.Add(Me.textBox22)
        Me.panel10.Controls.Add(Me.textBox34)
        Me.panel10.Controls.Add(Me.textBox46)
        Me.panel10.Controls.Add(Me.textBox58)
        Me.panel10.Controls.Add(Me.textBox70)
        Me.panel10.Controls.Add(Me.textBox82)
        Me.panel10.Controls.Add(Me.textBox94)
        Me.panel10.Controls.Add(Me.textBox106)
        Me.panel10.Controls.Add(Me.textBox118)
        Me.panel10.Controls.Add(Me.textBox130)
        Me.panel10.Location = New System.Drawing.Point(6, 304)
        Me.panel10.Name = "panel10"
        Me.panel10.Size = New System.Drawing.Size(1145, 22)
        Me.panel10.TabIndex = 174
        '
        'button22
        '
        Me.button22.Location = New System.Drawing.Point(3, -1)
        Me.button22.Name = "button22"
        Me.button22.Size = New System.Drawing.Size(95, 23)
        Me.button22.TabIndex = 159
        Me.button22.Text = "LwA=f(V) [PC]"
        Me.button22.UseVisualStyleBackColor = True
        '
        'textBox10
        '
        Me.textBox10.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox10.Location = New System.Drawing.Point(144, 1)
        Me.textBox10.Name = "textBox10"
        Me.textBox10.ReadOnly = True
        Me.textBox10.Size = New System.Drawing.Size(85, 20)
        Me.textBox10.TabIndex = 9
        '
        'textBox22
        '
        Me.textBox22.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox22.Location = New System.Drawing.Point(235, 1)
        Me.textBox22.Name = "textBox22"
        Me.textBox22.ReadOnly = True
        Me.textBox22.Size = New System.Drawing.Size(85, 20)
        Me.textBox22.TabIndex = 11
        '
        'textBox34
        '
        Me.textBox34.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox34.Location = New System.Drawing.Point(326, 1)
        Me.textBox34.Name = "textBox34"
        Me.textBox34.ReadOnly = True
        Me.textBox34.Size = New System.Drawing.Size(85, 20)
        Me.textBox34.TabIndex = 43
        '
        'textBox46
        '
        Me.textBox46.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox46.Location = New System.Drawing.Point(417, 1)
        Me.textBox46.Name = "textBox46"
        Me.textBox46.ReadOnly = True
        Me.textBox46.Size = New System.Drawing.Size(85, 20)
        Me.textBox46.TabIndex = 53
        '
        'textBox58
        '
        Me.textBox58.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox58.Location = New System.Drawing.Point(508, 1)
        Me.textBox58.Name = "textBox58"
        Me.textBox58.ReadOnly = True
        Me.textBox58.Size = New System.Drawing.Size(85, 20)
        Me.textBox58.TabIndex = 63
        '
        'textBox70
        '
        Me.textBox70.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox70.Location = New System.Drawing.Point(599, 1)
        Me.textBox70.Name = "textBox70"
        Me.textBox70.ReadOnly = True
        Me.textBox70.Size = New System.Drawing.Size(85, 20)
        Me.textBox70.TabIndex = 73
        '
        'textBox82
        '
        Me.textBox82.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox82.Location = New System.Drawing.Point(690, 1)
        Me.textBox82.Name = "textBox82"
        Me.textBox82.ReadOnly = True
        Me.textBox82.Size = New System.Drawing.Size(85, 20)
        Me.textBox82.TabIndex = 83
        '
        'textBox94
        '
        Me.textBox94.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox94.Location = New System.Drawing.Point(781, 1)
        Me.textBox94.Name = "textBox94"
        Me.textBox94.ReadOnly = True
        Me.textBox94.Size = New System.Drawing.Size(85, 20)
        Me.textBox94.TabIndex = 93
        '
        'textBox106
        '
        Me.textBox106.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox106.Location = New System.Drawing.Point(872, 1)
        Me.textBox106.Name = "textBox106"
        Me.textBox106.ReadOnly = True
        Me.textBox106.Size = New System.Drawing.Size(85, 20)
        Me.textBox106.TabIndex = 103
        '
        'textBox118
        '
        Me.textBox118.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox118.Location = New System.Drawing.Point(963, 1)
        Me.textBox118.Name = "textBox118"
        Me.textBox118.ReadOnly = True
        Me.textBox118.Size = New System.Drawing.Size(85, 20)
        Me.textBox118.TabIndex = 113
        '
        'textBox130
        '
        Me.textBox130.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox130.Location = New System.Drawing.Point(1054, 1)
        Me.textBox130.Name = "textBox130"
        Me.textBox130.ReadOnly = True
        Me.textBox130.Size = New System.Drawing.Size(85, 20)
        Me.textBox130.TabIndex = 158
        '
        'panel2
        '
        Me.panel2.Controls.Add(Me.button14)
        Me.panel2.Controls.Add(Me.textBox2)
        Me.panel2.Controls.Add(Me.textBox14)
        Me.panel2.Controls.Add(Me.textBox26)
        Me.panel2.Controls.Add(Me.textBox38)
        Me.panel2.Controls.Add(Me.textBox50)
        Me.panel2.Controls.Add(Me.textBox62)
        Me.panel2.Controls.Add(Me.textBox74)
        Me.panel2.Controls.Add(Me.textBox86)
        Me.panel2.Controls.Add(Me.textBox98)
        Me.panel2.Controls.Add(Me.textBox110)
        Me.panel2.Controls.Add(Me.textBox122)
        Me.panel2.Location = New System.Drawing.Point(6, 96)
        Me.panel2.Name = "panel2"
        Me.panel2.Size = New System.Drawing.Size(1145, 22)
        Me.panel2.TabIndex = 171
        '
        'button14
        '
        Me.button14.Location = New System.Drawing.Point(3, -1)
        Me.button14.Name = "button14"
        Me.button14.Size = New System.Drawing.Size(95, 23)
        Me.button14.TabIndex = 167
        Me.button14.Text = "n=f(V) [PC]"
        Me.button14.UseVisualStyleBackColor = True
        '
        'textBox2
        '
        Me.textBox2.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox2.Location = New System.Drawing.Point(144, 1)
        Me.textBox2.Name = "textBox2"
        Me.textBox2.ReadOnly = True
        Me.textBox2.Size = New System.Drawing.Size(85, 20)
        Me.textBox2.TabIndex = 1
        '
        'textBox14
        '
        Me.textBox14.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox14.Location = New System.Drawing.Point(235, 1)
        Me.textBox14.Name = "textBox14"
        Me.textBox14.ReadOnly = True
        Me.textBox14.Size = New System.Drawing.Size(85, 20)
        Me.textBox14.TabIndex = 19
        '
        'textBox26
        '
        Me.textBox26.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox26.Location = New System.Drawing.Point(326, 1)
        Me.textBox26.Name = "textBox26"
        Me.textBox26.ReadOnly = True
        Me.textBox26.Size = New System.Drawing.Size(85, 20)
        Me.textBox26.TabIndex = 29
        '
        'textBox38
        '
        Me.textBox38.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox38.Location = New System.Drawing.Point(417, 1)
        Me.textBox38.Name = "textBox38"
        Me.textBox38.ReadOnly = True
        Me.textBox38.Size = New System.Drawing.Size(85, 20)
        Me.textBox38.TabIndex = 39
        '
        'textBox50
        '
        Me.textBox50.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox50.Location = New System.Drawing.Point(508, 1)
        Me.textBox50.Name = "textBox50"
        Me.textBox50.ReadOnly = True
        Me.textBox50.Size = New System.Drawing.Size(85, 20)
        Me.textBox50.TabIndex = 49
        '
        'textBox62
        '
        Me.textBox62.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox62.Location = New System.Drawing.Point(599, 1)
        Me.textBox62.Name = "textBox62"
        Me.textBox62.ReadOnly = True
        Me.textBox62.Size = New System.Drawing.Size(85, 20)
        Me.textBox62.TabIndex = 59
        '
        'textBox74
        '
        Me.textBox74.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox74.Location = New System.Drawing.Point(690, 1)
        Me.textBox74.Name = "textBox74"
        Me.textBox74.ReadOnly = True
        Me.textBox74.Size = New System.Drawing.Size(85, 20)
        Me.textBox74.TabIndex = 69
        '
        'textBox86
        '
        Me.textBox86.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox86.Location = New System.Drawing.Point(781, 1)
        Me.textBox86.Name = "textBox86"
        Me.textBox86.ReadOnly = True
        Me.textBox86.Size = New System.Drawing.Size(85, 20)
        Me.textBox86.TabIndex = 79
        '
        'textBox98
        '
        Me.textBox98.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox98.Location = New System.Drawing.Point(872, 1)
        Me.textBox98.Name = "textBox98"
        Me.textBox98.ReadOnly = True
        Me.textBox98.Size = New System.Drawing.Size(85, 20)
        Me.textBox98.TabIndex = 89
        '
        'textBox110
        '
        Me.textBox110.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox110.Location = New System.Drawing.Point(963, 1)
        Me.textBox110.Name = "textBox110"
        Me.textBox110.ReadOnly = True
        Me.textBox110.Size = New System.Drawing.Size(85, 20)
        Me.textBox110.TabIndex = 99
        '
        'textBox122
        '
        Me.textBox122.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox122.Location = New System.Drawing.Point(1054, 1)
        Me.textBox122.Name = "textBox122"
        Me.textBox122.ReadOnly = True
        Me.textBox122.Size = New System.Drawing.Size(85, 20)
        Me.textBox122.TabIndex = 166
        '
        'panel9
        '
        Me.panel9.Controls.Add(Me.button21)
        Me.panel9.Controls.Add(Me.textBox9)
        Me.panel9.Controls.Add(Me.textBox21)
        Me.panel9.Controls.Add(Me.textBox33)
        Me.panel9.Controls.Add(Me.textBox45)
        Me.panel9.Controls.Add(Me.textBox57)
        Me.panel9.Controls.Add(Me.textBox69)
        Me.panel9.Controls.Add(Me.textBox81)
        Me.panel9.Controls.Add(Me.textBox93)
        Me.panel9.Controls.Add(Me.textBox105)
        Me.panel9.Controls.Add(Me.textBox117)
        Me.panel9.Controls.Add(Me.textBox129)
        Me.panel9.Location = New System.Drawing.Point(6, 278)
        Me.panel9.Name = "panel9"
        Me.panel9.Size = New System.Drawing.Size(1145, 22)
        Me.panel9.TabIndex = 174
        '
        'button21
        '
        Me.button21.Location = New System.Drawing.Point(3, -1)
        Me.button21.Name = "button21"
        Me.button21.Size = New System.Drawing.Size(95, 23)
        Me.button21.TabIndex = 160
        Me.button21.Text = "LpA=f(V) [PC]"
        Me.button21.UseVisualStyleBackColor = True
        '
        'textBox9
        '
        Me.textBox9.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox9.Location = New System.Drawing.Point(144, 1)
        Me.textBox9.Name = "textBox9"
        Me.textBox9.ReadOnly = True
        Me.textBox9.Size = New System.Drawing.Size(85, 20)
        Me.textBox9.TabIndex = 8
        '
        'textBox21
        '
        Me.textBox21.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox21.Location = New System.Drawing.Point(235, 1)
        Me.textBox21.Name = "textBox21"
        Me.textBox21.ReadOnly = True
        Me.textBox21.Size = New System.Drawing.Size(85, 20)
        Me.textBox21.TabIndex = 12
        '
        'textBox33
        '
        Me.textBox33.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox33.Location = New System.Drawing.Point(326, 1)
        Me.textBox33.Name = "textBox33"
        Me.textBox33.ReadOnly = True
        Me.textBox33.Size = New System.Drawing.Size(85, 20)
        Me.textBox33.TabIndex = 22
        '
        'textBox45
        '
        Me.textBox45.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox45.Location = New System.Drawing.Point(417, 1)
        Me.textBox45.Name = "textBox45"
        Me.textBox45.ReadOnly = True
        Me.textBox45.Size = New System.Drawing.Size(85, 20)
        Me.textBox45.TabIndex = 54
        '
        'textBox57
        '
        Me.textBox57.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox57.Location = New System.Drawing.Point(508, 1)
        Me.textBox57.Name = "textBox57"
        Me.textBox57.ReadOnly = True
        Me.textBox57.Size = New System.Drawing.Size(85, 20)
        Me.textBox57.TabIndex = 64
        '
        'textBox69
        '
        Me.textBox69.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox69.Location = New System.Drawing.Point(599, 1)
        Me.textBox69.Name = "textBox69"
        Me.textBox69.ReadOnly = True
        Me.textBox69.Size = New System.Drawing.Size(85, 20)
        Me.textBox69.TabIndex = 74
        '
        'textBox81
        '
        Me.textBox81.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox81.Location = New System.Drawing.Point(690, 1)
        Me.textBox81.Name = "textBox81"
        Me.textBox81.ReadOnly = True
        Me.textBox81.Size = New System.Drawing.Size(85, 20)
        Me.textBox81.TabIndex = 84
        '
        'textBox93
        '
        Me.textBox93.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox93.Location = New System.Drawing.Point(781, 1)
        Me.textBox93.Name = "textBox93"
        Me.textBox93.ReadOnly = True
        Me.textBox93.Size = New System.Drawing.Size(85, 20)
        Me.textBox93.TabIndex = 94
        '
        'textBox105
        '
        Me.textBox105.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox105.Location = New System.Drawing.Point(872, 1)
        Me.textBox105.Name = "textBox105"
        Me.textBox105.ReadOnly = True
        Me.textBox105.Size = New System.Drawing.Size(85, 20)
        Me.textBox105.TabIndex = 104
        '
        'textBox117
        '
        Me.textBox117.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox117.Location = New System.Drawing.Point(963, 1)
        Me.textBox117.Name = "textBox117"
        Me.textBox117.ReadOnly = True
        Me.textBox117.Size = New System.Drawing.Size(85, 20)
        Me.textBox117.TabIndex = 114
        '
        'textBox129
        '
        Me.textBox129.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox129.Location = New System.Drawing.Point(1054, 1)
        Me.textBox129.Name = "textBox129"
        Me.textBox129.ReadOnly = True
        Me.textBox129.Size = New System.Drawing.Size(85, 20)
        Me.textBox129.TabIndex = 159
        '
        'label30
        '
        Me.label30.AutoSize = True
        Me.label30.Location = New System.Drawing.Point(1157, 360)
        Me.label30.Name = "label30"
        Me.label30.Size = New System.Drawing.Size(27, 13)
        Me.label30.TabIndex = 167
        Me.label30.Text = "dBA"
        '
        'panel8
        '
        Me.panel8.Controls.Add(Me.button20)
        Me.panel8.Controls.Add(Me.textBox8)
        Me.panel8.Controls.Add(Me.textBox20)
        Me.panel8.Controls.Add(Me.textBox32)
        Me.panel8.Controls.Add(Me.textBox44)
        Me.panel8.Controls.Add(Me.textBox56)
        Me.panel8.Controls.Add(Me.textBox68)
        Me.panel8.Controls.Add(Me.textBox80)
        Me.panel8.Controls.Add(Me.textBox92)
        Me.panel8.Controls.Add(Me.textBox104)
        Me.panel8.Controls.Add(Me.textBox116)
        Me.panel8.Controls.Add(Me.textBox128)
        Me.panel8.Location = New System.Drawing.Point(6, 252)
        Me.panel8.Name = "panel8"
        Me.panel8.Size = New System.Drawing.Size(1145, 22)
        Me.panel8.TabIndex = 174
        '
        'button20
        '
        Me.button20.Location = New System.Drawing.Point(3, -1)
        Me.button20.Name = "button20"
        Me.button20.Size = New System.Drawing.Size(95, 23)
        Me.button20.TabIndex = 161
        Me.button20.Text = "MEta=f(V) [PC]"
        Me.button20.UseVisualStyleBackColor = True
        '
        'textBox8
        '
        Me.textBox8.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox8.Location = New System.Drawing.Point(144, 1)
        Me.textBox8.Name = "textBox8"
        Me.textBox8.ReadOnly = True
        Me.textBox8.Size = New System.Drawing.Size(85, 20)
        Me.textBox8.TabIndex = 7
        '
        'textBox20
        '
        Me.textBox20.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox20.Location = New System.Drawing.Point(235, 1)
        Me.textBox20.Name = "textBox20"
        Me.textBox20.ReadOnly = True
        Me.textBox20.Size = New System.Drawing.Size(85, 20)
        Me.textBox20.TabIndex = 13
        '
        'textBox32
        '
        Me.textBox32.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox32.Location = New System.Drawing.Point(326, 1)
        Me.textBox32.Name = "textBox32"
        Me.textBox32.ReadOnly = True
        Me.textBox32.Size = New System.Drawing.Size(85, 20)
        Me.textBox32.TabIndex = 23
        '
        'textBox44
        '
        Me.textBox44.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox44.Location = New System.Drawing.Point(417, 1)
        Me.textBox44.Name = "textBox44"
        Me.textBox44.ReadOnly = True
        Me.textBox44.Size = New System.Drawing.Size(85, 20)
        Me.textBox44.TabIndex = 33
        '
        'textBox56
        '
        Me.textBox56.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox56.Location = New System.Drawing.Point(508, 1)
        Me.textBox56.Name = "textBox56"
        Me.textBox56.ReadOnly = True
        Me.textBox56.Size = New System.Drawing.Size(85, 20)
        Me.textBox56.TabIndex = 65
        '
        'textBox68
        '
        Me.textBox68.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox68.Location = New System.Drawing.Point(599, 1)
        Me.textBox68.Name = "textBox68"
        Me.textBox68.ReadOnly = True
        Me.textBox68.Size = New System.Drawing.Size(85, 20)
        Me.textBox68.TabIndex = 75
        '
        'textBox80
        '
        Me.textBox80.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox80.Location = New System.Drawing.Point(690, 1)
        Me.textBox80.Name = "textBox80"
        Me.textBox80.ReadOnly = True
        Me.textBox80.Size = New System.Drawing.Size(85, 20)
        Me.textBox80.TabIndex = 85
        '
        'textBox92
        '
        Me.textBox92.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox92.Location = New System.Drawing.Point(781, 1)
        Me.textBox92.Name = "textBox92"
        Me.textBox92.ReadOnly = True
        Me.textBox92.Size = New System.Drawing.Size(85, 20)
        Me.textBox92.TabIndex = 95
        '
        'textBox104
        '
        Me.textBox104.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox104.Location = New System.Drawing.Point(872, 1)
        Me.textBox104.Name = "textBox104"
        Me.textBox104.ReadOnly = True
        Me.textBox104.Size = New System.Drawing.Size(85, 20)
        Me.textBox104.TabIndex = 105
        '
        'textBox116
        '
        Me.textBox116.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox116.Location = New System.Drawing.Point(963, 1)
        Me.textBox116.Name = "textBox116"
        Me.textBox116.ReadOnly = True
        Me.textBox116.Size = New System.Drawing.Size(85, 20)
        Me.textBox116.TabIndex = 115
        '
        'textBox128
        '
        Me.textBox128.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox128.Location = New System.Drawing.Point(1054, 1)
        Me.textBox128.Name = "textBox128"
        Me.textBox128.ReadOnly = True
        Me.textBox128.Size = New System.Drawing.Size(85, 20)
        Me.textBox128.TabIndex = 160
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.button13)
        Me.panel1.Controls.Add(Me.textBox1)
        Me.panel1.Controls.Add(Me.textBox13)
        Me.panel1.Controls.Add(Me.textBox25)
        Me.panel1.Controls.Add(Me.textBox37)
        Me.panel1.Controls.Add(Me.textBox49)
        Me.panel1.Controls.Add(Me.textBox61)
        Me.panel1.Controls.Add(Me.textBox73)
        Me.panel1.Controls.Add(Me.textBox85)
        Me.panel1.Controls.Add(Me.textBox97)
        Me.panel1.Controls.Add(Me.textBox109)
        Me.panel1.Controls.Add(Me.textBox121)
        Me.panel1.Location = New System.Drawing.Point(6, 70)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(1145, 22)
        Me.panel1.TabIndex = 170
        '
        'button13
        '
        Me.button13.Location = New System.Drawing.Point(3, -1)
        Me.button13.Name = "button13"
        Me.button13.Size = New System.Drawing.Size(95, 23)
        Me.button13.TabIndex = 135
        Me.button13.Text = "Pfa=f(V) [PC]"
        Me.button13.UseVisualStyleBackColor = True
        '
        'textBox1
        '
        Me.textBox1.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox1.Location = New System.Drawing.Point(144, 0)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.ReadOnly = True
        Me.textBox1.Size = New System.Drawing.Size(85, 20)
        Me.textBox1.TabIndex = 0
        '
        'textBox13
        '
        Me.textBox13.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox13.Location = New System.Drawing.Point(235, 0)
        Me.textBox13.Name = "textBox13"
        Me.textBox13.ReadOnly = True
        Me.textBox13.Size = New System.Drawing.Size(85, 20)
        Me.textBox13.TabIndex = 20
        '
        'textBox25
        '
        Me.textBox25.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox25.Location = New System.Drawing.Point(326, 0)
        Me.textBox25.Name = "textBox25"
        Me.textBox25.ReadOnly = True
        Me.textBox25.Size = New System.Drawing.Size(85, 20)
        Me.textBox25.TabIndex = 30
        '
        'textBox37
        '
        Me.textBox37.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox37.Location = New System.Drawing.Point(417, 0)
        Me.textBox37.Name = "textBox37"
        Me.textBox37.ReadOnly = True
        Me.textBox37.Size = New System.Drawing.Size(85, 20)
        Me.textBox37.TabIndex = 40
        '
        'textBox49
        '
        Me.textBox49.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox49.Location = New System.Drawing.Point(508, 0)
        Me.textBox49.Name = "textBox49"
        Me.textBox49.ReadOnly = True
        Me.textBox49.Size = New System.Drawing.Size(85, 20)
        Me.textBox49.TabIndex = 50
        '
        'textBox61
        '
        Me.textBox61.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox61.Location = New System.Drawing.Point(599, 0)
        Me.textBox61.Name = "textBox61"
        Me.textBox61.ReadOnly = True
        Me.textBox61.Size = New System.Drawing.Size(85, 20)
        Me.textBox61.TabIndex = 60
        '
        'textBox73
        '
        Me.textBox73.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox73.Location = New System.Drawing.Point(690, 0)
        Me.textBox73.Name = "textBox73"
        Me.textBox73.ReadOnly = True
        Me.textBox73.Size = New System.Drawing.Size(85, 20)
        Me.textBox73.TabIndex = 70
        '
        'textBox85
        '
        Me.textBox85.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox85.Location = New System.Drawing.Point(781, 0)
        Me.textBox85.Name = "textBox85"
        Me.textBox85.ReadOnly = True
        Me.textBox85.Size = New System.Drawing.Size(85, 20)
        Me.textBox85.TabIndex = 80
        '
        'textBox97
        '
        Me.textBox97.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox97.Location = New System.Drawing.Point(872, 0)
        Me.textBox97.Name = "textBox97"
        Me.textBox97.ReadOnly = True
        Me.textBox97.Size = New System.Drawing.Size(85, 20)
        Me.textBox97.TabIndex = 90
        '
        'textBox109
        '
        Me.textBox109.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox109.Location = New System.Drawing.Point(963, 0)
        Me.textBox109.Name = "textBox109"
        Me.textBox109.ReadOnly = True
        Me.textBox109.Size = New System.Drawing.Size(85, 20)
        Me.textBox109.TabIndex = 100
        '
        'textBox121
        '
        Me.textBox121.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox121.Location = New System.Drawing.Point(1054, 0)
        Me.textBox121.Name = "textBox121"
        Me.textBox121.ReadOnly = True
        Me.textBox121.Size = New System.Drawing.Size(85, 20)
        Me.textBox121.TabIndex = 110
        '
        'panel7
        '
        Me.panel7.Controls.Add(Me.button19)
        Me.panel7.Controls.Add(Me.textBox7)
        Me.panel7.Controls.Add(Me.textBox19)
        Me.panel7.Controls.Add(Me.textBox31)
        Me.panel7.Controls.Add(Me.textBox43)
        Me.panel7.Controls.Add(Me.textBox55)
        Me.panel7.Controls.Add(Me.textBox67)
        Me.panel7.Controls.Add(Me.textBox79)
        Me.panel7.Controls.Add(Me.textBox91)
        Me.panel7.Controls.Add(Me.textBox103)
        Me.panel7.Controls.Add(Me.textBox115)
        Me.panel7.Controls.Add(Me.textBox127)
        Me.panel7.Location = New System.Drawing.Point(6, 226)
        Me.panel7.Name = "panel7"
        Me.panel7.Size = New System.Drawing.Size(1145, 22)
        Me.panel7.TabIndex = 174
        '
        'button19
        '
        Me.button19.Location = New System.Drawing.Point(3, -1)
        Me.button19.Name = "button19"
        Me.button19.Size = New System.Drawing.Size(95, 23)
        Me.button19.TabIndex = 162
        Me.button19.Text = "Md=f(V) [PC]"
        Me.button19.UseVisualStyleBackColor = True
        '
        'textBox7
        '
        Me.textBox7.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox7.Location = New System.Drawing.Point(144, 1)
        Me.textBox7.Name = "textBox7"
        Me.textBox7.ReadOnly = True
        Me.textBox7.Size = New System.Drawing.Size(85, 20)
        Me.textBox7.TabIndex = 6
        '
        'textBox19
        '
        Me.textBox19.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox19.Location = New System.Drawing.Point(235, 1)
        Me.textBox19.Name = "textBox19"
        Me.textBox19.ReadOnly = True
        Me.textBox19.Size = New System.Drawing.Size(85, 20)
        Me.textBox19.TabIndex = 14
        '
        'textBox31
        '
        Me.textBox31.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox31.Location = New System.Drawing.Point(326, 1)
        Me.textBox31.Name = "textBox31"
        Me.textBox31.ReadOnly = True
        Me.textBox31.Size = New System.Drawing.Size(85, 20)
        Me.textBox31.TabIndex = 24
        '
        'textBox43
        '
        Me.textBox43.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox43.Location = New System.Drawing.Point(417, 1)
        Me.textBox43.Name = "textBox43"
        Me.textBox43.ReadOnly = True
        Me.textBox43.Size = New System.Drawing.Size(85, 20)
        Me.textBox43.TabIndex = 34
        '
        'textBox55
        '
        Me.textBox55.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox55.Location = New System.Drawing.Point(508, 1)
        Me.textBox55.Name = "textBox55"
        Me.textBox55.ReadOnly = True
        Me.textBox55.Size = New System.Drawing.Size(85, 20)
        Me.textBox55.TabIndex = 44
        '
        'textBox67
        '
        Me.textBox67.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox67.Location = New System.Drawing.Point(599, 1)
        Me.textBox67.Name = "textBox67"
        Me.textBox67.ReadOnly = True
        Me.textBox67.Size = New System.Drawing.Size(85, 20)
        Me.textBox67.TabIndex = 76
        '
        'textBox79
        '
        Me.textBox79.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox79.Location = New System.Drawing.Point(690, 1)
        Me.textBox79.Name = "textBox79"
        Me.textBox79.ReadOnly = True
        Me.textBox79.Size = New System.Drawing.Size(85, 20)
        Me.textBox79.TabIndex = 86
        '
        'textBox91
        '
        Me.textBox91.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox91.Location = New System.Drawing.Point(781, 1)
        Me.textBox91.Name = "textBox91"
        Me.textBox91.ReadOnly = True
        Me.textBox91.Size = New System.Drawing.Size(85, 20)
        Me.textBox91.TabIndex = 96
        '
        'textBox103
        '
        Me.textBox103.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox103.Location = New System.Drawing.Point(872, 1)
        Me.textBox103.Name = "textBox103"
        Me.textBox103.ReadOnly = True
        Me.textBox103.Size = New System.Drawing.Size(85, 20)
        Me.textBox103.TabIndex = 106
        '
        'textBox115
        '
        Me.textBox115.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox115.Location = New System.Drawing.Point(963, 1)
        Me.textBox115.Name = "textBox115"
        Me.textBox115.ReadOnly = True
        Me.textBox115.Size = New System.Drawing.Size(85, 20)
        Me.textBox115.TabIndex = 116
        '
        'textBox127
        '
        Me.textBox127.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox127.Location = New System.Drawing.Point(1054, 1)
        Me.textBox127.Name = "textBox127"
        Me.textBox127.ReadOnly = True
        Me.textBox127.Size = New System.Drawing.Size(85, 20)
        Me.textBox127.TabIndex = 161
        '
        'label29
        '
        Me.label29.AutoSize = True
        Me.label29.Location = New System.Drawing.Point(1157, 334)
        Me.label29.Name = "label29"
        Me.label29.Size = New System.Drawing.Size(20, 13)
        Me.label29.TabIndex = 155
        Me.label29.Text = "Pa"
        '
        'panel6
        '
        Me.panel6.Controls.Add(Me.button18)
        Me.panel6.Controls.Add(Me.textBox6)
        Me.panel6.Controls.Add(Me.textBox18)
        Me.panel6.Controls.Add(Me.textBox30)
        Me.panel6.Controls.Add(Me.textBox42)
        Me.panel6.Controls.Add(Me.textBox54)
        Me.panel6.Controls.Add(Me.textBox66)
        Me.panel6.Controls.Add(Me.textBox78)
        Me.panel6.Controls.Add(Me.textBox90)
        Me.panel6.Controls.Add(Me.textBox102)
        Me.panel6.Controls.Add(Me.textBox114)
        Me.panel6.Controls.Add(Me.textBox126)
        Me.panel6.Location = New System.Drawing.Point(6, 200)
        Me.panel6.Name = "panel6"
        Me.panel6.Size = New System.Drawing.Size(1145, 22)
        Me.panel6.TabIndex = 174
        '
        'button18
        '
        Me.button18.Location = New System.Drawing.Point(3, -1)
        Me.button18.Name = "button18"
        Me.button18.Size = New System.Drawing.Size(95, 23)
        Me.button18.TabIndex = 163
        Me.button18.Text = "I=f(V) [PC]"
        Me.button18.UseVisualStyleBackColor = True
        '
        'textBox6
        '
        Me.textBox6.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox6.Location = New System.Drawing.Point(144, 1)
        Me.textBox6.Name = "textBox6"
        Me.textBox6.ReadOnly = True
        Me.textBox6.Size = New System.Drawing.Size(85, 20)
        Me.textBox6.TabIndex = 5
        '
        'textBox18
        '
        Me.textBox18.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox18.Location = New System.Drawing.Point(235, 1)
        Me.textBox18.Name = "textBox18"
        Me.textBox18.ReadOnly = True
        Me.textBox18.Size = New System.Drawing.Size(85, 20)
        Me.textBox18.TabIndex = 15
        '
        'textBox30
        '
        Me.textBox30.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox30.Location = New System.Drawing.Point(326, 1)
        Me.textBox30.Name = "textBox30"
        Me.textBox30.ReadOnly = True
        Me.textBox30.Size = New System.Drawing.Size(85, 20)
        Me.textBox30.TabIndex = 25
        '
        'textBox42
        '
        Me.textBox42.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox42.Location = New System.Drawing.Point(417, 1)
        Me.textBox42.Name = "textBox42"
        Me.textBox42.ReadOnly = True
        Me.textBox42.Size = New System.Drawing.Size(85, 20)
        Me.textBox42.TabIndex = 35
        '
        'textBox54
        '
        Me.textBox54.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox54.Location = New System.Drawing.Point(508, 1)
        Me.textBox54.Name = "textBox54"
        Me.textBox54.ReadOnly = True
        Me.textBox54.Size = New System.Drawing.Size(85, 20)
        Me.textBox54.TabIndex = 45
        '
        'textBox66
        '
        Me.textBox66.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox66.Location = New System.Drawing.Point(599, 1)
        Me.textBox66.Name = "textBox66"
        Me.textBox66.ReadOnly = True
        Me.textBox66.Size = New System.Drawing.Size(85, 20)
        Me.textBox66.TabIndex = 55
        '
        'textBox78
        '
        Me.textBox78.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox78.Location = New System.Drawing.Point(690, 1)
        Me.textBox78.Name = "textBox78"
        Me.textBox78.ReadOnly = True
        Me.textBox78.Size = New System.Drawing.Size(85, 20)
        Me.textBox78.TabIndex = 87
        '
        'textBox90
        '
        Me.textBox90.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox90.Location = New System.Drawing.Point(781, 1)
        Me.textBox90.Name = "textBox90"
        Me.textBox90.ReadOnly = True
        Me.textBox90.Size = New System.Drawing.Size(85, 20)
        Me.textBox90.TabIndex = 97
        '
        'textBox102
        '
        Me.textBox102.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox102.Location = New System.Drawing.Point(872, 1)
        Me.textBox102.Name = "textBox102"
        Me.textBox102.ReadOnly = True
        Me.textBox102.Size = New System.Drawing.Size(85, 20)
        Me.textBox102.TabIndex = 107
        '
        'textBox114
        '
        Me.textBox114.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox114.Location = New System.Drawing.Point(963, 1)
        Me.textBox114.Name = "textBox114"
        Me.textBox114.ReadOnly = True
        Me.textBox114.Size = New System.Drawing.Size(85, 20)
        Me.textBox114.TabIndex = 117
        '
        'textBox126
        '
        Me.textBox126.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox126.Location = New System.Drawing.Point(1054, 1)
        Me.textBox126.Name = "textBox126"
        Me.textBox126.ReadOnly = True
        Me.textBox126.Size = New System.Drawing.Size(85, 20)
        Me.textBox126.TabIndex = 162
        '
        'label28
        '
        Me.label28.AutoSize = True
        Me.label28.Location = New System.Drawing.Point(1157, 308)
        Me.label28.Name = "label28"
        Me.label28.Size = New System.Drawing.Size(27, 13)
        Me.label28.TabIndex = 154
        Me.label28.Text = "dBA"
        '
        'panel5
        '
        Me.panel5.Controls.Add(Me.button17)
        Me.panel5.Controls.Add(Me.textBox5)
        Me.panel5.Controls.Add(Me.textBox17)
        Me.panel5.Controls.Add(Me.textBox29)
        Me.panel5.Controls.Add(Me.textBox41)
        Me.panel5.Controls.Add(Me.textBox53)
        Me.panel5.Controls.Add(Me.textBox65)
        Me.panel5.Controls.Add(Me.textBox77)
        Me.panel5.Controls.Add(Me.textBox89)
        Me.panel5.Controls.Add(Me.textBox101)
        Me.panel5.Controls.Add(Me.textBox113)
        Me.panel5.Controls.Add(Me.textBox125)
        Me.panel5.Location = New System.Drawing.Point(6, 174)
        Me.panel5.Name = "panel5"
        Me.panel5.Size = New System.Drawing.Size(1145, 22)
        Me.panel5.TabIndex = 173
        '
        'button17
        '
        Me.button17.Location = New System.Drawing.Point(3, -1)
        Me.button17.Name = "button17"
        Me.button17.Size = New System.Drawing.Size(95, 23)
        Me.button17.TabIndex = 164
        Me.button17.Text = "P1=f(V) [PC]"
        Me.button17.UseVisualStyleBackColor = True
        '
        'textBox5
        '
        Me.textBox5.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox5.Location = New System.Drawing.Point(144, 2)
        Me.textBox5.Name = "textBox5"
        Me.textBox5.ReadOnly = True
        Me.textBox5.Size = New System.Drawing.Size(85, 20)
        Me.textBox5.TabIndex = 4
        '
        'textBox17
        '
        Me.textBox17.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox17.Location = New System.Drawing.Point(235, 2)
        Me.textBox17.Name = "textBox17"
        Me.textBox17.ReadOnly = True
        Me.textBox17.Size = New System.Drawing.Size(85, 20)
        Me.textBox17.TabIndex = 16
        '
        'textBox29
        '
        Me.textBox29.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox29.Location = New System.Drawing.Point(326, 2)
        Me.textBox29.Name = "textBox29"
        Me.textBox29.ReadOnly = True
        Me.textBox29.Size = New System.Drawing.Size(85, 20)
        Me.textBox29.TabIndex = 26
        '
        'textBox41
        '
        Me.textBox41.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox41.Location = New System.Drawing.Point(417, 2)
        Me.textBox41.Name = "textBox41"
        Me.textBox41.ReadOnly = True
        Me.textBox41.Size = New System.Drawing.Size(85, 20)
        Me.textBox41.TabIndex = 36
        '
        'textBox53
        '
        Me.textBox53.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox53.Location = New System.Drawing.Point(508, 2)
        Me.textBox53.Name = "textBox53"
        Me.textBox53.ReadOnly = True
        Me.textBox53.Size = New System.Drawing.Size(85, 20)
        Me.textBox53.TabIndex = 46
        '
        'textBox65
        '
        Me.textBox65.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox65.Location = New System.Drawing.Point(599, 2)
        Me.textBox65.Name = "textBox65"
        Me.textBox65.ReadOnly = True
        Me.textBox65.Size = New System.Drawing.Size(85, 20)
        Me.textBox65.TabIndex = 56
        '
        'textBox77
        '
        Me.textBox77.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox77.Location = New System.Drawing.Point(690, 2)
        Me.textBox77.Name = "textBox77"
        Me.textBox77.ReadOnly = True
        Me.textBox77.Size = New System.Drawing.Size(85, 20)
        Me.textBox77.TabIndex = 66
        '
        'textBox89
        '
        Me.textBox89.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox89.Location = New System.Drawing.Point(781, 2)
        Me.textBox89.Name = "textBox89"
        Me.textBox89.ReadOnly = True
        Me.textBox89.Size = New System.Drawing.Size(85, 20)
        Me.textBox89.TabIndex = 98
        '
        'textBox101
        '
        Me.textBox101.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox101.Location = New System.Drawing.Point(872, 2)
        Me.textBox101.Name = "textBox101"
        Me.textBox101.ReadOnly = True
        Me.textBox101.Size = New System.Drawing.Size(85, 20)
        Me.textBox101.TabIndex = 108
        '
        'textBox113
        '
        Me.textBox113.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox113.Location = New System.Drawing.Point(963, 2)
        Me.textBox113.Name = "textBox113"
        Me.textBox113.ReadOnly = True
        Me.textBox113.Size = New System.Drawing.Size(85, 20)
        Me.textBox113.TabIndex = 118
        '
        'textBox125
        '
        Me.textBox125.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox125.Location = New System.Drawing.Point(1054, 2)
        Me.textBox125.Name = "textBox125"
        Me.textBox125.ReadOnly = True
        Me.textBox125.Size = New System.Drawing.Size(85, 20)
        Me.textBox125.TabIndex = 163
        '
        'label27
        '
        Me.label27.AutoSize = True
        Me.label27.Location = New System.Drawing.Point(1157, 282)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(27, 13)
        Me.label27.TabIndex = 153
        Me.label27.Text = "dBA"
        '
        'label26
        '
        Me.label26.AutoSize = True
        Me.label26.Location = New System.Drawing.Point(1157, 256)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(15, 13)
        Me.label26.TabIndex = 152
        Me.label26.Text = "%"
        '
        'label25
        '
        Me.label25.AutoSize = True
        Me.label25.Location = New System.Drawing.Point(1157, 230)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(23, 13)
        Me.label25.TabIndex = 151
        Me.label25.Text = "Nm"
        '
        'label24
        '
        Me.label24.AutoSize = True
        Me.label24.Location = New System.Drawing.Point(1157, 204)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(14, 13)
        Me.label24.TabIndex = 150
        Me.label24.Text = "A"
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.Location = New System.Drawing.Point(1157, 178)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(18, 13)
        Me.label23.TabIndex = 149
        Me.label23.Text = "W"
        '
        'label22
        '
        Me.label22.AutoSize = True
        Me.label22.Location = New System.Drawing.Point(1157, 152)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(15, 13)
        Me.label22.TabIndex = 148
        Me.label22.Text = "%"
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Location = New System.Drawing.Point(1157, 126)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(20, 13)
        Me.label21.TabIndex = 147
        Me.label21.Text = "Pa"
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Location = New System.Drawing.Point(1157, 100)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(34, 13)
        Me.label20.TabIndex = 146
        Me.label20.Text = "1/min"
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Location = New System.Drawing.Point(1157, 74)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(20, 13)
        Me.label19.TabIndex = 145
        Me.label19.Text = "Pa"
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.Location = New System.Drawing.Point(53, 16)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(77, 13)
        Me.label18.TabIndex = 133
        Me.label18.Text = "Polynom grade"
        '
        'numericUpDown1
        '
        Me.numericUpDown1.Location = New System.Drawing.Point(136, 14)
        Me.numericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numericUpDown1.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numericUpDown1.Name = "numericUpDown1"
        Me.numericUpDown1.Size = New System.Drawing.Size(59, 20)
        Me.numericUpDown1.TabIndex = 132
        Me.numericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numericUpDown1.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Location = New System.Drawing.Point(1105, 54)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(40, 13)
        Me.label17.TabIndex = 131
        Me.label17.Text = "x V^10"
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Location = New System.Drawing.Point(1020, 54)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(34, 13)
        Me.label16.TabIndex = 130
        Me.label16.Text = "x V^9"
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Location = New System.Drawing.Point(929, 54)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(34, 13)
        Me.label15.TabIndex = 129
        Me.label15.Text = "x V^8"
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Location = New System.Drawing.Point(838, 54)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(34, 13)
        Me.label14.TabIndex = 128
        Me.label14.Text = "x V^7"
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Location = New System.Drawing.Point(747, 54)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(34, 13)
        Me.label13.TabIndex = 127
        Me.label13.Text = "x V^6"
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(656, 54)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(34, 13)
        Me.label12.TabIndex = 126
        Me.label12.Text = "x V^5"
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(565, 54)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(34, 13)
        Me.label11.TabIndex = 125
        Me.label11.Text = "x V^4"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(474, 54)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(34, 13)
        Me.label10.TabIndex = 124
        Me.label10.Text = "x V^3"
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(383, 54)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(34, 13)
        Me.label9.TabIndex = 123
        Me.label9.Text = "x V^2"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(292, 54)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(34, 13)
        Me.label8.TabIndex = 122
        Me.label8.Text = "x V^1"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(201, 54)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(34, 13)
        Me.label7.TabIndex = 121
        Me.label7.Text = "x V^0"
        '
        'textBox133
        '
        Me.textBox133.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox133.Location = New System.Drawing.Point(136, 40)
        Me.textBox133.Name = "textBox133"
        Me.textBox133.ReadOnly = True
        Me.textBox133.Size = New System.Drawing.Size(46, 20)
        Me.textBox133.TabIndex = 169
        '
        'groupBox4
        '
        Me.groupBox4.Controls.Add(Me.richTextBoxPolynom)
        Me.groupBox4.Location = New System.Drawing.Point(698, 12)
        Me.groupBox4.Name = "groupBox4"
        Me.groupBox4.Size = New System.Drawing.Size(445, 231)
        Me.groupBox4.TabIndex = 85
        Me.groupBox4.TabStop = False
        Me.groupBox4.Text = "Polynom Output"
        '
        'richTextBoxPolynom
        '
        Me.richTextBoxPolynom.Location = New System.Drawing.Point(6, 19)
        Me.richTextBoxPolynom.Name = "richTextBoxPolynom"
        Me.richTextBoxPolynom.Size = New System.Drawing.Size(433, 206)
        Me.richTextBoxPolynom.TabIndex = 3
        Me.richTextBoxPolynom.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ButtonGetProductsPC)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TextBoxElements)
        Me.GroupBox3.Controls.Add(Me.ComboBoxType)
        Me.GroupBox3.Controls.Add(Me.ComboBoxIdNo)
        Me.GroupBox3.Controls.Add(Me.ListBoxProducts)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 69)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(680, 174)
        Me.GroupBox3.TabIndex = 84
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Get Products"
        '
        'ButtonGetProductsPC
        '
        Me.ButtonGetProductsPC.Location = New System.Drawing.Point(6, 19)
        Me.ButtonGetProductsPC.Name = "ButtonGetProductsPC"
        Me.ButtonGetProductsPC.Size = New System.Drawing.Size(124, 40)
        Me.ButtonGetProductsPC.TabIndex = 20
        Me.ButtonGetProductsPC.Text = "Get Products PC"
        Me.ButtonGetProductsPC.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(148, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Number of Elements:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(148, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Product ID:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(148, 125)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Type:"
        '
        'TextBoxElements
        '
        Me.TextBoxElements.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBoxElements.Location = New System.Drawing.Point(259, 30)
        Me.TextBoxElements.Name = "TextBoxElements"
        Me.TextBoxElements.ReadOnly = True
        Me.TextBoxElements.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxElements.TabIndex = 25
        '
        'ComboBoxType
        '
        Me.ComboBoxType.FormattingEnabled = True
        Me.ComboBoxType.Location = New System.Drawing.Point(259, 122)
        Me.ComboBoxType.Name = "ComboBoxType"
        Me.ComboBoxType.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxType.TabIndex = 26
        '
        'ComboBoxIdNo
        '
        Me.ComboBoxIdNo.FormattingEnabled = True
        Me.ComboBoxIdNo.Location = New System.Drawing.Point(259, 76)
        Me.ComboBoxIdNo.Name = "ComboBoxIdNo"
        Me.ComboBoxIdNo.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxIdNo.TabIndex = 27
        '
        'ListBoxProducts
        '
        Me.ListBoxProducts.FormattingEnabled = True
        Me.ListBoxProducts.Location = New System.Drawing.Point(386, 19)
        Me.ListBoxProducts.Name = "ListBoxProducts"
        Me.ListBoxProducts.Size = New System.Drawing.Size(285, 134)
        Me.ListBoxProducts.TabIndex = 28
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(517, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "Status:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(326, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "DLL Error Code:"
        '
        'btn_Set_XML_Path_PC
        '
        Me.btn_Set_XML_Path_PC.Location = New System.Drawing.Point(12, 12)
        Me.btn_Set_XML_Path_PC.Name = "btn_Set_XML_Path_PC"
        Me.btn_Set_XML_Path_PC.Size = New System.Drawing.Size(125, 23)
        Me.btn_Set_XML_Path_PC.TabIndex = 81
        Me.btn_Set_XML_Path_PC.Text = "Set_XML_Path_PC"
        Me.btn_Set_XML_Path_PC.UseVisualStyleBackColor = True
        '
        'TextBox_Status
        '
        Me.TextBox_Status.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox_Status.Location = New System.Drawing.Point(563, 14)
        Me.TextBox_Status.Name = "TextBox_Status"
        Me.TextBox_Status.ReadOnly = True
        Me.TextBox_Status.Size = New System.Drawing.Size(129, 20)
        Me.TextBox_Status.TabIndex = 80
        '
        'TextBox_DLL_Error_Code
        '
        Me.TextBox_DLL_Error_Code.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox_DLL_Error_Code.Location = New System.Drawing.Point(411, 14)
        Me.TextBox_DLL_Error_Code.Name = "TextBox_DLL_Error_Code"
        Me.TextBox_DLL_Error_Code.ReadOnly = True
        Me.TextBox_DLL_Error_Code.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_DLL_Error_Code.TabIndex = 79
        '
        'TextBox_Pfad
        '
        Me.TextBox_Pfad.Location = New System.Drawing.Point(12, 43)
        Me.TextBox_Pfad.Name = "TextBox_Pfad"
        Me.TextBox_Pfad.Size = New System.Drawing.Size(680, 20)
        Me.TextBox_Pfad.TabIndex = 78
        Me.TextBox_Pfad.Text = "C:\EDM\ps\data\Centrifugal_fans_ECAC_airconditioning_technology"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1218, 640)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.groupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_Set_XML_Path_PC)
        Me.Controls.Add(Me.TextBox_Status)
        Me.Controls.Add(Me.TextBox_DLL_Error_Code)
        Me.Controls.Add(Me.TextBox_Pfad)
        Me.Name = "Form1"
        Me.Text = "VB.net__Get__Polynom__PC"
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.panel12.ResumeLayout(False)
        Me.panel12.PerformLayout()
        Me.panel4.ResumeLayout(False)
        Me.panel4.PerformLayout()
        Me.panel11.ResumeLayout(False)
        Me.panel11.PerformLayout()
        Me.panel3.ResumeLayout(False)
        Me.panel3.PerformLayout()
        Me.panel10.ResumeLayout(False)
        Me.panel10.PerformLayout()
        Me.panel2.ResumeLayout(False)
        Me.panel2.PerformLayout()
        Me.panel9.ResumeLayout(False)
        Me.panel9.PerformLayout()
        Me.panel8.ResumeLayout(False)
        Me.panel8.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.panel7.ResumeLayout(False)
        Me.panel7.PerformLayout()
        Me.panel6.ResumeLayout(False)
        Me.panel6.PerformLayout()
        Me.panel5.ResumeLayout(False)
        Me.panel5.PerformLayout()
        CType(Me.numericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
