Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ButtonGetCCSIDATA = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.label68 = New System.Windows.Forms.Label()
        Me.textBox55 = New System.Windows.Forms.TextBox()
        Me.label67 = New System.Windows.Forms.Label()
        Me.textBox54 = New System.Windows.Forms.TextBox()
        Me.label66 = New System.Windows.Forms.Label()
        Me.textBox53 = New System.Windows.Forms.TextBox()
        Me.label65 = New System.Windows.Forms.Label()
        Me.textBox52 = New System.Windows.Forms.TextBox()
        Me.label64 = New System.Windows.Forms.Label()
        Me.textBox51 = New System.Windows.Forms.TextBox()
        Me.label63 = New System.Windows.Forms.Label()
        Me.textBox50 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxSupplyVoltage = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxInputData = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxAirVolume = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxPressureDifference = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxAirTemperature = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBoxAltitude = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxAirDensity = New System.Windows.Forms.TextBox()
        Me.TextBoxErrCodeCCSIData = New System.Windows.Forms.TextBox()
        Me.ComboBoxMounting = New System.Windows.Forms.ComboBox()
        Me.TextBoxIdNo = New System.Windows.Forms.TextBox()
        Me.ComboBoxOption = New System.Windows.Forms.ComboBox()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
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
        Me.GroupBox3.TabIndex = 82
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
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "Status:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(326, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "DLL Error Code:"
        '
        'btn_Set_XML_Path_PC
        '
        Me.btn_Set_XML_Path_PC.Location = New System.Drawing.Point(12, 12)
        Me.btn_Set_XML_Path_PC.Name = "btn_Set_XML_Path_PC"
        Me.btn_Set_XML_Path_PC.Size = New System.Drawing.Size(125, 23)
        Me.btn_Set_XML_Path_PC.TabIndex = 79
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
        Me.TextBox_Status.TabIndex = 78
        '
        'TextBox_DLL_Error_Code
        '
        Me.TextBox_DLL_Error_Code.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox_DLL_Error_Code.Location = New System.Drawing.Point(411, 14)
        Me.TextBox_DLL_Error_Code.Name = "TextBox_DLL_Error_Code"
        Me.TextBox_DLL_Error_Code.ReadOnly = True
        Me.TextBox_DLL_Error_Code.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_DLL_Error_Code.TabIndex = 77
        '
        'TextBox_Pfad
        '
        Me.TextBox_Pfad.Location = New System.Drawing.Point(12, 43)
        Me.TextBox_Pfad.Multiline = True
        Me.TextBox_Pfad.Name = "TextBox_Pfad"
        Me.TextBox_Pfad.Size = New System.Drawing.Size(680, 20)
        Me.TextBox_Pfad.TabIndex = 76
        Me.TextBox_Pfad.Text = "C:\EDM\ps\data\Centrifugal_fans_ECAC_airconditioning_technology"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10
        '
        'Timer2
        '
        Me.Timer2.Interval = 2000
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ButtonGetCCSIDATA)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.TabControl1)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.TextBoxSupplyVoltage)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.TextBoxInputData)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.TextBoxAirVolume)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.TextBoxPressureDifference)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.TextBoxAirTemperature)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.TextBoxAltitude)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.TextBoxAirDensity)
        Me.GroupBox4.Controls.Add(Me.TextBoxErrCodeCCSIData)
        Me.GroupBox4.Controls.Add(Me.ComboBoxMounting)
        Me.GroupBox4.Controls.Add(Me.TextBoxIdNo)
        Me.GroupBox4.Controls.Add(Me.ComboBoxOption)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 249)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(919, 424)
        Me.GroupBox4.TabIndex = 85
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Get CCSI Data"
        '
        'ButtonGetCCSIDATA
        '
        Me.ButtonGetCCSIDATA.Location = New System.Drawing.Point(6, 19)
        Me.ButtonGetCCSIDATA.Name = "ButtonGetCCSIDATA"
        Me.ButtonGetCCSIDATA.Size = New System.Drawing.Size(124, 40)
        Me.ButtonGetCCSIDATA.TabIndex = 30
        Me.ButtonGetCCSIDATA.Text = "Get CCSI Data"
        Me.ButtonGetCCSIDATA.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(148, 229)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 13)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Air volume:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(386, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(529, 402)
        Me.TabControl1.TabIndex = 55
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label79)
        Me.TabPage1.Controls.Add(Me.Label80)
        Me.TabPage1.Controls.Add(Me.Label81)
        Me.TabPage1.Controls.Add(Me.Label82)
        Me.TabPage1.Controls.Add(Me.TextBox56)
        Me.TabPage1.Controls.Add(Me.TextBox57)
        Me.TabPage1.Controls.Add(Me.Label73)
        Me.TabPage1.Controls.Add(Me.Label75)
        Me.TabPage1.Controls.Add(Me.Label76)
        Me.TabPage1.Controls.Add(Me.Label77)
        Me.TabPage1.Controls.Add(Me.TextBox45)
        Me.TabPage1.Controls.Add(Me.TextBox47)
        Me.TabPage1.Controls.Add(Me.TextBox48)
        Me.TabPage1.Controls.Add(Me.TextBox49)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.TextBox8)
        Me.TabPage1.Controls.Add(Me.TextBox9)
        Me.TabPage1.Controls.Add(Me.TextBox10)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(521, 376)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Results Motor/Fan"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(182, 88)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(55, 13)
        Me.Label79.TabIndex = 135
        Me.Label79.Text = "qv / m² /h"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(328, 87)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label80.Size = New System.Drawing.Size(22, 13)
        Me.Label80.TabIndex = 134
        Me.Label80.Text = "out"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(328, 62)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label81.Size = New System.Drawing.Size(22, 13)
        Me.Label81.TabIndex = 133
        Me.Label81.Text = "out"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(192, 62)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(45, 13)
        Me.Label82.TabIndex = 132
        Me.Label82.Text = "psf / Pa"
        '
        'TextBox56
        '
        Me.TextBox56.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox56.Location = New System.Drawing.Point(243, 59)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.ReadOnly = True
        Me.TextBox56.Size = New System.Drawing.Size(79, 20)
        Me.TextBox56.TabIndex = 127
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox57.Location = New System.Drawing.Point(243, 85)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(79, 20)
        Me.TextBox57.TabIndex = 128
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(195, 36)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label73.Size = New System.Drawing.Size(40, 13)
        Me.Label73.TabIndex = 126
        Me.Label73.Text = "pf / Pa"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(16, 348)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label75.Size = New System.Drawing.Size(55, 13)
        Me.Label75.TabIndex = 124
        Me.Label75.Text = "Md / Ncm"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(3, 322)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label76.Size = New System.Drawing.Size(68, 13)
        Me.Label76.TabIndex = 123
        Me.Label76.Text = "U control / V"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(29, 296)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(39, 13)
        Me.Label77.TabIndex = 122
        Me.Label77.Text = "Po / %"
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox45.Location = New System.Drawing.Point(76, 293)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Size = New System.Drawing.Size(79, 20)
        Me.TextBox45.TabIndex = 117
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox47.Location = New System.Drawing.Point(76, 189)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.ReadOnly = True
        Me.TextBox47.Size = New System.Drawing.Size(79, 20)
        Me.TextBox47.TabIndex = 119
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox48.Location = New System.Drawing.Point(76, 215)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(79, 20)
        Me.TextBox48.TabIndex = 120
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox49.Location = New System.Drawing.Point(243, 33)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(79, 20)
        Me.TextBox49.TabIndex = 121
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(254, 18)
        Me.Label37.TabIndex = 116
        Me.Label37.Text = "Fan and motor data at operating point"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(28, 270)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label27.Size = New System.Drawing.Size(43, 13)
        Me.Label27.TabIndex = 114
        Me.Label27.Text = "η m / %"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(29, 192)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(46, 13)
        Me.Label28.TabIndex = 113
        Me.Label28.Text = "η es / %"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(27, 244)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label29.Size = New System.Drawing.Size(43, 13)
        Me.Label29.TabIndex = 112
        Me.Label29.Text = "η sr / %"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(32, 218)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label30.Size = New System.Drawing.Size(38, 13)
        Me.Label30.TabIndex = 111
        Me.Label30.Text = "η r / %"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(29, 166)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(41, 13)
        Me.Label31.TabIndex = 110
        Me.Label31.Text = "η e / %"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(42, 140)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label32.Size = New System.Drawing.Size(28, 13)
        Me.Label32.TabIndex = 109
        Me.Label32.Text = "I / A"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(28, 114)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label33.Size = New System.Drawing.Size(42, 13)
        Me.Label33.TabIndex = 108
        Me.Label33.Text = "Pe / W"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(19, 88)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label34.Size = New System.Drawing.Size(51, 13)
        Me.Label34.TabIndex = 107
        Me.Label34.Text = "n / 1/min"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(18, 62)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label35.Size = New System.Drawing.Size(52, 13)
        Me.Label35.TabIndex = 106
        Me.Label35.Text = "qv / m²/h"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(25, 36)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label36.Size = New System.Drawing.Size(45, 13)
        Me.Label36.TabIndex = 105
        Me.Label36.Text = "psf / Pa"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox1.Location = New System.Drawing.Point(76, 33)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(79, 20)
        Me.TextBox1.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox2.Location = New System.Drawing.Point(76, 59)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(79, 20)
        Me.TextBox2.TabIndex = 1
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox3.Location = New System.Drawing.Point(76, 85)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(79, 20)
        Me.TextBox3.TabIndex = 2
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox4.Location = New System.Drawing.Point(76, 111)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(79, 20)
        Me.TextBox4.TabIndex = 3
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox5.Location = New System.Drawing.Point(76, 137)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(79, 20)
        Me.TextBox5.TabIndex = 4
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox6.Location = New System.Drawing.Point(76, 163)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(79, 20)
        Me.TextBox6.TabIndex = 5
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox7.Location = New System.Drawing.Point(76, 319)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(79, 20)
        Me.TextBox7.TabIndex = 6
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox8.Location = New System.Drawing.Point(76, 345)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(79, 20)
        Me.TextBox8.TabIndex = 7
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox9.Location = New System.Drawing.Point(76, 241)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(79, 20)
        Me.TextBox9.TabIndex = 8
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox10.Location = New System.Drawing.Point(76, 267)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(79, 20)
        Me.TextBox10.TabIndex = 9
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label74)
        Me.TabPage2.Controls.Add(Me.Label78)
        Me.TabPage2.Controls.Add(Me.TextBox46)
        Me.TabPage2.Controls.Add(Me.TextBox58)
        Me.TabPage2.Controls.Add(Me.TextBox59)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.TextBox11)
        Me.TabPage2.Controls.Add(Me.TextBox12)
        Me.TabPage2.Controls.Add(Me.TextBox13)
        Me.TabPage2.Controls.Add(Me.TextBox14)
        Me.TabPage2.Controls.Add(Me.TextBox15)
        Me.TabPage2.Controls.Add(Me.TextBox16)
        Me.TabPage2.Controls.Add(Me.TextBox17)
        Me.TabPage2.Controls.Add(Me.TextBox18)
        Me.TabPage2.Controls.Add(Me.TextBox19)
        Me.TabPage2.Controls.Add(Me.TextBox20)
        Me.TabPage2.Controls.Add(Me.TextBox21)
        Me.TabPage2.Controls.Add(Me.TextBox22)
        Me.TabPage2.Controls.Add(Me.TextBox23)
        Me.TabPage2.Controls.Add(Me.TextBox24)
        Me.TabPage2.Controls.Add(Me.TextBox25)
        Me.TabPage2.Controls.Add(Me.TextBox26)
        Me.TabPage2.Controls.Add(Me.TextBox27)
        Me.TabPage2.Controls.Add(Me.TextBox28)
        Me.TabPage2.Controls.Add(Me.TextBox29)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(521, 376)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Octave band"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(30, 338)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(73, 13)
        Me.Label74.TabIndex = 123
        Me.Label74.Text = "LwA(A,in+out)"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(30, 312)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(41, 13)
        Me.Label78.TabIndex = 122
        Me.Label78.Text = "LwA(A)"
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox46.Location = New System.Drawing.Point(83, 257)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(79, 20)
        Me.TextBox46.TabIndex = 121
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox58.Location = New System.Drawing.Point(168, 257)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(79, 20)
        Me.TextBox58.TabIndex = 124
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox59.Location = New System.Drawing.Point(125, 283)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(79, 20)
        Me.TextBox59.TabIndex = 125
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(122, 358)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(28, 13)
        Me.Label41.TabIndex = 120
        Me.Label41.Text = "m³/s"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(165, 33)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 13)
        Me.Label40.TabIndex = 119
        Me.Label40.Text = "Lw(A,in)/dB"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(80, 33)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(70, 13)
        Me.Label39.TabIndex = 118
        Me.Label39.Text = "Lw(A,out)/dB"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 6)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(208, 18)
        Me.Label38.TabIndex = 117
        Me.Label38.Text = "Octave band at operating point"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(30, 286)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(56, 13)
        Me.Label17.TabIndex = 104
        Me.Label17.Text = "Lw(in+out)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(56, 260)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(21, 13)
        Me.Label18.TabIndex = 103
        Me.Label18.Text = "Lw"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(30, 234)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(47, 13)
        Me.Label19.TabIndex = 102
        Me.Label19.Text = "8000 Hz"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(30, 208)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(47, 13)
        Me.Label20.TabIndex = 101
        Me.Label20.Text = "4000 Hz"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(30, 182)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(47, 13)
        Me.Label21.TabIndex = 100
        Me.Label21.Text = "2000 Hz"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(30, 156)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(47, 13)
        Me.Label22.TabIndex = 99
        Me.Label22.Text = "1000 Hz"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(36, 130)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(41, 13)
        Me.Label23.TabIndex = 98
        Me.Label23.Text = "500 Hz"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(36, 104)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(41, 13)
        Me.Label24.TabIndex = 97
        Me.Label24.Text = "250 Hz"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(36, 78)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(41, 13)
        Me.Label25.TabIndex = 96
        Me.Label25.Text = "125 Hz"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(33, 52)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(44, 13)
        Me.Label16.TabIndex = 95
        Me.Label16.Text = "62.5 Hz"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox11.Location = New System.Drawing.Point(83, 49)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(79, 20)
        Me.TextBox11.TabIndex = 1
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox12.Location = New System.Drawing.Point(83, 75)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(79, 20)
        Me.TextBox12.TabIndex = 2
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox13.Location = New System.Drawing.Point(83, 101)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(79, 20)
        Me.TextBox13.TabIndex = 3
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox14.Location = New System.Drawing.Point(83, 127)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(79, 20)
        Me.TextBox14.TabIndex = 4
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox15.Location = New System.Drawing.Point(83, 153)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(79, 20)
        Me.TextBox15.TabIndex = 5
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox16.Location = New System.Drawing.Point(83, 179)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(79, 20)
        Me.TextBox16.TabIndex = 6
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox17.Location = New System.Drawing.Point(83, 205)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(79, 20)
        Me.TextBox17.TabIndex = 7
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox18.Location = New System.Drawing.Point(83, 231)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(79, 20)
        Me.TextBox18.TabIndex = 8
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox19.Location = New System.Drawing.Point(83, 305)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(79, 20)
        Me.TextBox19.TabIndex = 9
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox20.Location = New System.Drawing.Point(168, 49)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(79, 20)
        Me.TextBox20.TabIndex = 10
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox21.Location = New System.Drawing.Point(168, 75)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(79, 20)
        Me.TextBox21.TabIndex = 11
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox22.Location = New System.Drawing.Point(168, 101)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(79, 20)
        Me.TextBox22.TabIndex = 12
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox23.Location = New System.Drawing.Point(168, 127)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(79, 20)
        Me.TextBox23.TabIndex = 13
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox24.Location = New System.Drawing.Point(168, 153)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(79, 20)
        Me.TextBox24.TabIndex = 14
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox25.Location = New System.Drawing.Point(168, 179)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(79, 20)
        Me.TextBox25.TabIndex = 15
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox26.Location = New System.Drawing.Point(168, 205)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(79, 20)
        Me.TextBox26.TabIndex = 16
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox27.Location = New System.Drawing.Point(168, 231)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(79, 20)
        Me.TextBox27.TabIndex = 17
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox28.Location = New System.Drawing.Point(168, 305)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(79, 20)
        Me.TextBox28.TabIndex = 105
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox29.Location = New System.Drawing.Point(125, 335)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(79, 20)
        Me.TextBox29.TabIndex = 106
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TextBox60)
        Me.TabPage3.Controls.Add(Me.TextBox61)
        Me.TabPage3.Controls.Add(Me.Label83)
        Me.TabPage3.Controls.Add(Me.Label84)
        Me.TabPage3.Controls.Add(Me.Label72)
        Me.TabPage3.Controls.Add(Me.Label71)
        Me.TabPage3.Controls.Add(Me.Label70)
        Me.TabPage3.Controls.Add(Me.TextBox40)
        Me.TabPage3.Controls.Add(Me.TextBox41)
        Me.TabPage3.Controls.Add(Me.TextBox42)
        Me.TabPage3.Controls.Add(Me.TextBox43)
        Me.TabPage3.Controls.Add(Me.TextBox44)
        Me.TabPage3.Controls.Add(Me.TextBox39)
        Me.TabPage3.Controls.Add(Me.Label69)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.TextBox30)
        Me.TabPage3.Controls.Add(Me.TextBox31)
        Me.TabPage3.Controls.Add(Me.TextBox32)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.TextBox33)
        Me.TabPage3.Controls.Add(Me.TextBox34)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.TextBox35)
        Me.TabPage3.Controls.Add(Me.TextBox36)
        Me.TabPage3.Controls.Add(Me.TextBox37)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.TextBox38)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.label68)
        Me.TabPage3.Controls.Add(Me.textBox55)
        Me.TabPage3.Controls.Add(Me.label67)
        Me.TabPage3.Controls.Add(Me.textBox54)
        Me.TabPage3.Controls.Add(Me.label66)
        Me.TabPage3.Controls.Add(Me.textBox53)
        Me.TabPage3.Controls.Add(Me.label65)
        Me.TabPage3.Controls.Add(Me.textBox52)
        Me.TabPage3.Controls.Add(Me.label64)
        Me.TabPage3.Controls.Add(Me.textBox51)
        Me.TabPage3.Controls.Add(Me.label63)
        Me.TabPage3.Controls.Add(Me.textBox50)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(521, 376)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Fan and motor data"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox60.Location = New System.Drawing.Point(386, 195)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(100, 20)
        Me.TextBox60.TabIndex = 97
        '
        'TextBox61
        '
        Me.TextBox61.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox61.Location = New System.Drawing.Point(386, 221)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.ReadOnly = True
        Me.TextBox61.Size = New System.Drawing.Size(100, 20)
        Me.TextBox61.TabIndex = 96
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(276, 224)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(98, 13)
        Me.Label83.TabIndex = 95
        Me.Label83.Text = "min. ambient temp.:"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(276, 198)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(101, 13)
        Me.Label84.TabIndex = 94
        Me.Label84.Text = "max. ambient temp.:"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(492, 172)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(14, 13)
        Me.Label72.TabIndex = 93
        Me.Label72.Text = "V"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(492, 120)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(19, 13)
        Me.Label71.TabIndex = 92
        Me.Label71.Text = "kg"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(492, 68)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(23, 13)
        Me.Label70.TabIndex = 91
        Me.Label70.Text = "mm"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox40.Location = New System.Drawing.Point(386, 143)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(100, 20)
        Me.TextBox40.TabIndex = 90
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox41.Location = New System.Drawing.Point(386, 169)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.ReadOnly = True
        Me.TextBox41.Size = New System.Drawing.Size(100, 20)
        Me.TextBox41.TabIndex = 89
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox42.Location = New System.Drawing.Point(386, 117)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(100, 20)
        Me.TextBox42.TabIndex = 88
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox43.Location = New System.Drawing.Point(386, 91)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(100, 20)
        Me.TextBox43.TabIndex = 87
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox44.Location = New System.Drawing.Point(386, 65)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(100, 20)
        Me.TextBox44.TabIndex = 86
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox39.Location = New System.Drawing.Point(116, 262)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.ReadOnly = True
        Me.TextBox39.Size = New System.Drawing.Size(100, 20)
        Me.TextBox39.TabIndex = 85
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(276, 172)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(86, 13)
        Me.Label69.TabIndex = 84
        Me.Label69.Text = "Nominal voltage:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(276, 146)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(69, 13)
        Me.Label62.TabIndex = 83
        Me.Label62.Text = "Motor phase:"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(276, 120)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(95, 13)
        Me.Label61.TabIndex = 82
        Me.Label61.Text = "Fan weight (mass):"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(276, 94)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(73, 13)
        Me.Label60.TabIndex = 81
        Me.Label60.Text = "No. of blades:"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(276, 68)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(87, 13)
        Me.Label59.TabIndex = 80
        Me.Label59.Text = "Motor frame size:"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 265)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(80, 13)
        Me.Label58.TabIndex = 79
        Me.Label58.Text = "corrosion class:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(276, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "protcetion:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(276, 33)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(83, 13)
        Me.Label42.TabIndex = 77
        Me.Label42.Text = "thermal winding "
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(492, 7)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(15, 13)
        Me.Label43.TabIndex = 76
        Me.Label43.Text = "%"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(276, 7)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(61, 13)
        Me.Label44.TabIndex = 75
        Me.Label44.Text = "η es (ERP):"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 343)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(67, 13)
        Me.Label45.TabIndex = 74
        Me.Label45.Text = "Motor wiring:"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox30.Location = New System.Drawing.Point(386, 39)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(100, 20)
        Me.TextBox30.TabIndex = 73
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox31.Location = New System.Drawing.Point(386, 4)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(100, 20)
        Me.TextBox31.TabIndex = 72
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox32.Location = New System.Drawing.Point(116, 340)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(100, 20)
        Me.TextBox32.TabIndex = 71
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 318)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(60, 13)
        Me.Label46.TabIndex = 70
        Me.Label46.Text = "Motor pole:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 291)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(44, 13)
        Me.Label47.TabIndex = 69
        Me.Label47.Text = "cos phi:"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox33.Location = New System.Drawing.Point(116, 314)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(100, 20)
        Me.TextBox33.TabIndex = 68
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox34.Location = New System.Drawing.Point(116, 288)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(100, 20)
        Me.TextBox34.TabIndex = 67
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 239)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(54, 13)
        Me.Label48.TabIndex = 66
        Me.Label48.Text = "ErP class:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 213)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(85, 13)
        Me.Label49.TabIndex = 65
        Me.Label49.Text = "Protection class:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 187)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(81, 13)
        Me.Label50.TabIndex = 64
        Me.Label50.Text = "insulation class:"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox35.Location = New System.Drawing.Point(116, 236)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(100, 20)
        Me.TextBox35.TabIndex = 63
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox36.Location = New System.Drawing.Point(116, 210)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(100, 20)
        Me.TextBox36.TabIndex = 62
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox37.Location = New System.Drawing.Point(116, 184)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(100, 20)
        Me.TextBox37.TabIndex = 61
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(222, 163)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(20, 13)
        Me.Label51.TabIndex = 60
        Me.Label51.Text = "Hz"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 163)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(60, 13)
        Me.Label52.TabIndex = 59
        Me.Label52.Text = "Frequency:"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox38.Location = New System.Drawing.Point(116, 160)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(100, 20)
        Me.TextBox38.TabIndex = 58
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(222, 137)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(18, 13)
        Me.Label53.TabIndex = 57
        Me.Label53.Text = "m²"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(222, 111)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(14, 13)
        Me.Label54.TabIndex = 56
        Me.Label54.Text = "V"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(222, 85)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(18, 13)
        Me.Label55.TabIndex = 55
        Me.Label55.Text = "W"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(222, 59)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(14, 13)
        Me.Label56.TabIndex = 54
        Me.Label56.Text = "A"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(222, 33)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(34, 13)
        Me.Label57.TabIndex = 53
        Me.Label57.Text = "1/min"
        '
        'label68
        '
        Me.label68.AutoSize = True
        Me.label68.Location = New System.Drawing.Point(6, 137)
        Me.label68.Name = "label68"
        Me.label68.Size = New System.Drawing.Size(82, 13)
        Me.label68.TabIndex = 52
        Me.label68.Text = "Discharge area:"
        '
        'textBox55
        '
        Me.textBox55.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox55.Location = New System.Drawing.Point(116, 134)
        Me.textBox55.Name = "textBox55"
        Me.textBox55.ReadOnly = True
        Me.textBox55.Size = New System.Drawing.Size(100, 20)
        Me.textBox55.TabIndex = 51
        '
        'label67
        '
        Me.label67.AutoSize = True
        Me.label67.Location = New System.Drawing.Point(6, 111)
        Me.label67.Name = "label67"
        Me.label67.Size = New System.Drawing.Size(106, 13)
        Me.label67.TabIndex = 50
        Me.label67.Text = "Nominal volt. Range:"
        '
        'textBox54
        '
        Me.textBox54.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox54.Location = New System.Drawing.Point(116, 108)
        Me.textBox54.Name = "textBox54"
        Me.textBox54.ReadOnly = True
        Me.textBox54.Size = New System.Drawing.Size(100, 20)
        Me.textBox54.TabIndex = 49
        '
        'label66
        '
        Me.label66.AutoSize = True
        Me.label66.Location = New System.Drawing.Point(6, 85)
        Me.label66.Name = "label66"
        Me.label66.Size = New System.Drawing.Size(66, 13)
        Me.label66.TabIndex = 48
        Me.label66.Text = "Input power:"
        '
        'textBox53
        '
        Me.textBox53.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox53.Location = New System.Drawing.Point(116, 82)
        Me.textBox53.Name = "textBox53"
        Me.textBox53.ReadOnly = True
        Me.textBox53.Size = New System.Drawing.Size(100, 20)
        Me.textBox53.TabIndex = 47
        '
        'label65
        '
        Me.label65.AutoSize = True
        Me.label65.Location = New System.Drawing.Point(6, 59)
        Me.label65.Name = "label65"
        Me.label65.Size = New System.Drawing.Size(70, 13)
        Me.label65.TabIndex = 46
        Me.label65.Text = "Current draw:"
        '
        'textBox52
        '
        Me.textBox52.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox52.Location = New System.Drawing.Point(116, 56)
        Me.textBox52.Name = "textBox52"
        Me.textBox52.ReadOnly = True
        Me.textBox52.Size = New System.Drawing.Size(100, 20)
        Me.textBox52.TabIndex = 45
        '
        'label64
        '
        Me.label64.AutoSize = True
        Me.label64.Location = New System.Drawing.Point(3, 33)
        Me.label64.Name = "label64"
        Me.label64.Size = New System.Drawing.Size(104, 13)
        Me.label64.TabIndex = 44
        Me.label64.Text = "Maximum fan speed:"
        '
        'textBox51
        '
        Me.textBox51.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox51.Location = New System.Drawing.Point(116, 30)
        Me.textBox51.Name = "textBox51"
        Me.textBox51.ReadOnly = True
        Me.textBox51.Size = New System.Drawing.Size(100, 20)
        Me.textBox51.TabIndex = 43
        '
        'label63
        '
        Me.label63.AutoSize = True
        Me.label63.Location = New System.Drawing.Point(6, 7)
        Me.label63.Name = "label63"
        Me.label63.Size = New System.Drawing.Size(34, 13)
        Me.label63.TabIndex = 42
        Me.label63.Text = "Type:"
        '
        'textBox50
        '
        Me.textBox50.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBox50.Location = New System.Drawing.Point(116, 4)
        Me.textBox50.Name = "textBox50"
        Me.textBox50.ReadOnly = True
        Me.textBox50.Size = New System.Drawing.Size(100, 20)
        Me.textBox50.TabIndex = 41
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(148, 203)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 13)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Pressure difference:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(148, 255)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 13)
        Me.Label26.TabIndex = 54
        Me.Label26.Text = "Supply voltage:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(148, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 13)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Option:"
        '
        'TextBoxSupplyVoltage
        '
        Me.TextBoxSupplyVoltage.Location = New System.Drawing.Point(259, 252)
        Me.TextBoxSupplyVoltage.Name = "TextBoxSupplyVoltage"
        Me.TextBoxSupplyVoltage.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxSupplyVoltage.TabIndex = 53
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(148, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 13)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "Product ID:"
        '
        'TextBoxInputData
        '
        Me.TextBoxInputData.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBoxInputData.Location = New System.Drawing.Point(6, 398)
        Me.TextBoxInputData.Name = "TextBoxInputData"
        Me.TextBoxInputData.ReadOnly = True
        Me.TextBoxInputData.Size = New System.Drawing.Size(374, 20)
        Me.TextBoxInputData.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(148, 98)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 13)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Mounting:"
        '
        'TextBoxAirVolume
        '
        Me.TextBoxAirVolume.Location = New System.Drawing.Point(259, 226)
        Me.TextBoxAirVolume.Name = "TextBoxAirVolume"
        Me.TextBoxAirVolume.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxAirVolume.TabIndex = 51
        Me.TextBoxAirVolume.Text = "500"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(148, 125)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 13)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Air density:"
        '
        'TextBoxPressureDifference
        '
        Me.TextBoxPressureDifference.Location = New System.Drawing.Point(259, 200)
        Me.TextBoxPressureDifference.Name = "TextBoxPressureDifference"
        Me.TextBoxPressureDifference.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxPressureDifference.TabIndex = 50
        Me.TextBoxPressureDifference.Text = "200"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(148, 151)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "Altitude:"
        '
        'TextBoxAirTemperature
        '
        Me.TextBoxAirTemperature.Location = New System.Drawing.Point(259, 174)
        Me.TextBoxAirTemperature.Name = "TextBoxAirTemperature"
        Me.TextBoxAirTemperature.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxAirTemperature.TabIndex = 49
        Me.TextBoxAirTemperature.Text = "23"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(148, 177)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 13)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "Air temperature:"
        '
        'TextBoxAltitude
        '
        Me.TextBoxAltitude.Location = New System.Drawing.Point(259, 148)
        Me.TextBoxAltitude.Name = "TextBoxAltitude"
        Me.TextBoxAltitude.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxAltitude.TabIndex = 48
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(148, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(57, 13)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "ErrorCode:"
        '
        'TextBoxAirDensity
        '
        Me.TextBoxAirDensity.Location = New System.Drawing.Point(259, 122)
        Me.TextBoxAirDensity.Name = "TextBoxAirDensity"
        Me.TextBoxAirDensity.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxAirDensity.TabIndex = 47
        Me.TextBoxAirDensity.Text = "1,15"
        '
        'TextBoxErrCodeCCSIData
        '
        Me.TextBoxErrCodeCCSIData.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBoxErrCodeCCSIData.Location = New System.Drawing.Point(259, 16)
        Me.TextBoxErrCodeCCSIData.Name = "TextBoxErrCodeCCSIData"
        Me.TextBoxErrCodeCCSIData.ReadOnly = True
        Me.TextBoxErrCodeCCSIData.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxErrCodeCCSIData.TabIndex = 43
        '
        'ComboBoxMounting
        '
        Me.ComboBoxMounting.FormattingEnabled = True
        Me.ComboBoxMounting.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboBoxMounting.Location = New System.Drawing.Point(259, 95)
        Me.ComboBoxMounting.Name = "ComboBoxMounting"
        Me.ComboBoxMounting.Size = New System.Drawing.Size(70, 21)
        Me.ComboBoxMounting.TabIndex = 46
        Me.ComboBoxMounting.Text = "0"
        '
        'TextBoxIdNo
        '
        Me.TextBoxIdNo.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBoxIdNo.Location = New System.Drawing.Point(259, 42)
        Me.TextBoxIdNo.Name = "TextBoxIdNo"
        Me.TextBoxIdNo.ReadOnly = True
        Me.TextBoxIdNo.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxIdNo.TabIndex = 44
        '
        'ComboBoxOption
        '
        Me.ComboBoxOption.FormattingEnabled = True
        Me.ComboBoxOption.Items.AddRange(New Object() {"0", "1"})
        Me.ComboBoxOption.Location = New System.Drawing.Point(259, 68)
        Me.ComboBoxOption.Name = "ComboBoxOption"
        Me.ComboBoxOption.Size = New System.Drawing.Size(70, 21)
        Me.ComboBoxOption.TabIndex = 45
        Me.ComboBoxOption.Text = "0"
        '
        'Timer3
        '
        Me.Timer3.Interval = 2000
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(937, 14)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(326, 654)
        Me.ListBox1.TabIndex = 116
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1275, 685)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_Set_XML_Path_PC)
        Me.Controls.Add(Me.TextBox_Status)
        Me.Controls.Add(Me.TextBox_DLL_Error_Code)
        Me.Controls.Add(Me.TextBox_Pfad)
        Me.Name = "Form1"
        Me.Text = "VB.net__Get__CSSI__Data"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
