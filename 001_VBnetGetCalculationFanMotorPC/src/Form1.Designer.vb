<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.richTextBoxOutputData = New System.Windows.Forms.RichTextBox()
        Me.buttonShowOutputData = New System.Windows.Forms.Button()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.groupBox6 = New System.Windows.Forms.GroupBox()
        Me.label75 = New System.Windows.Forms.Label()
        Me.label74 = New System.Windows.Forms.Label()
        Me.textBox30 = New System.Windows.Forms.TextBox()
        Me.textBox31 = New System.Windows.Forms.TextBox()
        Me.label39 = New System.Windows.Forms.Label()
        Me.label40 = New System.Windows.Forms.Label()
        Me.textBox29 = New System.Windows.Forms.TextBox()
        Me.textBox28 = New System.Windows.Forms.TextBox()
        Me.textBox27 = New System.Windows.Forms.TextBox()
        Me.label17 = New System.Windows.Forms.Label()
        Me.textBox26 = New System.Windows.Forms.TextBox()
        Me.label18 = New System.Windows.Forms.Label()
        Me.textBox25 = New System.Windows.Forms.TextBox()
        Me.label19 = New System.Windows.Forms.Label()
        Me.textBox24 = New System.Windows.Forms.TextBox()
        Me.label20 = New System.Windows.Forms.Label()
        Me.textBox23 = New System.Windows.Forms.TextBox()
        Me.label21 = New System.Windows.Forms.Label()
        Me.textBox22 = New System.Windows.Forms.TextBox()
        Me.label22 = New System.Windows.Forms.Label()
        Me.textBox21 = New System.Windows.Forms.TextBox()
        Me.label23 = New System.Windows.Forms.Label()
        Me.textBox20 = New System.Windows.Forms.TextBox()
        Me.label24 = New System.Windows.Forms.Label()
        Me.textBox19 = New System.Windows.Forms.TextBox()
        Me.label25 = New System.Windows.Forms.Label()
        Me.textBox42 = New System.Windows.Forms.TextBox()
        Me.textBox41 = New System.Windows.Forms.TextBox()
        Me.textBox18 = New System.Windows.Forms.TextBox()
        Me.label16 = New System.Windows.Forms.Label()
        Me.textBox17 = New System.Windows.Forms.TextBox()
        Me.textBox40 = New System.Windows.Forms.TextBox()
        Me.textBox16 = New System.Windows.Forms.TextBox()
        Me.textBox15 = New System.Windows.Forms.TextBox()
        Me.textBox13 = New System.Windows.Forms.TextBox()
        Me.textBox14 = New System.Windows.Forms.TextBox()
        Me.groupBox5 = New System.Windows.Forms.GroupBox()
        Me.label42 = New System.Windows.Forms.Label()
        Me.label61 = New System.Windows.Forms.Label()
        Me.textBox0 = New System.Windows.Forms.TextBox()
        Me.label60 = New System.Windows.Forms.Label()
        Me.label43 = New System.Windows.Forms.Label()
        Me.textBox32 = New System.Windows.Forms.TextBox()
        Me.label59 = New System.Windows.Forms.Label()
        Me.label44 = New System.Windows.Forms.Label()
        Me.textBox2 = New System.Windows.Forms.TextBox()
        Me.textBox35 = New System.Windows.Forms.TextBox()
        Me.textBox3 = New System.Windows.Forms.TextBox()
        Me.label58 = New System.Windows.Forms.Label()
        Me.label47 = New System.Windows.Forms.Label()
        Me.textBox4 = New System.Windows.Forms.TextBox()
        Me.textBox34 = New System.Windows.Forms.TextBox()
        Me.textBox5 = New System.Windows.Forms.TextBox()
        Me.label57 = New System.Windows.Forms.Label()
        Me.label46 = New System.Windows.Forms.Label()
        Me.textBox6 = New System.Windows.Forms.TextBox()
        Me.textBox33 = New System.Windows.Forms.TextBox()
        Me.textBox11 = New System.Windows.Forms.TextBox()
        Me.textBox7 = New System.Windows.Forms.TextBox()
        Me.textBox12 = New System.Windows.Forms.TextBox()
        Me.label56 = New System.Windows.Forms.Label()
        Me.label45 = New System.Windows.Forms.Label()
        Me.textBox8 = New System.Windows.Forms.TextBox()
        Me.textBox9 = New System.Windows.Forms.TextBox()
        Me.label54 = New System.Windows.Forms.Label()
        Me.label53 = New System.Windows.Forms.Label()
        Me.textBox10 = New System.Windows.Forms.TextBox()
        Me.label55 = New System.Windows.Forms.Label()
        Me.label52 = New System.Windows.Forms.Label()
        Me.textBox39 = New System.Windows.Forms.TextBox()
        Me.label48 = New System.Windows.Forms.Label()
        Me.label51 = New System.Windows.Forms.Label()
        Me.textBox36 = New System.Windows.Forms.TextBox()
        Me.textBox38 = New System.Windows.Forms.TextBox()
        Me.label49 = New System.Windows.Forms.Label()
        Me.label50 = New System.Windows.Forms.Label()
        Me.textBox37 = New System.Windows.Forms.TextBox()
        Me.groupBox4 = New System.Windows.Forms.GroupBox()
        Me.buttonGetCalculationFanmotor = New System.Windows.Forms.Button()
        Me.label73 = New System.Windows.Forms.Label()
        Me.label72 = New System.Windows.Forms.Label()
        Me.textBoxSupplyVoltage = New System.Windows.Forms.TextBox()
        Me.label71 = New System.Windows.Forms.Label()
        Me.label70 = New System.Windows.Forms.Label()
        Me.textBoxErrCodeFanmotor = New System.Windows.Forms.TextBox()
        Me.label10 = New System.Windows.Forms.Label()
        Me.textBoxSeperationDistance = New System.Windows.Forms.TextBox()
        Me.textBoxIdNo = New System.Windows.Forms.TextBox()
        Me.label69 = New System.Windows.Forms.Label()
        Me.label68 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.label67 = New System.Windows.Forms.Label()
        Me.label66 = New System.Windows.Forms.Label()
        Me.label65 = New System.Windows.Forms.Label()
        Me.label64 = New System.Windows.Forms.Label()
        Me.label63 = New System.Windows.Forms.Label()
        Me.label62 = New System.Windows.Forms.Label()
        Me.textBoxPressureDifferenceTotal = New System.Windows.Forms.TextBox()
        Me.label7 = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me.label26 = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.textBoxSpeedStep = New System.Windows.Forms.TextBox()
        Me.label11 = New System.Windows.Forms.Label()
        Me.textBoxAirVolume = New System.Windows.Forms.TextBox()
        Me.label12 = New System.Windows.Forms.Label()
        Me.textBoxPressureDifferenceStatic = New System.Windows.Forms.TextBox()
        Me.label13 = New System.Windows.Forms.Label()
        Me.textBoxAirTemperature = New System.Windows.Forms.TextBox()
        Me.label14 = New System.Windows.Forms.Label()
        Me.textBoxAltitude = New System.Windows.Forms.TextBox()
        Me.textBoxAirDensity = New System.Windows.Forms.TextBox()
        Me.comboBoxMounting = New System.Windows.Forms.ComboBox()
        Me.comboBoxOption = New System.Windows.Forms.ComboBox()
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
        Me.groupBox6.SuspendLayout()
        Me.groupBox5.SuspendLayout()
        Me.groupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'richTextBoxOutputData
        '
        Me.richTextBoxOutputData.Location = New System.Drawing.Point(698, 53)
        Me.richTextBoxOutputData.Name = "richTextBoxOutputData"
        Me.richTextBoxOutputData.Size = New System.Drawing.Size(378, 190)
        Me.richTextBoxOutputData.TabIndex = 90
        Me.richTextBoxOutputData.Text = ""
        Me.richTextBoxOutputData.Visible = False
        '
        'buttonShowOutputData
        '
        Me.buttonShowOutputData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonShowOutputData.Location = New System.Drawing.Point(698, 12)
        Me.buttonShowOutputData.Name = "buttonShowOutputData"
        Me.buttonShowOutputData.Size = New System.Drawing.Size(110, 35)
        Me.buttonShowOutputData.TabIndex = 89
        Me.buttonShowOutputData.Text = "Show Output Data"
        Me.buttonShowOutputData.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.groupBox6)
        Me.groupBox1.Controls.Add(Me.groupBox5)
        Me.groupBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.groupBox1.Location = New System.Drawing.Point(398, 249)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(613, 418)
        Me.groupBox1.TabIndex = 88
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Output - Get Calculation Fanmotor"
        '
        'groupBox6
        '
        Me.groupBox6.Controls.Add(Me.label75)
        Me.groupBox6.Controls.Add(Me.label74)
        Me.groupBox6.Controls.Add(Me.textBox30)
        Me.groupBox6.Controls.Add(Me.textBox31)
        Me.groupBox6.Controls.Add(Me.label39)
        Me.groupBox6.Controls.Add(Me.label40)
        Me.groupBox6.Controls.Add(Me.textBox29)
        Me.groupBox6.Controls.Add(Me.textBox28)
        Me.groupBox6.Controls.Add(Me.textBox27)
        Me.groupBox6.Controls.Add(Me.label17)
        Me.groupBox6.Controls.Add(Me.textBox26)
        Me.groupBox6.Controls.Add(Me.label18)
        Me.groupBox6.Controls.Add(Me.textBox25)
        Me.groupBox6.Controls.Add(Me.label19)
        Me.groupBox6.Controls.Add(Me.textBox24)
        Me.groupBox6.Controls.Add(Me.label20)
        Me.groupBox6.Controls.Add(Me.textBox23)
        Me.groupBox6.Controls.Add(Me.label21)
        Me.groupBox6.Controls.Add(Me.textBox22)
        Me.groupBox6.Controls.Add(Me.label22)
        Me.groupBox6.Controls.Add(Me.textBox21)
        Me.groupBox6.Controls.Add(Me.label23)
        Me.groupBox6.Controls.Add(Me.textBox20)
        Me.groupBox6.Controls.Add(Me.label24)
        Me.groupBox6.Controls.Add(Me.textBox19)
        Me.groupBox6.Controls.Add(Me.label25)
        Me.groupBox6.Controls.Add(Me.textBox42)
        Me.groupBox6.Controls.Add(Me.textBox41)
        Me.groupBox6.Controls.Add(Me.textBox18)
        Me.groupBox6.Controls.Add(Me.label16)
        Me.groupBox6.Controls.Add(Me.textBox17)
        Me.groupBox6.Controls.Add(Me.textBox40)
        Me.groupBox6.Controls.Add(Me.textBox16)
        Me.groupBox6.Controls.Add(Me.textBox15)
        Me.groupBox6.Controls.Add(Me.textBox13)
        Me.groupBox6.Controls.Add(Me.textBox14)
        Me.groupBox6.Location = New System.Drawing.Point(3, 16)
        Me.groupBox6.Name = "groupBox6"
        Me.groupBox6.Size = New System.Drawing.Size(218, 398)
        Me.groupBox6.TabIndex = 113
        Me.groupBox6.TabStop = False
        Me.groupBox6.Text = "Octave band at operating point"
        '
        'label75
        '
        Me.label75.AutoSize = True
        Me.label75.Location = New System.Drawing.Point(13, 28)
        Me.label75.Name = "label75"
        Me.label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label75.Size = New System.Drawing.Size(66, 13)
        Me.label75.TabIndex = 122
        Me.label75.Text = "Lw(A,in+out)"
        '
        'label74
        '
        Me.label74.AutoSize = True
        Me.label74.Location = New System.Drawing.Point(16, 77)
        Me.label74.Name = "label74"
        Me.label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label74.Size = New System.Drawing.Size(37, 13)
        Me.label74.TabIndex = 121
        Me.label74.Text = "Lw (A)"
        '
        'textBox30
        '
        Me.textBox30.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox30.Location = New System.Drawing.Point(144, 256)
        Me.textBox30.Name = "textBox30"
        Me.textBox30.ReadOnly = True
        Me.textBox30.Size = New System.Drawing.Size(56, 20)
        Me.textBox30.TabIndex = 56
        '
        'textBox31
        '
        Me.textBox31.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox31.Location = New System.Drawing.Point(144, 282)
        Me.textBox31.Name = "textBox31"
        Me.textBox31.ReadOnly = True
        Me.textBox31.Size = New System.Drawing.Size(56, 20)
        Me.textBox31.TabIndex = 58
        '
        'label39
        '
        Me.label39.AutoSize = True
        Me.label39.Location = New System.Drawing.Point(56, 58)
        Me.label39.Name = "label39"
        Me.label39.Size = New System.Drawing.Size(70, 13)
        Me.label39.TabIndex = 118
        Me.label39.Text = "Lw(A,out)/dB"
        '
        'label40
        '
        Me.label40.AutoSize = True
        Me.label40.Location = New System.Drawing.Point(141, 58)
        Me.label40.Name = "label40"
        Me.label40.Size = New System.Drawing.Size(63, 13)
        Me.label40.TabIndex = 119
        Me.label40.Text = "Lw(A,in)/dB"
        '
        'textBox29
        '
        Me.textBox29.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox29.Location = New System.Drawing.Point(144, 230)
        Me.textBox29.Name = "textBox29"
        Me.textBox29.ReadOnly = True
        Me.textBox29.Size = New System.Drawing.Size(56, 20)
        Me.textBox29.TabIndex = 106
        '
        'textBox28
        '
        Me.textBox28.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox28.Location = New System.Drawing.Point(144, 204)
        Me.textBox28.Name = "textBox28"
        Me.textBox28.ReadOnly = True
        Me.textBox28.Size = New System.Drawing.Size(56, 20)
        Me.textBox28.TabIndex = 105
        '
        'textBox27
        '
        Me.textBox27.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox27.Location = New System.Drawing.Point(144, 178)
        Me.textBox27.Name = "textBox27"
        Me.textBox27.ReadOnly = True
        Me.textBox27.Size = New System.Drawing.Size(56, 20)
        Me.textBox27.TabIndex = 17
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Location = New System.Drawing.Point(6, 348)
        Me.label17.Name = "label17"
        Me.label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label17.Size = New System.Drawing.Size(73, 13)
        Me.label17.TabIndex = 104
        Me.label17.Text = "LwA(A,in+out)"
        '
        'textBox26
        '
        Me.textBox26.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox26.Location = New System.Drawing.Point(144, 152)
        Me.textBox26.Name = "textBox26"
        Me.textBox26.ReadOnly = True
        Me.textBox26.Size = New System.Drawing.Size(56, 20)
        Me.textBox26.TabIndex = 16
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.Location = New System.Drawing.Point(6, 311)
        Me.label18.Name = "label18"
        Me.label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label18.Size = New System.Drawing.Size(41, 13)
        Me.label18.TabIndex = 103
        Me.label18.Text = "LwA(A)"
        '
        'textBox25
        '
        Me.textBox25.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox25.Location = New System.Drawing.Point(144, 126)
        Me.textBox25.Name = "textBox25"
        Me.textBox25.ReadOnly = True
        Me.textBox25.Size = New System.Drawing.Size(56, 20)
        Me.textBox25.TabIndex = 15
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Location = New System.Drawing.Point(6, 285)
        Me.label19.Name = "label19"
        Me.label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label19.Size = New System.Drawing.Size(47, 13)
        Me.label19.TabIndex = 102
        Me.label19.Text = "8000 Hz"
        '
        'textBox24
        '
        Me.textBox24.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox24.Location = New System.Drawing.Point(144, 100)
        Me.textBox24.Name = "textBox24"
        Me.textBox24.ReadOnly = True
        Me.textBox24.Size = New System.Drawing.Size(56, 20)
        Me.textBox24.TabIndex = 14
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Location = New System.Drawing.Point(6, 259)
        Me.label20.Name = "label20"
        Me.label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label20.Size = New System.Drawing.Size(47, 13)
        Me.label20.TabIndex = 101
        Me.label20.Text = "4000 Hz"
        '
        'textBox23
        '
        Me.textBox23.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox23.Location = New System.Drawing.Point(59, 282)
        Me.textBox23.Name = "textBox23"
        Me.textBox23.ReadOnly = True
        Me.textBox23.Size = New System.Drawing.Size(56, 20)
        Me.textBox23.TabIndex = 13
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Location = New System.Drawing.Point(6, 233)
        Me.label21.Name = "label21"
        Me.label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label21.Size = New System.Drawing.Size(47, 13)
        Me.label21.TabIndex = 100
        Me.label21.Text = "2000 Hz"
        '
        'textBox22
        '
        Me.textBox22.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox22.Location = New System.Drawing.Point(59, 256)
        Me.textBox22.Name = "textBox22"
        Me.textBox22.ReadOnly = True
        Me.textBox22.Size = New System.Drawing.Size(56, 20)
        Me.textBox22.TabIndex = 12
        '
        'label22
        '
        Me.label22.AutoSize = True
        Me.label22.Location = New System.Drawing.Point(6, 207)
        Me.label22.Name = "label22"
        Me.label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label22.Size = New System.Drawing.Size(47, 13)
        Me.label22.TabIndex = 99
        Me.label22.Text = "1000 Hz"
        '
        'textBox21
        '
        Me.textBox21.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox21.Location = New System.Drawing.Point(59, 230)
        Me.textBox21.Name = "textBox21"
        Me.textBox21.ReadOnly = True
        Me.textBox21.Size = New System.Drawing.Size(56, 20)
        Me.textBox21.TabIndex = 11
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.Location = New System.Drawing.Point(12, 181)
        Me.label23.Name = "label23"
        Me.label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label23.Size = New System.Drawing.Size(41, 13)
        Me.label23.TabIndex = 98
        Me.label23.Text = "500 Hz"
        '
        'textBox20
        '
        Me.textBox20.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox20.Location = New System.Drawing.Point(59, 204)
        Me.textBox20.Name = "textBox20"
        Me.textBox20.ReadOnly = True
        Me.textBox20.Size = New System.Drawing.Size(56, 20)
        Me.textBox20.TabIndex = 10
        '
        'label24
        '
        Me.label24.AutoSize = True
        Me.label24.Location = New System.Drawing.Point(12, 155)
        Me.label24.Name = "label24"
        Me.label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label24.Size = New System.Drawing.Size(41, 13)
        Me.label24.TabIndex = 97
        Me.label24.Text = "250 Hz"
        '
        'textBox19
        '
        Me.textBox19.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox19.Location = New System.Drawing.Point(59, 178)
        Me.textBox19.Name = "textBox19"
        Me.textBox19.ReadOnly = True
        Me.textBox19.Size = New System.Drawing.Size(56, 20)
        Me.textBox19.TabIndex = 9
        '
        'label25
        '
        Me.label25.AutoSize = True
        Me.label25.Location = New System.Drawing.Point(12, 129)
        Me.label25.Name = "label25"
        Me.label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label25.Size = New System.Drawing.Size(41, 13)
        Me.label25.TabIndex = 96
        Me.label25.Text = "125 Hz"
        '
        'textBox42
        '
        Me.textBox42.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox42.Location = New System.Drawing.Point(144, 308)
        Me.textBox42.Name = "textBox42"
        Me.textBox42.ReadOnly = True
        Me.textBox42.Size = New System.Drawing.Size(56, 20)
        Me.textBox42.TabIndex = 98
        '
        'textBox41
        '
        Me.textBox41.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox41.Location = New System.Drawing.Point(59, 308)
        Me.textBox41.Name = "textBox41"
        Me.textBox41.ReadOnly = True
        Me.textBox41.Size = New System.Drawing.Size(56, 20)
        Me.textBox41.TabIndex = 84
        '
        'textBox18
        '
        Me.textBox18.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox18.Location = New System.Drawing.Point(59, 152)
        Me.textBox18.Name = "textBox18"
        Me.textBox18.ReadOnly = True
        Me.textBox18.Size = New System.Drawing.Size(56, 20)
        Me.textBox18.TabIndex = 8
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Location = New System.Drawing.Point(9, 103)
        Me.label16.Name = "label16"
        Me.label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label16.Size = New System.Drawing.Size(44, 13)
        Me.label16.TabIndex = 95
        Me.label16.Text = "62.5 Hz"
        '
        'textBox17
        '
        Me.textBox17.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox17.Location = New System.Drawing.Point(59, 126)
        Me.textBox17.Name = "textBox17"
        Me.textBox17.ReadOnly = True
        Me.textBox17.Size = New System.Drawing.Size(56, 20)
        Me.textBox17.TabIndex = 7
        '
        'textBox40
        '
        Me.textBox40.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox40.Location = New System.Drawing.Point(85, 345)
        Me.textBox40.Name = "textBox40"
        Me.textBox40.ReadOnly = True
        Me.textBox40.Size = New System.Drawing.Size(79, 20)
        Me.textBox40.TabIndex = 86
        '
        'textBox16
        '
        Me.textBox16.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox16.Location = New System.Drawing.Point(59, 100)
        Me.textBox16.Name = "textBox16"
        Me.textBox16.ReadOnly = True
        Me.textBox16.Size = New System.Drawing.Size(56, 20)
        Me.textBox16.TabIndex = 6
        '
        'textBox15
        '
        Me.textBox15.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox15.Location = New System.Drawing.Point(144, 74)
        Me.textBox15.Name = "textBox15"
        Me.textBox15.ReadOnly = True
        Me.textBox15.Size = New System.Drawing.Size(56, 20)
        Me.textBox15.TabIndex = 5
        '
        'textBox13
        '
        Me.textBox13.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox13.Location = New System.Drawing.Point(85, 25)
        Me.textBox13.Name = "textBox13"
        Me.textBox13.ReadOnly = True
        Me.textBox13.Size = New System.Drawing.Size(79, 20)
        Me.textBox13.TabIndex = 3
        '
        'textBox14
        '
        Me.textBox14.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox14.Location = New System.Drawing.Point(59, 74)
        Me.textBox14.Name = "textBox14"
        Me.textBox14.ReadOnly = True
        Me.textBox14.Size = New System.Drawing.Size(56, 20)
        Me.textBox14.TabIndex = 4
        '
        'groupBox5
        '
        Me.groupBox5.Controls.Add(Me.label42)
        Me.groupBox5.Controls.Add(Me.label61)
        Me.groupBox5.Controls.Add(Me.textBox0)
        Me.groupBox5.Controls.Add(Me.label60)
        Me.groupBox5.Controls.Add(Me.label43)
        Me.groupBox5.Controls.Add(Me.textBox32)
        Me.groupBox5.Controls.Add(Me.label59)
        Me.groupBox5.Controls.Add(Me.label44)
        Me.groupBox5.Controls.Add(Me.textBox2)
        Me.groupBox5.Controls.Add(Me.textBox35)
        Me.groupBox5.Controls.Add(Me.textBox3)
        Me.groupBox5.Controls.Add(Me.label58)
        Me.groupBox5.Controls.Add(Me.label47)
        Me.groupBox5.Controls.Add(Me.textBox4)
        Me.groupBox5.Controls.Add(Me.textBox34)
        Me.groupBox5.Controls.Add(Me.textBox5)
        Me.groupBox5.Controls.Add(Me.label57)
        Me.groupBox5.Controls.Add(Me.label46)
        Me.groupBox5.Controls.Add(Me.textBox6)
        Me.groupBox5.Controls.Add(Me.textBox33)
        Me.groupBox5.Controls.Add(Me.textBox11)
        Me.groupBox5.Controls.Add(Me.textBox7)
        Me.groupBox5.Controls.Add(Me.textBox12)
        Me.groupBox5.Controls.Add(Me.label56)
        Me.groupBox5.Controls.Add(Me.label45)
        Me.groupBox5.Controls.Add(Me.textBox8)
        Me.groupBox5.Controls.Add(Me.textBox9)
        Me.groupBox5.Controls.Add(Me.label54)
        Me.groupBox5.Controls.Add(Me.label53)
        Me.groupBox5.Controls.Add(Me.textBox10)
        Me.groupBox5.Controls.Add(Me.label55)
        Me.groupBox5.Controls.Add(Me.label52)
        Me.groupBox5.Controls.Add(Me.textBox39)
        Me.groupBox5.Controls.Add(Me.label48)
        Me.groupBox5.Controls.Add(Me.label51)
        Me.groupBox5.Controls.Add(Me.textBox36)
        Me.groupBox5.Controls.Add(Me.textBox38)
        Me.groupBox5.Controls.Add(Me.label49)
        Me.groupBox5.Controls.Add(Me.label50)
        Me.groupBox5.Controls.Add(Me.textBox37)
        Me.groupBox5.Location = New System.Drawing.Point(227, 16)
        Me.groupBox5.Name = "groupBox5"
        Me.groupBox5.Size = New System.Drawing.Size(382, 398)
        Me.groupBox5.TabIndex = 112
        Me.groupBox5.TabStop = False
        Me.groupBox5.Text = "Fan and motor data at operating point"
        '
        'label42
        '
        Me.label42.AutoSize = True
        Me.label42.Location = New System.Drawing.Point(6, 29)
        Me.label42.Name = "label42"
        Me.label42.Size = New System.Drawing.Size(76, 13)
        Me.label42.TabIndex = 57
        Me.label42.Text = "Speed / 1/min"
        '
        'label61
        '
        Me.label61.Location = New System.Drawing.Point(204, 279)
        Me.label61.Name = "label61"
        Me.label61.Size = New System.Drawing.Size(80, 20)
        Me.label61.TabIndex = 111
        Me.label61.Text = "Return value"
        '
        'textBox0
        '
        Me.textBox0.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox0.Location = New System.Drawing.Point(314, 276)
        Me.textBox0.Name = "textBox0"
        Me.textBox0.ReadOnly = True
        Me.textBox0.Size = New System.Drawing.Size(56, 20)
        Me.textBox0.TabIndex = 110
        '
        'label60
        '
        Me.label60.Location = New System.Drawing.Point(204, 214)
        Me.label60.Name = "label60"
        Me.label60.Size = New System.Drawing.Size(104, 39)
        Me.label60.TabIndex = 109
        Me.label60.Text = "Minimum separation distance between fan and housing wall"
        '
        'label43
        '
        Me.label43.AutoSize = True
        Me.label43.Location = New System.Drawing.Point(6, 55)
        Me.label43.Name = "label43"
        Me.label43.Size = New System.Drawing.Size(41, 13)
        Me.label43.TabIndex = 59
        Me.label43.Text = "η e / %"
        '
        'textBox32
        '
        Me.textBox32.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox32.Location = New System.Drawing.Point(109, 312)
        Me.textBox32.Name = "textBox32"
        Me.textBox32.ReadOnly = True
        Me.textBox32.Size = New System.Drawing.Size(56, 20)
        Me.textBox32.TabIndex = 76
        '
        'label59
        '
        Me.label59.Location = New System.Drawing.Point(204, 188)
        Me.label59.Name = "label59"
        Me.label59.Size = New System.Drawing.Size(104, 17)
        Me.label59.TabIndex = 107
        Me.label59.Text = "Control voltage / V"
        '
        'label44
        '
        Me.label44.AutoSize = True
        Me.label44.Location = New System.Drawing.Point(6, 81)
        Me.label44.Name = "label44"
        Me.label44.Size = New System.Drawing.Size(46, 13)
        Me.label44.TabIndex = 77
        Me.label44.Text = "η se / %"
        '
        'textBox2
        '
        Me.textBox2.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox2.Location = New System.Drawing.Point(109, 26)
        Me.textBox2.Name = "textBox2"
        Me.textBox2.ReadOnly = True
        Me.textBox2.Size = New System.Drawing.Size(56, 20)
        Me.textBox2.TabIndex = 1
        '
        'textBox35
        '
        Me.textBox35.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox35.Location = New System.Drawing.Point(314, 26)
        Me.textBox35.Name = "textBox35"
        Me.textBox35.ReadOnly = True
        Me.textBox35.Size = New System.Drawing.Size(56, 20)
        Me.textBox35.TabIndex = 78
        '
        'textBox3
        '
        Me.textBox3.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox3.Location = New System.Drawing.Point(109, 52)
        Me.textBox3.Name = "textBox3"
        Me.textBox3.ReadOnly = True
        Me.textBox3.Size = New System.Drawing.Size(56, 20)
        Me.textBox3.TabIndex = 2
        '
        'label58
        '
        Me.label58.Location = New System.Drawing.Point(204, 162)
        Me.label58.Name = "label58"
        Me.label58.Size = New System.Drawing.Size(80, 27)
        Me.label58.TabIndex = 105
        Me.label58.Text = "Pe FW / kW"
        '
        'label47
        '
        Me.label47.AutoSize = True
        Me.label47.Location = New System.Drawing.Point(6, 159)
        Me.label47.Name = "label47"
        Me.label47.Size = New System.Drawing.Size(45, 13)
        Me.label47.TabIndex = 79
        Me.label47.Text = "psf / Pa"
        '
        'textBox4
        '
        Me.textBox4.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox4.Location = New System.Drawing.Point(109, 78)
        Me.textBox4.Name = "textBox4"
        Me.textBox4.ReadOnly = True
        Me.textBox4.Size = New System.Drawing.Size(56, 20)
        Me.textBox4.TabIndex = 3
        '
        'textBox34
        '
        Me.textBox34.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox34.Location = New System.Drawing.Point(109, 364)
        Me.textBox34.Name = "textBox34"
        Me.textBox34.ReadOnly = True
        Me.textBox34.Size = New System.Drawing.Size(56, 20)
        Me.textBox34.TabIndex = 80
        '
        'textBox5
        '
        Me.textBox5.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox5.Location = New System.Drawing.Point(109, 104)
        Me.textBox5.Name = "textBox5"
        Me.textBox5.ReadOnly = True
        Me.textBox5.Size = New System.Drawing.Size(56, 20)
        Me.textBox5.TabIndex = 4
        '
        'label57
        '
        Me.label57.Location = New System.Drawing.Point(204, 82)
        Me.label57.Name = "label57"
        Me.label57.Size = New System.Drawing.Size(104, 53)
        Me.label57.TabIndex = 103
        Me.label57.Text = "Max. permissable operating frequency of frequency converter / Hz"
        '
        'label46
        '
        Me.label46.AutoSize = True
        Me.label46.Location = New System.Drawing.Point(6, 133)
        Me.label46.Name = "label46"
        Me.label46.Size = New System.Drawing.Size(61, 13)
        Me.label46.TabIndex = 81
        Me.label46.Text = "Speed step"
        '
        'textBox6
        '
        Me.textBox6.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox6.Location = New System.Drawing.Point(109, 130)
        Me.textBox6.Name = "textBox6"
        Me.textBox6.ReadOnly = True
        Me.textBox6.Size = New System.Drawing.Size(56, 20)
        Me.textBox6.TabIndex = 5
        '
        'textBox33
        '
        Me.textBox33.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox33.Location = New System.Drawing.Point(109, 338)
        Me.textBox33.Name = "textBox33"
        Me.textBox33.ReadOnly = True
        Me.textBox33.Size = New System.Drawing.Size(56, 20)
        Me.textBox33.TabIndex = 82
        '
        'textBox11
        '
        Me.textBox11.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox11.Location = New System.Drawing.Point(109, 260)
        Me.textBox11.Name = "textBox11"
        Me.textBox11.ReadOnly = True
        Me.textBox11.Size = New System.Drawing.Size(56, 20)
        Me.textBox11.TabIndex = 1
        '
        'textBox7
        '
        Me.textBox7.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox7.Location = New System.Drawing.Point(109, 156)
        Me.textBox7.Name = "textBox7"
        Me.textBox7.ReadOnly = True
        Me.textBox7.Size = New System.Drawing.Size(56, 20)
        Me.textBox7.TabIndex = 6
        '
        'textBox12
        '
        Me.textBox12.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox12.Location = New System.Drawing.Point(109, 286)
        Me.textBox12.Name = "textBox12"
        Me.textBox12.ReadOnly = True
        Me.textBox12.Size = New System.Drawing.Size(56, 20)
        Me.textBox12.TabIndex = 2
        '
        'label56
        '
        Me.label56.Location = New System.Drawing.Point(204, 29)
        Me.label56.Name = "label56"
        Me.label56.Size = New System.Drawing.Size(104, 53)
        Me.label56.TabIndex = 101
        Me.label56.Text = "Operating frequency of frequency converter / Hz"
        '
        'label45
        '
        Me.label45.AutoSize = True
        Me.label45.Location = New System.Drawing.Point(6, 107)
        Me.label45.Name = "label45"
        Me.label45.Size = New System.Drawing.Size(41, 13)
        Me.label45.TabIndex = 83
        Me.label45.Text = "η o / %"
        '
        'textBox8
        '
        Me.textBox8.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox8.Location = New System.Drawing.Point(109, 182)
        Me.textBox8.Name = "textBox8"
        Me.textBox8.ReadOnly = True
        Me.textBox8.Size = New System.Drawing.Size(56, 20)
        Me.textBox8.TabIndex = 7
        '
        'textBox9
        '
        Me.textBox9.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox9.Location = New System.Drawing.Point(109, 208)
        Me.textBox9.Name = "textBox9"
        Me.textBox9.ReadOnly = True
        Me.textBox9.Size = New System.Drawing.Size(56, 20)
        Me.textBox9.TabIndex = 8
        '
        'label54
        '
        Me.label54.AutoSize = True
        Me.label54.Location = New System.Drawing.Point(6, 341)
        Me.label54.Name = "label54"
        Me.label54.Size = New System.Drawing.Size(80, 13)
        Me.label54.TabIndex = 99
        Me.label54.Text = "Po (shaft) / kW"
        '
        'label53
        '
        Me.label53.AutoSize = True
        Me.label53.Location = New System.Drawing.Point(6, 315)
        Me.label53.Name = "label53"
        Me.label53.Size = New System.Drawing.Size(43, 13)
        Me.label53.TabIndex = 85
        Me.label53.Text = "η sr / %"
        '
        'textBox10
        '
        Me.textBox10.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox10.Location = New System.Drawing.Point(109, 234)
        Me.textBox10.Name = "textBox10"
        Me.textBox10.ReadOnly = True
        Me.textBox10.Size = New System.Drawing.Size(56, 20)
        Me.textBox10.TabIndex = 9
        '
        'label55
        '
        Me.label55.AutoSize = True
        Me.label55.Location = New System.Drawing.Point(6, 367)
        Me.label55.Name = "label55"
        Me.label55.Size = New System.Drawing.Size(92, 13)
        Me.label55.TabIndex = 97
        Me.label55.Text = "p inlet nozzle / Pa"
        '
        'label52
        '
        Me.label52.AutoSize = True
        Me.label52.Location = New System.Drawing.Point(6, 289)
        Me.label52.Name = "label52"
        Me.label52.Size = New System.Drawing.Size(81, 13)
        Me.label52.TabIndex = 87
        Me.label52.Text = "Starting time / s"
        '
        'textBox39
        '
        Me.textBox39.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox39.Location = New System.Drawing.Point(314, 211)
        Me.textBox39.Name = "textBox39"
        Me.textBox39.ReadOnly = True
        Me.textBox39.Size = New System.Drawing.Size(56, 20)
        Me.textBox39.TabIndex = 88
        '
        'label48
        '
        Me.label48.AutoSize = True
        Me.label48.Location = New System.Drawing.Point(6, 185)
        Me.label48.Name = "label48"
        Me.label48.Size = New System.Drawing.Size(40, 13)
        Me.label48.TabIndex = 95
        Me.label48.Text = "pf / Pa"
        '
        'label51
        '
        Me.label51.AutoSize = True
        Me.label51.Location = New System.Drawing.Point(6, 263)
        Me.label51.Name = "label51"
        Me.label51.Size = New System.Drawing.Size(97, 13)
        Me.label51.TabIndex = 89
        Me.label51.Text = "Starting current / A"
        '
        'textBox36
        '
        Me.textBox36.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox36.Location = New System.Drawing.Point(314, 78)
        Me.textBox36.Name = "textBox36"
        Me.textBox36.ReadOnly = True
        Me.textBox36.Size = New System.Drawing.Size(56, 20)
        Me.textBox36.TabIndex = 94
        '
        'textBox38
        '
        Me.textBox38.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox38.Location = New System.Drawing.Point(314, 185)
        Me.textBox38.Name = "textBox38"
        Me.textBox38.ReadOnly = True
        Me.textBox38.Size = New System.Drawing.Size(56, 20)
        Me.textBox38.TabIndex = 90
        '
        'label49
        '
        Me.label49.AutoSize = True
        Me.label49.Location = New System.Drawing.Point(6, 211)
        Me.label49.Name = "label49"
        Me.label49.Size = New System.Drawing.Size(48, 13)
        Me.label49.TabIndex = 93
        Me.label49.Text = "Pe / kW"
        '
        'label50
        '
        Me.label50.AutoSize = True
        Me.label50.Location = New System.Drawing.Point(6, 237)
        Me.label50.Name = "label50"
        Me.label50.Size = New System.Drawing.Size(28, 13)
        Me.label50.TabIndex = 91
        Me.label50.Text = "I / A"
        '
        'textBox37
        '
        Me.textBox37.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox37.Location = New System.Drawing.Point(314, 159)
        Me.textBox37.Name = "textBox37"
        Me.textBox37.ReadOnly = True
        Me.textBox37.Size = New System.Drawing.Size(56, 20)
        Me.textBox37.TabIndex = 92
        '
        'groupBox4
        '
        Me.groupBox4.Controls.Add(Me.buttonGetCalculationFanmotor)
        Me.groupBox4.Controls.Add(Me.label73)
        Me.groupBox4.Controls.Add(Me.label72)
        Me.groupBox4.Controls.Add(Me.textBoxSupplyVoltage)
        Me.groupBox4.Controls.Add(Me.label71)
        Me.groupBox4.Controls.Add(Me.label70)
        Me.groupBox4.Controls.Add(Me.textBoxErrCodeFanmotor)
        Me.groupBox4.Controls.Add(Me.label10)
        Me.groupBox4.Controls.Add(Me.textBoxSeperationDistance)
        Me.groupBox4.Controls.Add(Me.textBoxIdNo)
        Me.groupBox4.Controls.Add(Me.label69)
        Me.groupBox4.Controls.Add(Me.label68)
        Me.groupBox4.Controls.Add(Me.label15)
        Me.groupBox4.Controls.Add(Me.label67)
        Me.groupBox4.Controls.Add(Me.label66)
        Me.groupBox4.Controls.Add(Me.label65)
        Me.groupBox4.Controls.Add(Me.label64)
        Me.groupBox4.Controls.Add(Me.label63)
        Me.groupBox4.Controls.Add(Me.label62)
        Me.groupBox4.Controls.Add(Me.textBoxPressureDifferenceTotal)
        Me.groupBox4.Controls.Add(Me.label7)
        Me.groupBox4.Controls.Add(Me.label8)
        Me.groupBox4.Controls.Add(Me.label26)
        Me.groupBox4.Controls.Add(Me.label9)
        Me.groupBox4.Controls.Add(Me.textBoxSpeedStep)
        Me.groupBox4.Controls.Add(Me.label11)
        Me.groupBox4.Controls.Add(Me.textBoxAirVolume)
        Me.groupBox4.Controls.Add(Me.label12)
        Me.groupBox4.Controls.Add(Me.textBoxPressureDifferenceStatic)
        Me.groupBox4.Controls.Add(Me.label13)
        Me.groupBox4.Controls.Add(Me.textBoxAirTemperature)
        Me.groupBox4.Controls.Add(Me.label14)
        Me.groupBox4.Controls.Add(Me.textBoxAltitude)
        Me.groupBox4.Controls.Add(Me.textBoxAirDensity)
        Me.groupBox4.Controls.Add(Me.comboBoxMounting)
        Me.groupBox4.Controls.Add(Me.comboBoxOption)
        Me.groupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.groupBox4.Location = New System.Drawing.Point(78, 249)
        Me.groupBox4.Name = "groupBox4"
        Me.groupBox4.Size = New System.Drawing.Size(293, 418)
        Me.groupBox4.TabIndex = 87
        Me.groupBox4.TabStop = False
        Me.groupBox4.Text = "Input - Get Caltulation Fanmotor"
        '
        'buttonGetCalculationFanmotor
        '
        Me.buttonGetCalculationFanmotor.Location = New System.Drawing.Point(6, 19)
        Me.buttonGetCalculationFanmotor.Name = "buttonGetCalculationFanmotor"
        Me.buttonGetCalculationFanmotor.Size = New System.Drawing.Size(124, 40)
        Me.buttonGetCalculationFanmotor.TabIndex = 29
        Me.buttonGetCalculationFanmotor.Text = "Get Calculation Fanmotor"
        Me.buttonGetCalculationFanmotor.UseVisualStyleBackColor = True
        '
        'label73
        '
        Me.label73.AutoSize = True
        Me.label73.Location = New System.Drawing.Point(239, 390)
        Me.label73.Name = "label73"
        Me.label73.Size = New System.Drawing.Size(22, 13)
        Me.label73.TabIndex = 70
        Me.label73.Text = "/ V"
        '
        'label72
        '
        Me.label72.AutoSize = True
        Me.label72.Location = New System.Drawing.Point(6, 390)
        Me.label72.Name = "label72"
        Me.label72.Size = New System.Drawing.Size(80, 13)
        Me.label72.TabIndex = 69
        Me.label72.Text = "Supply voltage:"
        '
        'textBoxSupplyVoltage
        '
        Me.textBoxSupplyVoltage.Location = New System.Drawing.Point(184, 387)
        Me.textBoxSupplyVoltage.Name = "textBoxSupplyVoltage"
        Me.textBoxSupplyVoltage.ReadOnly = True
        Me.textBoxSupplyVoltage.Size = New System.Drawing.Size(49, 20)
        Me.textBoxSupplyVoltage.TabIndex = 68
        '
        'label71
        '
        Me.label71.AutoSize = True
        Me.label71.Location = New System.Drawing.Point(239, 339)
        Me.label71.Name = "label71"
        Me.label71.Size = New System.Drawing.Size(31, 13)
        Me.label71.TabIndex = 67
        Me.label71.Text = "/ mm"
        '
        'label70
        '
        Me.label70.Location = New System.Drawing.Point(6, 339)
        Me.label70.Name = "label70"
        Me.label70.Size = New System.Drawing.Size(159, 43)
        Me.label70.TabIndex = 66
        Me.label70.Text = "Minimum separation distance between left right outside diameter and housing:"
        '
        'textBoxErrCodeFanmotor
        '
        Me.textBoxErrCodeFanmotor.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBoxErrCodeFanmotor.Location = New System.Drawing.Point(216, 30)
        Me.textBoxErrCodeFanmotor.Name = "textBoxErrCodeFanmotor"
        Me.textBoxErrCodeFanmotor.ReadOnly = True
        Me.textBoxErrCodeFanmotor.Size = New System.Drawing.Size(49, 20)
        Me.textBoxErrCodeFanmotor.TabIndex = 43
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(6, 77)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(61, 13)
        Me.label10.TabIndex = 37
        Me.label10.Text = "Product ID:"
        '
        'textBoxSeperationDistance
        '
        Me.textBoxSeperationDistance.Location = New System.Drawing.Point(184, 336)
        Me.textBoxSeperationDistance.Name = "textBoxSeperationDistance"
        Me.textBoxSeperationDistance.ReadOnly = True
        Me.textBoxSeperationDistance.Size = New System.Drawing.Size(49, 20)
        Me.textBoxSeperationDistance.TabIndex = 65
        '
        'textBoxIdNo
        '
        Me.textBoxIdNo.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBoxIdNo.Location = New System.Drawing.Point(184, 74)
        Me.textBoxIdNo.Name = "textBoxIdNo"
        Me.textBoxIdNo.ReadOnly = True
        Me.textBoxIdNo.Size = New System.Drawing.Size(49, 20)
        Me.textBoxIdNo.TabIndex = 44
        '
        'label69
        '
        Me.label69.AutoSize = True
        Me.label69.Location = New System.Drawing.Point(239, 313)
        Me.label69.Name = "label69"
        Me.label69.Size = New System.Drawing.Size(28, 13)
        Me.label69.TabIndex = 64
        Me.label69.Text = "/ Pa"
        '
        'label68
        '
        Me.label68.AutoSize = True
        Me.label68.Location = New System.Drawing.Point(239, 287)
        Me.label68.Name = "label68"
        Me.label68.Size = New System.Drawing.Size(28, 13)
        Me.label68.TabIndex = 63
        Me.label68.Text = "/ Pa"
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Location = New System.Drawing.Point(153, 33)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(57, 13)
        Me.label15.TabIndex = 42
        Me.label15.Text = "ErrorCode:"
        '
        'label67
        '
        Me.label67.AutoSize = True
        Me.label67.Location = New System.Drawing.Point(239, 261)
        Me.label67.Name = "label67"
        Me.label67.Size = New System.Drawing.Size(22, 13)
        Me.label67.TabIndex = 62
        Me.label67.Text = "/ V"
        '
        'label66
        '
        Me.label66.AutoSize = True
        Me.label66.Location = New System.Drawing.Point(239, 235)
        Me.label66.Name = "label66"
        Me.label66.Size = New System.Drawing.Size(37, 13)
        Me.label66.TabIndex = 61
        Me.label66.Text = "/ m³/h"
        '
        'label65
        '
        Me.label65.AutoSize = True
        Me.label65.Location = New System.Drawing.Point(239, 209)
        Me.label65.Name = "label65"
        Me.label65.Size = New System.Drawing.Size(23, 13)
        Me.label65.TabIndex = 60
        Me.label65.Text = "/ m"
        '
        'label64
        '
        Me.label64.AutoSize = True
        Me.label64.Location = New System.Drawing.Point(239, 183)
        Me.label64.Name = "label64"
        Me.label64.Size = New System.Drawing.Size(26, 13)
        Me.label64.TabIndex = 59
        Me.label64.Text = "/ °C"
        '
        'label63
        '
        Me.label63.AutoSize = True
        Me.label63.Location = New System.Drawing.Point(239, 157)
        Me.label63.Name = "label63"
        Me.label63.Size = New System.Drawing.Size(43, 13)
        Me.label63.TabIndex = 58
        Me.label63.Text = "/ kg/m³"
        '
        'label62
        '
        Me.label62.AutoSize = True
        Me.label62.Location = New System.Drawing.Point(6, 313)
        Me.label62.Name = "label62"
        Me.label62.Size = New System.Drawing.Size(130, 13)
        Me.label62.TabIndex = 56
        Me.label62.Text = "Pressure difference (total):"
        '
        'textBoxPressureDifferenceTotal
        '
        Me.textBoxPressureDifferenceTotal.Location = New System.Drawing.Point(184, 310)
        Me.textBoxPressureDifferenceTotal.Name = "textBoxPressureDifferenceTotal"
        Me.textBoxPressureDifferenceTotal.Size = New System.Drawing.Size(49, 20)
        Me.textBoxPressureDifferenceTotal.TabIndex = 57
        Me.textBoxPressureDifferenceTotal.Text = "200"
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(6, 235)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(59, 13)
        Me.label7.TabIndex = 34
        Me.label7.Text = "Air volume:"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(6, 287)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(135, 13)
        Me.label8.TabIndex = 35
        Me.label8.Text = "Pressure difference (static):"
        '
        'label26
        '
        Me.label26.AutoSize = True
        Me.label26.Location = New System.Drawing.Point(6, 261)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(64, 13)
        Me.label26.TabIndex = 54
        Me.label26.Text = "Speed step:"
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(6, 103)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(159, 13)
        Me.label9.TabIndex = 36
        Me.label9.Text = "Option: (0=V u. Pfa; 1=V u. Ptot)"
        '
        'textBoxSpeedStep
        '
        Me.textBoxSpeedStep.Location = New System.Drawing.Point(184, 258)
        Me.textBoxSpeedStep.Name = "textBoxSpeedStep"
        Me.textBoxSpeedStep.Size = New System.Drawing.Size(49, 20)
        Me.textBoxSpeedStep.TabIndex = 53
        Me.textBoxSpeedStep.Text = "1"
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(6, 130)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(54, 13)
        Me.label11.TabIndex = 38
        Me.label11.Text = "Mounting:"
        '
        'textBoxAirVolume
        '
        Me.textBoxAirVolume.Location = New System.Drawing.Point(184, 232)
        Me.textBoxAirVolume.Name = "textBoxAirVolume"
        Me.textBoxAirVolume.Size = New System.Drawing.Size(49, 20)
        Me.textBoxAirVolume.TabIndex = 51
        Me.textBoxAirVolume.Text = "500"
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(6, 157)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(58, 13)
        Me.label12.TabIndex = 39
        Me.label12.Text = "Air density:"
        '
        'textBoxPressureDifferenceStatic
        '
        Me.textBoxPressureDifferenceStatic.Location = New System.Drawing.Point(184, 284)
        Me.textBoxPressureDifferenceStatic.Name = "textBoxPressureDifferenceStatic"
        Me.textBoxPressureDifferenceStatic.Size = New System.Drawing.Size(49, 20)
        Me.textBoxPressureDifferenceStatic.TabIndex = 50
        Me.textBoxPressureDifferenceStatic.Text = "200"
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Location = New System.Drawing.Point(6, 209)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(45, 13)
        Me.label13.TabIndex = 40
        Me.label13.Text = "Altitude:"
        '
        'textBoxAirTemperature
        '
        Me.textBoxAirTemperature.Location = New System.Drawing.Point(184, 180)
        Me.textBoxAirTemperature.Name = "textBoxAirTemperature"
        Me.textBoxAirTemperature.Size = New System.Drawing.Size(49, 20)
        Me.textBoxAirTemperature.TabIndex = 49
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Location = New System.Drawing.Point(6, 183)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(81, 13)
        Me.label14.TabIndex = 41
        Me.label14.Text = "Air temperature:"
        '
        'textBoxAltitude
        '
        Me.textBoxAltitude.Location = New System.Drawing.Point(184, 206)
        Me.textBoxAltitude.Name = "textBoxAltitude"
        Me.textBoxAltitude.Size = New System.Drawing.Size(49, 20)
        Me.textBoxAltitude.TabIndex = 48
        Me.textBoxAltitude.Text = "23"
        '
        'textBoxAirDensity
        '
        Me.textBoxAirDensity.Location = New System.Drawing.Point(184, 154)
        Me.textBoxAirDensity.Name = "textBoxAirDensity"
        Me.textBoxAirDensity.Size = New System.Drawing.Size(49, 20)
        Me.textBoxAirDensity.TabIndex = 47
        Me.textBoxAirDensity.Text = "1,15"
        '
        'comboBoxMounting
        '
        Me.comboBoxMounting.FormattingEnabled = True
        Me.comboBoxMounting.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.comboBoxMounting.Location = New System.Drawing.Point(184, 127)
        Me.comboBoxMounting.Name = "comboBoxMounting"
        Me.comboBoxMounting.Size = New System.Drawing.Size(49, 21)
        Me.comboBoxMounting.TabIndex = 46
        Me.comboBoxMounting.Text = "0"
        '
        'comboBoxOption
        '
        Me.comboBoxOption.FormattingEnabled = True
        Me.comboBoxOption.Items.AddRange(New Object() {"0", "1"})
        Me.comboBoxOption.Location = New System.Drawing.Point(184, 100)
        Me.comboBoxOption.Name = "comboBoxOption"
        Me.comboBoxOption.Size = New System.Drawing.Size(49, 21)
        Me.comboBoxOption.TabIndex = 45
        Me.comboBoxOption.Text = "0"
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
        Me.GroupBox3.TabIndex = 86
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
        Me.Label2.Location = New System.Drawing.Point(520, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 85
        Me.Label2.Text = "Status:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(329, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "DLL Error Code:"
        '
        'btn_Set_XML_Path_PC
        '
        Me.btn_Set_XML_Path_PC.Location = New System.Drawing.Point(12, 12)
        Me.btn_Set_XML_Path_PC.Name = "btn_Set_XML_Path_PC"
        Me.btn_Set_XML_Path_PC.Size = New System.Drawing.Size(125, 23)
        Me.btn_Set_XML_Path_PC.TabIndex = 83
        Me.btn_Set_XML_Path_PC.Text = "Set_XML_Path_PC"
        Me.btn_Set_XML_Path_PC.UseVisualStyleBackColor = True
        '
        'TextBox_Status
        '
        Me.TextBox_Status.Location = New System.Drawing.Point(566, 14)
        Me.TextBox_Status.Name = "TextBox_Status"
        Me.TextBox_Status.Size = New System.Drawing.Size(126, 20)
        Me.TextBox_Status.TabIndex = 82
        '
        'TextBox_DLL_Error_Code
        '
        Me.TextBox_DLL_Error_Code.Location = New System.Drawing.Point(414, 14)
        Me.TextBox_DLL_Error_Code.Name = "TextBox_DLL_Error_Code"
        Me.TextBox_DLL_Error_Code.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_DLL_Error_Code.TabIndex = 81
        '
        'TextBox_Pfad
        '
        Me.TextBox_Pfad.Location = New System.Drawing.Point(12, 43)
        Me.TextBox_Pfad.Name = "TextBox_Pfad"
        Me.TextBox_Pfad.Size = New System.Drawing.Size(680, 20)
        Me.TextBox_Pfad.TabIndex = 80
        Me.TextBox_Pfad.Text = "C:\EDM\ps\data\Centrifugal_fans_ECAC_airconditioning_technology"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1081, 671)
        Me.Controls.Add(Me.richTextBoxOutputData)
        Me.Controls.Add(Me.buttonShowOutputData)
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
        Me.Text = "Form1"
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox6.ResumeLayout(False)
        Me.groupBox6.PerformLayout()
        Me.groupBox5.ResumeLayout(False)
        Me.groupBox5.PerformLayout()
        Me.groupBox4.ResumeLayout(False)
        Me.groupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents richTextBoxOutputData As System.Windows.Forms.RichTextBox
    Private WithEvents buttonShowOutputData As System.Windows.Forms.Button
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents groupBox6 As System.Windows.Forms.GroupBox
    Private WithEvents label75 As System.Windows.Forms.Label
    Private WithEvents label74 As System.Windows.Forms.Label
    Private WithEvents textBox30 As System.Windows.Forms.TextBox
    Private WithEvents textBox31 As System.Windows.Forms.TextBox
    Private WithEvents label39 As System.Windows.Forms.Label
    Private WithEvents label40 As System.Windows.Forms.Label
    Private WithEvents textBox29 As System.Windows.Forms.TextBox
    Private WithEvents textBox28 As System.Windows.Forms.TextBox
    Private WithEvents textBox27 As System.Windows.Forms.TextBox
    Private WithEvents label17 As System.Windows.Forms.Label
    Private WithEvents textBox26 As System.Windows.Forms.TextBox
    Private WithEvents label18 As System.Windows.Forms.Label
    Private WithEvents textBox25 As System.Windows.Forms.TextBox
    Private WithEvents label19 As System.Windows.Forms.Label
    Private WithEvents textBox24 As System.Windows.Forms.TextBox
    Private WithEvents label20 As System.Windows.Forms.Label
    Private WithEvents textBox23 As System.Windows.Forms.TextBox
    Private WithEvents label21 As System.Windows.Forms.Label
    Private WithEvents textBox22 As System.Windows.Forms.TextBox
    Private WithEvents label22 As System.Windows.Forms.Label
    Private WithEvents textBox21 As System.Windows.Forms.TextBox
    Private WithEvents label23 As System.Windows.Forms.Label
    Private WithEvents textBox20 As System.Windows.Forms.TextBox
    Private WithEvents label24 As System.Windows.Forms.Label
    Private WithEvents textBox19 As System.Windows.Forms.TextBox
    Private WithEvents label25 As System.Windows.Forms.Label
    Private WithEvents textBox42 As System.Windows.Forms.TextBox
    Private WithEvents textBox41 As System.Windows.Forms.TextBox
    Private WithEvents textBox18 As System.Windows.Forms.TextBox
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents textBox17 As System.Windows.Forms.TextBox
    Private WithEvents textBox40 As System.Windows.Forms.TextBox
    Private WithEvents textBox16 As System.Windows.Forms.TextBox
    Private WithEvents textBox15 As System.Windows.Forms.TextBox
    Private WithEvents textBox13 As System.Windows.Forms.TextBox
    Private WithEvents textBox14 As System.Windows.Forms.TextBox
    Private WithEvents groupBox5 As System.Windows.Forms.GroupBox
    Private WithEvents label42 As System.Windows.Forms.Label
    Private WithEvents label61 As System.Windows.Forms.Label
    Private WithEvents textBox0 As System.Windows.Forms.TextBox
    Private WithEvents label60 As System.Windows.Forms.Label
    Private WithEvents label43 As System.Windows.Forms.Label
    Private WithEvents textBox32 As System.Windows.Forms.TextBox
    Private WithEvents label59 As System.Windows.Forms.Label
    Private WithEvents label44 As System.Windows.Forms.Label
    Private WithEvents textBox2 As System.Windows.Forms.TextBox
    Private WithEvents textBox35 As System.Windows.Forms.TextBox
    Private WithEvents textBox3 As System.Windows.Forms.TextBox
    Private WithEvents label58 As System.Windows.Forms.Label
    Private WithEvents label47 As System.Windows.Forms.Label
    Private WithEvents textBox4 As System.Windows.Forms.TextBox
    Private WithEvents textBox34 As System.Windows.Forms.TextBox
    Private WithEvents textBox5 As System.Windows.Forms.TextBox
    Private WithEvents label57 As System.Windows.Forms.Label
    Private WithEvents label46 As System.Windows.Forms.Label
    Private WithEvents textBox6 As System.Windows.Forms.TextBox
    Private WithEvents textBox33 As System.Windows.Forms.TextBox
    Private WithEvents textBox11 As System.Windows.Forms.TextBox
    Private WithEvents textBox7 As System.Windows.Forms.TextBox
    Private WithEvents textBox12 As System.Windows.Forms.TextBox
    Private WithEvents label56 As System.Windows.Forms.Label
    Private WithEvents label45 As System.Windows.Forms.Label
    Private WithEvents textBox8 As System.Windows.Forms.TextBox
    Private WithEvents textBox9 As System.Windows.Forms.TextBox
    Private WithEvents label54 As System.Windows.Forms.Label
    Private WithEvents label53 As System.Windows.Forms.Label
    Private WithEvents textBox10 As System.Windows.Forms.TextBox
    Private WithEvents label55 As System.Windows.Forms.Label
    Private WithEvents label52 As System.Windows.Forms.Label
    Private WithEvents textBox39 As System.Windows.Forms.TextBox
    Private WithEvents label48 As System.Windows.Forms.Label
    Private WithEvents label51 As System.Windows.Forms.Label
    Private WithEvents textBox36 As System.Windows.Forms.TextBox
    Private WithEvents textBox38 As System.Windows.Forms.TextBox
    Private WithEvents label49 As System.Windows.Forms.Label
    Private WithEvents label50 As System.Windows.Forms.Label
    Private WithEvents textBox37 As System.Windows.Forms.TextBox
    Private WithEvents groupBox4 As System.Windows.Forms.GroupBox
    Private WithEvents buttonGetCalculationFanmotor As System.Windows.Forms.Button
    Private WithEvents label73 As System.Windows.Forms.Label
    Private WithEvents label72 As System.Windows.Forms.Label
    Private WithEvents textBoxSupplyVoltage As System.Windows.Forms.TextBox
    Private WithEvents label71 As System.Windows.Forms.Label
    Private WithEvents label70 As System.Windows.Forms.Label
    Private WithEvents textBoxErrCodeFanmotor As System.Windows.Forms.TextBox
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents textBoxSeperationDistance As System.Windows.Forms.TextBox
    Private WithEvents textBoxIdNo As System.Windows.Forms.TextBox
    Private WithEvents label69 As System.Windows.Forms.Label
    Private WithEvents label68 As System.Windows.Forms.Label
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents label67 As System.Windows.Forms.Label
    Private WithEvents label66 As System.Windows.Forms.Label
    Private WithEvents label65 As System.Windows.Forms.Label
    Private WithEvents label64 As System.Windows.Forms.Label
    Private WithEvents label63 As System.Windows.Forms.Label
    Private WithEvents label62 As System.Windows.Forms.Label
    Private WithEvents textBoxPressureDifferenceTotal As System.Windows.Forms.TextBox
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents label26 As System.Windows.Forms.Label
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents textBoxSpeedStep As System.Windows.Forms.TextBox
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents textBoxAirVolume As System.Windows.Forms.TextBox
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents textBoxPressureDifferenceStatic As System.Windows.Forms.TextBox
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents textBoxAirTemperature As System.Windows.Forms.TextBox
    Private WithEvents label14 As System.Windows.Forms.Label
    Private WithEvents textBoxAltitude As System.Windows.Forms.TextBox
    Private WithEvents textBoxAirDensity As System.Windows.Forms.TextBox
    Private WithEvents comboBoxMounting As System.Windows.Forms.ComboBox
    Private WithEvents comboBoxOption As System.Windows.Forms.ComboBox
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents ButtonGetProductsPC As System.Windows.Forms.Button
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents TextBoxElements As System.Windows.Forms.TextBox
    Private WithEvents ComboBoxType As System.Windows.Forms.ComboBox
    Private WithEvents ComboBoxIdNo As System.Windows.Forms.ComboBox
    Private WithEvents ListBoxProducts As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_Set_XML_Path_PC As System.Windows.Forms.Button
    Friend WithEvents TextBox_Status As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DLL_Error_Code As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Pfad As System.Windows.Forms.TextBox

End Class
