<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.CheckBox_LwA_out_dBA = New System.Windows.Forms.CheckBox()
        Me.CheckBox_LwA_in_dBA = New System.Windows.Forms.CheckBox()
        Me.CheckBox_I_A = New System.Windows.Forms.CheckBox()
        Me.CheckBox_η_se_pro = New System.Windows.Forms.CheckBox()
        Me.CheckBox_η_e_pro = New System.Windows.Forms.CheckBox()
        Me.CheckBox_n_1min = New System.Windows.Forms.CheckBox()
        Me.CheckBox_pe_w = New System.Windows.Forms.CheckBox()
        Me.CheckBox_psf_pa = New System.Windows.Forms.CheckBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox_H = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBox_B = New System.Windows.Forms.TextBox()
        Me.ButtonGET_FAN_CURVE = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ListBox_GET_FAN_CURVE = New System.Windows.Forms.ListBox()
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
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBoxSupplyVoltage = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBoxInputData = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBoxVolume = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBoxPressure = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBoxAirTemperature = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBoxAltitude = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox_Air_Density = New System.Windows.Forms.TextBox()
        Me.TextBoxErrCodeGET_FAN_CURVE = New System.Windows.Forms.TextBox()
        Me.ComboBoxMounting = New System.Windows.Forms.ComboBox()
        Me.TextBoxIdNo = New System.Windows.Forms.TextBox()
        Me.ComboBoxOption = New System.Windows.Forms.ComboBox()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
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
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox38)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.TextBox37)
        Me.GroupBox4.Controls.Add(Me.TextBox36)
        Me.GroupBox4.Controls.Add(Me.TextBox35)
        Me.GroupBox4.Controls.Add(Me.TextBox34)
        Me.GroupBox4.Controls.Add(Me.TextBox33)
        Me.GroupBox4.Controls.Add(Me.TextBox32)
        Me.GroupBox4.Controls.Add(Me.TextBox31)
        Me.GroupBox4.Controls.Add(Me.TextBox30)
        Me.GroupBox4.Controls.Add(Me.CheckBox_LwA_out_dBA)
        Me.GroupBox4.Controls.Add(Me.CheckBox_LwA_in_dBA)
        Me.GroupBox4.Controls.Add(Me.CheckBox_I_A)
        Me.GroupBox4.Controls.Add(Me.CheckBox_η_se_pro)
        Me.GroupBox4.Controls.Add(Me.CheckBox_η_e_pro)
        Me.GroupBox4.Controls.Add(Me.CheckBox_n_1min)
        Me.GroupBox4.Controls.Add(Me.CheckBox_pe_w)
        Me.GroupBox4.Controls.Add(Me.CheckBox_psf_pa)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.TextBox_H)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.TextBox_B)
        Me.GroupBox4.Controls.Add(Me.ButtonGET_FAN_CURVE)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.TabControl1)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.TextBoxSupplyVoltage)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.TextBoxInputData)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.TextBoxVolume)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.TextBoxPressure)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.TextBoxAirTemperature)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.TextBoxAltitude)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.TextBox_Air_Density)
        Me.GroupBox4.Controls.Add(Me.TextBoxErrCodeGET_FAN_CURVE)
        Me.GroupBox4.Controls.Add(Me.ComboBoxMounting)
        Me.GroupBox4.Controls.Add(Me.TextBoxIdNo)
        Me.GroupBox4.Controls.Add(Me.ComboBoxOption)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 249)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1121, 365)
        Me.GroupBox4.TabIndex = 118
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GET_FAN_CURVE"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(436, 232)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(244, 20)
        Me.TextBox38.TabIndex = 102
        Me.TextBox38.Text = "C:\temp\"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(367, 236)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 101
        Me.Label3.Text = " Path Chart:"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox37.Location = New System.Drawing.Point(571, 200)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.ReadOnly = True
        Me.TextBox37.Size = New System.Drawing.Size(63, 20)
        Me.TextBox37.TabIndex = 100
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox36.Location = New System.Drawing.Point(571, 174)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(63, 20)
        Me.TextBox36.TabIndex = 99
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox35.Location = New System.Drawing.Point(571, 148)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Size = New System.Drawing.Size(63, 20)
        Me.TextBox35.TabIndex = 98
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox34.Location = New System.Drawing.Point(571, 122)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(63, 20)
        Me.TextBox34.TabIndex = 97
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox33.Location = New System.Drawing.Point(571, 95)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(63, 20)
        Me.TextBox33.TabIndex = 96
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox32.Location = New System.Drawing.Point(571, 68)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(63, 20)
        Me.TextBox32.TabIndex = 95
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox31.Location = New System.Drawing.Point(571, 42)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(63, 20)
        Me.TextBox31.TabIndex = 94
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox30.Location = New System.Drawing.Point(571, 16)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(63, 20)
        Me.TextBox30.TabIndex = 93
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox_LwA_out_dBA
        '
        Me.CheckBox_LwA_out_dBA.AutoSize = True
        Me.CheckBox_LwA_out_dBA.Location = New System.Drawing.Point(436, 202)
        Me.CheckBox_LwA_out_dBA.Name = "CheckBox_LwA_out_dBA"
        Me.CheckBox_LwA_out_dBA.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox_LwA_out_dBA.TabIndex = 92
        Me.CheckBox_LwA_out_dBA.Text = "LwA_out /dB(A)"
        Me.CheckBox_LwA_out_dBA.UseVisualStyleBackColor = True
        '
        'CheckBox_LwA_in_dBA
        '
        Me.CheckBox_LwA_in_dBA.AutoSize = True
        Me.CheckBox_LwA_in_dBA.Location = New System.Drawing.Point(436, 176)
        Me.CheckBox_LwA_in_dBA.Name = "CheckBox_LwA_in_dBA"
        Me.CheckBox_LwA_in_dBA.Size = New System.Drawing.Size(95, 17)
        Me.CheckBox_LwA_in_dBA.TabIndex = 91
        Me.CheckBox_LwA_in_dBA.Text = "LwA_in /dB(A)"
        Me.CheckBox_LwA_in_dBA.UseVisualStyleBackColor = True
        '
        'CheckBox_I_A
        '
        Me.CheckBox_I_A.AutoSize = True
        Me.CheckBox_I_A.Location = New System.Drawing.Point(436, 150)
        Me.CheckBox_I_A.Name = "CheckBox_I_A"
        Me.CheckBox_I_A.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox_I_A.TabIndex = 90
        Me.CheckBox_I_A.Text = "I /A"
        Me.CheckBox_I_A.UseVisualStyleBackColor = True
        '
        'CheckBox_η_se_pro
        '
        Me.CheckBox_η_se_pro.AutoSize = True
        Me.CheckBox_η_se_pro.Location = New System.Drawing.Point(436, 124)
        Me.CheckBox_η_se_pro.Name = "CheckBox_η_se_pro"
        Me.CheckBox_η_se_pro.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox_η_se_pro.TabIndex = 89
        Me.CheckBox_η_se_pro.Text = "η se /%"
        Me.CheckBox_η_se_pro.UseVisualStyleBackColor = True
        '
        'CheckBox_η_e_pro
        '
        Me.CheckBox_η_e_pro.AutoSize = True
        Me.CheckBox_η_e_pro.Location = New System.Drawing.Point(436, 97)
        Me.CheckBox_η_e_pro.Name = "CheckBox_η_e_pro"
        Me.CheckBox_η_e_pro.Size = New System.Drawing.Size(57, 17)
        Me.CheckBox_η_e_pro.TabIndex = 88
        Me.CheckBox_η_e_pro.Text = "η e /%"
        Me.CheckBox_η_e_pro.UseVisualStyleBackColor = True
        '
        'CheckBox_n_1min
        '
        Me.CheckBox_n_1min.AutoSize = True
        Me.CheckBox_n_1min.Location = New System.Drawing.Point(436, 70)
        Me.CheckBox_n_1min.Name = "CheckBox_n_1min"
        Me.CheckBox_n_1min.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox_n_1min.TabIndex = 87
        Me.CheckBox_n_1min.Text = "n/(1/min)"
        Me.CheckBox_n_1min.UseVisualStyleBackColor = True
        '
        'CheckBox_pe_w
        '
        Me.CheckBox_pe_w.AutoSize = True
        Me.CheckBox_pe_w.Location = New System.Drawing.Point(436, 44)
        Me.CheckBox_pe_w.Name = "CheckBox_pe_w"
        Me.CheckBox_pe_w.Size = New System.Drawing.Size(58, 17)
        Me.CheckBox_pe_w.TabIndex = 86
        Me.CheckBox_pe_w.Text = "Pe /W"
        Me.CheckBox_pe_w.UseVisualStyleBackColor = True
        '
        'CheckBox_psf_pa
        '
        Me.CheckBox_psf_pa.AutoSize = True
        Me.CheckBox_psf_pa.Checked = True
        Me.CheckBox_psf_pa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_psf_pa.Enabled = False
        Me.CheckBox_psf_pa.Location = New System.Drawing.Point(436, 18)
        Me.CheckBox_psf_pa.Name = "CheckBox_psf_pa"
        Me.CheckBox_psf_pa.Size = New System.Drawing.Size(61, 17)
        Me.CheckBox_psf_pa.TabIndex = 85
        Me.CheckBox_psf_pa.Text = "psf /Pa"
        Me.CheckBox_psf_pa.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(87, 307)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(171, 13)
        Me.Label51.TabIndex = 84
        Me.Label51.Text = "H = height installation space: [mm]:"
        '
        'TextBox_H
        '
        Me.TextBox_H.Location = New System.Drawing.Point(260, 304)
        Me.TextBox_H.Name = "TextBox_H"
        Me.TextBox_H.Size = New System.Drawing.Size(49, 20)
        Me.TextBox_H.TabIndex = 83
        Me.TextBox_H.Text = "600"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(87, 281)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(163, 13)
        Me.Label52.TabIndex = 82
        Me.Label52.Text = "B = width installation space [mm]:"
        '
        'TextBox_B
        '
        Me.TextBox_B.Location = New System.Drawing.Point(260, 278)
        Me.TextBox_B.Name = "TextBox_B"
        Me.TextBox_B.Size = New System.Drawing.Size(49, 20)
        Me.TextBox_B.TabIndex = 81
        Me.TextBox_B.Text = "600"
        '
        'ButtonGET_FAN_CURVE
        '
        Me.ButtonGET_FAN_CURVE.Location = New System.Drawing.Point(6, 17)
        Me.ButtonGET_FAN_CURVE.Name = "ButtonGET_FAN_CURVE"
        Me.ButtonGET_FAN_CURVE.Size = New System.Drawing.Size(124, 40)
        Me.ButtonGET_FAN_CURVE.TabIndex = 30
        Me.ButtonGET_FAN_CURVE.Text = "GET_FAN_CURVE"
        Me.ButtonGET_FAN_CURVE.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(148, 229)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 13)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Air volume:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(700, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(386, 340)
        Me.TabControl1.TabIndex = 55
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.ListBox_GET_FAN_CURVE)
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
        Me.TabPage1.Size = New System.Drawing.Size(378, 314)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Results Motor/Fan"
        Me.TabPage1.UseVisualStyleBackColor = True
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
        'ListBox_GET_FAN_CURVE
        '
        Me.ListBox_GET_FAN_CURVE.FormattingEnabled = True
        Me.ListBox_GET_FAN_CURVE.Location = New System.Drawing.Point(172, 38)
        Me.ListBox_GET_FAN_CURVE.Name = "ListBox_GET_FAN_CURVE"
        Me.ListBox_GET_FAN_CURVE.Size = New System.Drawing.Size(200, 251)
        Me.ListBox_GET_FAN_CURVE.TabIndex = 115
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(39, 272)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label27.Size = New System.Drawing.Size(40, 13)
        Me.Label27.TabIndex = 114
        Me.Label27.Text = "pf / Pa"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(39, 246)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(41, 13)
        Me.Label28.TabIndex = 113
        Me.Label28.Text = "η o / %"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(26, 220)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label29.Size = New System.Drawing.Size(55, 13)
        Me.Label29.TabIndex = 112
        Me.Label29.Text = "Md / Ncm"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(13, 194)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label30.Size = New System.Drawing.Size(68, 13)
        Me.Label30.TabIndex = 111
        Me.Label30.Text = "U control / V"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(40, 168)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(41, 13)
        Me.Label31.TabIndex = 110
        Me.Label31.Text = "η e / %"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(53, 142)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label32.Size = New System.Drawing.Size(28, 13)
        Me.Label32.TabIndex = 109
        Me.Label32.Text = "I / A"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(39, 116)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label33.Size = New System.Drawing.Size(42, 13)
        Me.Label33.TabIndex = 108
        Me.Label33.Text = "Pe / W"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(30, 90)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label34.Size = New System.Drawing.Size(51, 13)
        Me.Label34.TabIndex = 107
        Me.Label34.Text = "n / 1/min"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(29, 64)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label35.Size = New System.Drawing.Size(52, 13)
        Me.Label35.TabIndex = 106
        Me.Label35.Text = "qv / m³/h"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(36, 38)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label36.Size = New System.Drawing.Size(45, 13)
        Me.Label36.TabIndex = 105
        Me.Label36.Text = "psf / Pa"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox1.Location = New System.Drawing.Point(87, 35)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(79, 20)
        Me.TextBox1.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox2.Location = New System.Drawing.Point(87, 61)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(79, 20)
        Me.TextBox2.TabIndex = 1
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox3.Location = New System.Drawing.Point(87, 87)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(79, 20)
        Me.TextBox3.TabIndex = 2
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox4.Location = New System.Drawing.Point(87, 113)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(79, 20)
        Me.TextBox4.TabIndex = 3
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox5.Location = New System.Drawing.Point(87, 139)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(79, 20)
        Me.TextBox5.TabIndex = 4
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox6.Location = New System.Drawing.Point(87, 165)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(79, 20)
        Me.TextBox6.TabIndex = 5
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox7.Location = New System.Drawing.Point(87, 191)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(79, 20)
        Me.TextBox7.TabIndex = 6
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox8.Location = New System.Drawing.Point(87, 217)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(79, 20)
        Me.TextBox8.TabIndex = 7
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox9.Location = New System.Drawing.Point(87, 243)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(79, 20)
        Me.TextBox9.TabIndex = 8
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox10.Location = New System.Drawing.Point(87, 269)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(79, 20)
        Me.TextBox10.TabIndex = 9
        '
        'TabPage2
        '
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
        Me.TabPage2.Size = New System.Drawing.Size(378, 314)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Octave band"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(232, 286)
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
        Me.Label38.Location = New System.Drawing.Point(6, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(208, 18)
        Me.Label38.TabIndex = 117
        Me.Label38.Text = "Octave band at operating point"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(43, 286)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(73, 13)
        Me.Label17.TabIndex = 104
        Me.Label17.Text = "LwA(A,in+out)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(36, 260)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(41, 13)
        Me.Label18.TabIndex = 103
        Me.Label18.Text = "LwA(A)"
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
        Me.TextBox19.Location = New System.Drawing.Point(83, 257)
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
        Me.TextBox28.Location = New System.Drawing.Point(168, 257)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(79, 20)
        Me.TextBox28.TabIndex = 105
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox29.Location = New System.Drawing.Point(122, 283)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(79, 20)
        Me.TextBox29.TabIndex = 106
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(148, 203)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(101, 13)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Pressure difference:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(148, 255)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 13)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "Supply voltage:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(148, 71)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 13)
        Me.Label44.TabIndex = 36
        Me.Label44.Text = "Option:"
        '
        'TextBoxSupplyVoltage
        '
        Me.TextBoxSupplyVoltage.Location = New System.Drawing.Point(259, 252)
        Me.TextBoxSupplyVoltage.Name = "TextBoxSupplyVoltage"
        Me.TextBoxSupplyVoltage.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxSupplyVoltage.TabIndex = 53
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(148, 45)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(61, 13)
        Me.Label45.TabIndex = 37
        Me.Label45.Text = "Product ID:"
        '
        'TextBoxInputData
        '
        Me.TextBoxInputData.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBoxInputData.Location = New System.Drawing.Point(5, 336)
        Me.TextBoxInputData.Name = "TextBoxInputData"
        Me.TextBoxInputData.ReadOnly = True
        Me.TextBoxInputData.Size = New System.Drawing.Size(666, 20)
        Me.TextBoxInputData.TabIndex = 0
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(148, 98)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(54, 13)
        Me.Label46.TabIndex = 38
        Me.Label46.Text = "Mounting:"
        '
        'TextBoxVolume
        '
        Me.TextBoxVolume.Location = New System.Drawing.Point(259, 226)
        Me.TextBoxVolume.Name = "TextBoxVolume"
        Me.TextBoxVolume.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxVolume.TabIndex = 51
        Me.TextBoxVolume.Text = "500"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(148, 125)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(58, 13)
        Me.Label47.TabIndex = 39
        Me.Label47.Text = "Air density:"
        '
        'TextBoxPressure
        '
        Me.TextBoxPressure.Location = New System.Drawing.Point(259, 200)
        Me.TextBoxPressure.Name = "TextBoxPressure"
        Me.TextBoxPressure.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxPressure.TabIndex = 50
        Me.TextBoxPressure.Text = "200"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(148, 151)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(45, 13)
        Me.Label48.TabIndex = 40
        Me.Label48.Text = "Altitude:"
        '
        'TextBoxAirTemperature
        '
        Me.TextBoxAirTemperature.Location = New System.Drawing.Point(259, 174)
        Me.TextBoxAirTemperature.Name = "TextBoxAirTemperature"
        Me.TextBoxAirTemperature.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxAirTemperature.TabIndex = 49
        Me.TextBoxAirTemperature.Text = "23"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(148, 177)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(81, 13)
        Me.Label49.TabIndex = 41
        Me.Label49.Text = "Air temperature:"
        '
        'TextBoxAltitude
        '
        Me.TextBoxAltitude.Location = New System.Drawing.Point(259, 148)
        Me.TextBoxAltitude.Name = "TextBoxAltitude"
        Me.TextBoxAltitude.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxAltitude.TabIndex = 48
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(148, 19)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(57, 13)
        Me.Label50.TabIndex = 42
        Me.Label50.Text = "ErrorCode:"
        '
        'TextBox_Air_Density
        '
        Me.TextBox_Air_Density.Location = New System.Drawing.Point(259, 122)
        Me.TextBox_Air_Density.Name = "TextBox_Air_Density"
        Me.TextBox_Air_Density.Size = New System.Drawing.Size(49, 20)
        Me.TextBox_Air_Density.TabIndex = 47
        Me.TextBox_Air_Density.Text = "1,15"
        '
        'TextBoxErrCodeGET_FAN_CURVE
        '
        Me.TextBoxErrCodeGET_FAN_CURVE.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBoxErrCodeGET_FAN_CURVE.Location = New System.Drawing.Point(259, 16)
        Me.TextBoxErrCodeGET_FAN_CURVE.Name = "TextBoxErrCodeGET_FAN_CURVE"
        Me.TextBoxErrCodeGET_FAN_CURVE.ReadOnly = True
        Me.TextBoxErrCodeGET_FAN_CURVE.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxErrCodeGET_FAN_CURVE.TabIndex = 43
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
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1144, 623)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_Set_XML_Path_PC)
        Me.Controls.Add(Me.TextBox_Status)
        Me.Controls.Add(Me.TextBox_DLL_Error_Code)
        Me.Controls.Add(Me.TextBox_Pfad)
        Me.Name = "Form1"
        Me.Text = "VB.net__Get__Fan__Curve"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBox3 As GroupBox
    Private WithEvents ButtonGetProductsPC As Button
    Private WithEvents Label4 As Label
    Private WithEvents Label5 As Label
    Private WithEvents Label6 As Label
    Private WithEvents TextBoxElements As TextBox
    Private WithEvents ComboBoxType As ComboBox
    Private WithEvents ComboBoxIdNo As ComboBox
    Private WithEvents ListBoxProducts As ListBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btn_Set_XML_Path_PC As Button
    Friend WithEvents TextBox_Status As TextBox
    Friend WithEvents TextBox_DLL_Error_Code As TextBox
    Friend WithEvents TextBox_Pfad As TextBox
    Private WithEvents GroupBox4 As GroupBox
    Private WithEvents Label51 As Label
    Private WithEvents TextBox_H As TextBox
    Private WithEvents Label52 As Label
    Private WithEvents TextBox_B As TextBox
    Private WithEvents ButtonGET_FAN_CURVE As Button
    Private WithEvents Label13 As Label
    Private WithEvents TabControl1 As TabControl
    Private WithEvents TabPage1 As TabPage
    Private WithEvents Label37 As Label
    Private WithEvents ListBox_GET_FAN_CURVE As ListBox
    Private WithEvents Label27 As Label
    Private WithEvents Label28 As Label
    Private WithEvents Label29 As Label
    Private WithEvents Label30 As Label
    Private WithEvents Label31 As Label
    Private WithEvents Label32 As Label
    Private WithEvents Label33 As Label
    Private WithEvents Label34 As Label
    Private WithEvents Label35 As Label
    Private WithEvents Label36 As Label
    Private WithEvents TextBox1 As TextBox
    Private WithEvents TextBox2 As TextBox
    Private WithEvents TextBox3 As TextBox
    Private WithEvents TextBox4 As TextBox
    Private WithEvents TextBox5 As TextBox
    Private WithEvents TextBox6 As TextBox
    Private WithEvents TextBox7 As TextBox
    Private WithEvents TextBox8 As TextBox
    Private WithEvents TextBox9 As TextBox
    Private WithEvents TextBox10 As TextBox
    Private WithEvents TabPage2 As TabPage
    Private WithEvents Label41 As Label
    Private WithEvents Label40 As Label
    Private WithEvents Label39 As Label
    Private WithEvents Label38 As Label
    Private WithEvents Label17 As Label
    Private WithEvents Label18 As Label
    Private WithEvents Label19 As Label
    Private WithEvents Label20 As Label
    Private WithEvents Label21 As Label
    Private WithEvents Label22 As Label
    Private WithEvents Label23 As Label
    Private WithEvents Label24 As Label
    Private WithEvents Label25 As Label
    Private WithEvents Label16 As Label
    Private WithEvents TextBox11 As TextBox
    Private WithEvents TextBox12 As TextBox
    Private WithEvents TextBox13 As TextBox
    Private WithEvents TextBox14 As TextBox
    Private WithEvents TextBox15 As TextBox
    Private WithEvents TextBox16 As TextBox
    Private WithEvents TextBox17 As TextBox
    Private WithEvents TextBox18 As TextBox
    Private WithEvents TextBox19 As TextBox
    Private WithEvents TextBox20 As TextBox
    Private WithEvents TextBox21 As TextBox
    Private WithEvents TextBox22 As TextBox
    Private WithEvents TextBox23 As TextBox
    Private WithEvents TextBox24 As TextBox
    Private WithEvents TextBox25 As TextBox
    Private WithEvents TextBox26 As TextBox
    Private WithEvents TextBox27 As TextBox
    Private WithEvents TextBox28 As TextBox
    Private WithEvents TextBox29 As TextBox
    Private WithEvents Label14 As Label
    Private WithEvents Label15 As Label
    Private WithEvents Label44 As Label
    Private WithEvents TextBoxSupplyVoltage As TextBox
    Private WithEvents Label45 As Label
    Private WithEvents TextBoxInputData As TextBox
    Private WithEvents Label46 As Label
    Private WithEvents TextBoxVolume As TextBox
    Private WithEvents Label47 As Label
    Private WithEvents TextBoxPressure As TextBox
    Private WithEvents Label48 As Label
    Private WithEvents TextBoxAirTemperature As TextBox
    Private WithEvents Label49 As Label
    Private WithEvents TextBoxAltitude As TextBox
    Private WithEvents Label50 As Label
    Private WithEvents TextBox_Air_Density As TextBox
    Private WithEvents TextBoxErrCodeGET_FAN_CURVE As TextBox
    Private WithEvents ComboBoxMounting As ComboBox
    Private WithEvents TextBoxIdNo As TextBox
    Private WithEvents ComboBoxOption As ComboBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents CheckBox_LwA_out_dBA As CheckBox
    Friend WithEvents CheckBox_LwA_in_dBA As CheckBox
    Friend WithEvents CheckBox_I_A As CheckBox
    Friend WithEvents CheckBox_η_se_pro As CheckBox
    Friend WithEvents CheckBox_η_e_pro As CheckBox
    Friend WithEvents CheckBox_n_1min As CheckBox
    Friend WithEvents CheckBox_pe_w As CheckBox
    Friend WithEvents CheckBox_psf_pa As CheckBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents Label3 As Label
End Class
