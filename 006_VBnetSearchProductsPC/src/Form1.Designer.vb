<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.label10 = New System.Windows.Forms.Label()
        Me.textBoxAirDensity = New System.Windows.Forms.TextBox()
        Me.label11 = New System.Windows.Forms.Label()
        Me.label12 = New System.Windows.Forms.Label()
        Me.label43 = New System.Windows.Forms.Label()
        Me.Edit_Hoehe_Box = New System.Windows.Forms.TextBox()
        Me.label42 = New System.Windows.Forms.Label()
        Me.Edit_Breite_Box = New System.Windows.Forms.TextBox()
        Me.label26 = New System.Windows.Forms.Label()
        Me.textBoxToleranz = New System.Windows.Forms.TextBox()
        Me.textBoxAirVolume = New System.Windows.Forms.TextBox()
        Me.textBoxPressureDifference = New System.Windows.Forms.TextBox()
        Me.listBox_search_products = New System.Windows.Forms.ListBox()
        Me.buttonSearchProducts = New System.Windows.Forms.Button()
        Me.label9 = New System.Windows.Forms.Label()
        Me.textBoxNumberOfElementsSearchProducts = New System.Windows.Forms.TextBox()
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
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.label10)
        Me.groupBox1.Controls.Add(Me.textBoxAirDensity)
        Me.groupBox1.Controls.Add(Me.label11)
        Me.groupBox1.Controls.Add(Me.label12)
        Me.groupBox1.Controls.Add(Me.label43)
        Me.groupBox1.Controls.Add(Me.Edit_Hoehe_Box)
        Me.groupBox1.Controls.Add(Me.label42)
        Me.groupBox1.Controls.Add(Me.Edit_Breite_Box)
        Me.groupBox1.Controls.Add(Me.label26)
        Me.groupBox1.Controls.Add(Me.textBoxToleranz)
        Me.groupBox1.Controls.Add(Me.textBoxAirVolume)
        Me.groupBox1.Controls.Add(Me.textBoxPressureDifference)
        Me.groupBox1.Controls.Add(Me.listBox_search_products)
        Me.groupBox1.Controls.Add(Me.buttonSearchProducts)
        Me.groupBox1.Controls.Add(Me.label9)
        Me.groupBox1.Controls.Add(Me.textBoxNumberOfElementsSearchProducts)
        Me.groupBox1.Location = New System.Drawing.Point(12, 249)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(888, 287)
        Me.groupBox1.TabIndex = 127
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Search products"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(165, 107)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(58, 13)
        Me.label10.TabIndex = 83
        Me.label10.Text = "Air density:"
        '
        'textBoxAirDensity
        '
        Me.textBoxAirDensity.Location = New System.Drawing.Point(276, 104)
        Me.textBoxAirDensity.Name = "textBoxAirDensity"
        Me.textBoxAirDensity.Size = New System.Drawing.Size(49, 20)
        Me.textBoxAirDensity.TabIndex = 84
        Me.textBoxAirDensity.Text = "1,15"
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(165, 27)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(59, 13)
        Me.label11.TabIndex = 81
        Me.label11.Text = "Air volume:"
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(165, 53)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(101, 13)
        Me.label12.TabIndex = 82
        Me.label12.Text = "Pressure difference:"
        '
        'label43
        '
        Me.label43.AutoSize = True
        Me.label43.Location = New System.Drawing.Point(103, 159)
        Me.label43.Name = "label43"
        Me.label43.Size = New System.Drawing.Size(168, 13)
        Me.label43.TabIndex = 80
        Me.label43.Text = "H = height installation space [mm]:"
        '
        'Edit_Hoehe_Box
        '
        Me.Edit_Hoehe_Box.Location = New System.Drawing.Point(276, 156)
        Me.Edit_Hoehe_Box.Name = "Edit_Hoehe_Box"
        Me.Edit_Hoehe_Box.Size = New System.Drawing.Size(49, 20)
        Me.Edit_Hoehe_Box.TabIndex = 79
        Me.Edit_Hoehe_Box.Text = "600"
        '
        'label42
        '
        Me.label42.AutoSize = True
        Me.label42.Location = New System.Drawing.Point(103, 133)
        Me.label42.Name = "label42"
        Me.label42.Size = New System.Drawing.Size(163, 13)
        Me.label42.TabIndex = 78
        Me.label42.Text = "B = width installation space [mm]:"
        '
        'Edit_Breite_Box
        '
        Me.Edit_Breite_Box.Location = New System.Drawing.Point(276, 130)
        Me.Edit_Breite_Box.Name = "Edit_Breite_Box"
        Me.Edit_Breite_Box.Size = New System.Drawing.Size(49, 20)
        Me.Edit_Breite_Box.TabIndex = 77
        Me.Edit_Breite_Box.Text = "600"
        '
        'label26
        '
        Me.label26.AutoSize = True
        Me.label26.Location = New System.Drawing.Point(165, 79)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(51, 13)
        Me.label26.TabIndex = 76
        Me.label26.Text = "Toleranz:"
        '
        'textBoxToleranz
        '
        Me.textBoxToleranz.Location = New System.Drawing.Point(276, 76)
        Me.textBoxToleranz.Name = "textBoxToleranz"
        Me.textBoxToleranz.Size = New System.Drawing.Size(49, 20)
        Me.textBoxToleranz.TabIndex = 75
        Me.textBoxToleranz.Text = "50"
        '
        'textBoxAirVolume
        '
        Me.textBoxAirVolume.Location = New System.Drawing.Point(276, 24)
        Me.textBoxAirVolume.Name = "textBoxAirVolume"
        Me.textBoxAirVolume.Size = New System.Drawing.Size(49, 20)
        Me.textBoxAirVolume.TabIndex = 74
        Me.textBoxAirVolume.Text = "6000"
        '
        'textBoxPressureDifference
        '
        Me.textBoxPressureDifference.Location = New System.Drawing.Point(276, 50)
        Me.textBoxPressureDifference.Name = "textBoxPressureDifference"
        Me.textBoxPressureDifference.Size = New System.Drawing.Size(49, 20)
        Me.textBoxPressureDifference.TabIndex = 73
        Me.textBoxPressureDifference.Text = "450"
        '
        'listBox_search_products
        '
        Me.listBox_search_products.FormattingEnabled = True
        Me.listBox_search_products.Location = New System.Drawing.Point(345, 64)
        Me.listBox_search_products.Name = "listBox_search_products"
        Me.listBox_search_products.Size = New System.Drawing.Size(537, 212)
        Me.listBox_search_products.TabIndex = 19
        '
        'buttonSearchProducts
        '
        Me.buttonSearchProducts.Location = New System.Drawing.Point(9, 24)
        Me.buttonSearchProducts.Name = "buttonSearchProducts"
        Me.buttonSearchProducts.Size = New System.Drawing.Size(136, 40)
        Me.buttonSearchProducts.TabIndex = 17
        Me.buttonSearchProducts.Text = "SEARCH_PRODUCTS"
        Me.buttonSearchProducts.UseVisualStyleBackColor = True
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(345, 22)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(105, 13)
        Me.label9.TabIndex = 16
        Me.label9.Text = "Number of Elements:"
        '
        'textBoxNumberOfElementsSearchProducts
        '
        Me.textBoxNumberOfElementsSearchProducts.BackColor = System.Drawing.Color.PapayaWhip
        Me.textBoxNumberOfElementsSearchProducts.Location = New System.Drawing.Point(345, 38)
        Me.textBoxNumberOfElementsSearchProducts.Name = "textBoxNumberOfElementsSearchProducts"
        Me.textBoxNumberOfElementsSearchProducts.ReadOnly = True
        Me.textBoxNumberOfElementsSearchProducts.Size = New System.Drawing.Size(100, 20)
        Me.textBoxNumberOfElementsSearchProducts.TabIndex = 15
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
        Me.GroupBox3.TabIndex = 126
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
        Me.Label2.Location = New System.Drawing.Point(725, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 125
        Me.Label2.Text = "Status:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(534, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = "DLL Error Code:"
        '
        'btn_Set_XML_Path_PC
        '
        Me.btn_Set_XML_Path_PC.Location = New System.Drawing.Point(12, 12)
        Me.btn_Set_XML_Path_PC.Name = "btn_Set_XML_Path_PC"
        Me.btn_Set_XML_Path_PC.Size = New System.Drawing.Size(125, 23)
        Me.btn_Set_XML_Path_PC.TabIndex = 123
        Me.btn_Set_XML_Path_PC.Text = "Set_XML_Path_PC"
        Me.btn_Set_XML_Path_PC.UseVisualStyleBackColor = True
        '
        'TextBox_Status
        '
        Me.TextBox_Status.Location = New System.Drawing.Point(771, 17)
        Me.TextBox_Status.Name = "TextBox_Status"
        Me.TextBox_Status.Size = New System.Drawing.Size(129, 20)
        Me.TextBox_Status.TabIndex = 122
        '
        'TextBox_DLL_Error_Code
        '
        Me.TextBox_DLL_Error_Code.Location = New System.Drawing.Point(619, 17)
        Me.TextBox_DLL_Error_Code.Name = "TextBox_DLL_Error_Code"
        Me.TextBox_DLL_Error_Code.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_DLL_Error_Code.TabIndex = 121
        '
        'TextBox_Pfad
        '
        Me.TextBox_Pfad.Location = New System.Drawing.Point(12, 43)
        Me.TextBox_Pfad.Name = "TextBox_Pfad"
        Me.TextBox_Pfad.Size = New System.Drawing.Size(888, 20)
        Me.TextBox_Pfad.TabIndex = 120
        Me.TextBox_Pfad.Text = "C:\EDM\ps\data\Centrifugal_fans_ECAC_airconditioning_technology"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 540)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_Set_XML_Path_PC)
        Me.Controls.Add(Me.TextBox_Status)
        Me.Controls.Add(Me.TextBox_DLL_Error_Code)
        Me.Controls.Add(Me.TextBox_Pfad)
        Me.Name = "Form1"
        Me.Text = "VB.net__Search__Products__PC"
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents textBoxAirDensity As System.Windows.Forms.TextBox
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents label43 As System.Windows.Forms.Label
    Private WithEvents Edit_Hoehe_Box As System.Windows.Forms.TextBox
    Private WithEvents label42 As System.Windows.Forms.Label
    Private WithEvents Edit_Breite_Box As System.Windows.Forms.TextBox
    Private WithEvents label26 As System.Windows.Forms.Label
    Private WithEvents textBoxToleranz As System.Windows.Forms.TextBox
    Private WithEvents textBoxAirVolume As System.Windows.Forms.TextBox
    Private WithEvents textBoxPressureDifference As System.Windows.Forms.TextBox
    Private WithEvents listBox_search_products As System.Windows.Forms.ListBox
    Private WithEvents buttonSearchProducts As System.Windows.Forms.Button
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents textBoxNumberOfElementsSearchProducts As System.Windows.Forms.TextBox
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
