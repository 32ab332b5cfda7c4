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
        Me.groupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.textBoxSeparator = New System.Windows.Forms.TextBox()
        Me.listBox_dimensions = New System.Windows.Forms.ListBox()
        Me.buttonGetDimensionsPC = New System.Windows.Forms.Button()
        Me.label69 = New System.Windows.Forms.Label()
        Me.TextBoxErrCodeDimensions = New System.Windows.Forms.TextBox()
        Me.label62 = New System.Windows.Forms.Label()
        Me.TextBoxIdNoDimensions = New System.Windows.Forms.TextBox()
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
        Me.groupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'groupBox5
        '
        Me.groupBox5.Controls.Add(Me.Label7)
        Me.groupBox5.Controls.Add(Me.textBoxSeparator)
        Me.groupBox5.Controls.Add(Me.listBox_dimensions)
        Me.groupBox5.Controls.Add(Me.buttonGetDimensionsPC)
        Me.groupBox5.Controls.Add(Me.label69)
        Me.groupBox5.Controls.Add(Me.TextBoxErrCodeDimensions)
        Me.groupBox5.Controls.Add(Me.label62)
        Me.groupBox5.Controls.Add(Me.TextBoxIdNoDimensions)
        Me.groupBox5.Location = New System.Drawing.Point(12, 249)
        Me.groupBox5.Name = "groupBox5"
        Me.groupBox5.Size = New System.Drawing.Size(680, 198)
        Me.groupBox5.TabIndex = 125
        Me.groupBox5.TabStop = False
        Me.groupBox5.Text = "Fan and motor data"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 115)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Separator:"
        '
        'textBoxSeparator
        '
        Me.textBoxSeparator.BackColor = System.Drawing.Color.White
        Me.textBoxSeparator.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textBoxSeparator.Location = New System.Drawing.Point(6, 131)
        Me.textBoxSeparator.Name = "textBoxSeparator"
        Me.textBoxSeparator.Size = New System.Drawing.Size(28, 26)
        Me.textBoxSeparator.TabIndex = 34
        Me.textBoxSeparator.Text = ";"
        Me.textBoxSeparator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'listBox_dimensions
        '
        Me.listBox_dimensions.FormattingEnabled = True
        Me.listBox_dimensions.Location = New System.Drawing.Point(148, 64)
        Me.listBox_dimensions.Name = "listBox_dimensions"
        Me.listBox_dimensions.Size = New System.Drawing.Size(523, 121)
        Me.listBox_dimensions.TabIndex = 19
        '
        'buttonGetDimensionsPC
        '
        Me.buttonGetDimensionsPC.Location = New System.Drawing.Point(6, 65)
        Me.buttonGetDimensionsPC.Name = "buttonGetDimensionsPC"
        Me.buttonGetDimensionsPC.Size = New System.Drawing.Size(124, 40)
        Me.buttonGetDimensionsPC.TabIndex = 17
        Me.buttonGetDimensionsPC.Text = "Get Dimensions PC"
        Me.buttonGetDimensionsPC.UseVisualStyleBackColor = True
        '
        'label69
        '
        Me.label69.AutoSize = True
        Me.label69.Location = New System.Drawing.Point(148, 22)
        Me.label69.Name = "label69"
        Me.label69.Size = New System.Drawing.Size(57, 13)
        Me.label69.TabIndex = 16
        Me.label69.Text = "ErrorCode:"
        '
        'TextBoxErrCodeDimensions
        '
        Me.TextBoxErrCodeDimensions.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBoxErrCodeDimensions.Location = New System.Drawing.Point(148, 38)
        Me.TextBoxErrCodeDimensions.Name = "TextBoxErrCodeDimensions"
        Me.TextBoxErrCodeDimensions.ReadOnly = True
        Me.TextBoxErrCodeDimensions.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxErrCodeDimensions.TabIndex = 15
        '
        'label62
        '
        Me.label62.AutoSize = True
        Me.label62.Location = New System.Drawing.Point(285, 22)
        Me.label62.Name = "label62"
        Me.label62.Size = New System.Drawing.Size(61, 13)
        Me.label62.TabIndex = 2
        Me.label62.Text = "Product ID:"
        '
        'TextBoxIdNoDimensions
        '
        Me.TextBoxIdNoDimensions.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBoxIdNoDimensions.Location = New System.Drawing.Point(285, 38)
        Me.TextBoxIdNoDimensions.Name = "TextBoxIdNoDimensions"
        Me.TextBoxIdNoDimensions.ReadOnly = True
        Me.TextBoxIdNoDimensions.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxIdNoDimensions.TabIndex = 1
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
        Me.GroupBox3.TabIndex = 124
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
        Me.Label2.TabIndex = 123
        Me.Label2.Text = "Status:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(326, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 122
        Me.Label1.Text = "DLL Error Code:"
        '
        'btn_Set_XML_Path_PC
        '
        Me.btn_Set_XML_Path_PC.Location = New System.Drawing.Point(12, 12)
        Me.btn_Set_XML_Path_PC.Name = "btn_Set_XML_Path_PC"
        Me.btn_Set_XML_Path_PC.Size = New System.Drawing.Size(125, 23)
        Me.btn_Set_XML_Path_PC.TabIndex = 121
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
        Me.TextBox_Status.TabIndex = 120
        '
        'TextBox_DLL_Error_Code
        '
        Me.TextBox_DLL_Error_Code.BackColor = System.Drawing.Color.PapayaWhip
        Me.TextBox_DLL_Error_Code.Location = New System.Drawing.Point(411, 14)
        Me.TextBox_DLL_Error_Code.Name = "TextBox_DLL_Error_Code"
        Me.TextBox_DLL_Error_Code.ReadOnly = True
        Me.TextBox_DLL_Error_Code.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_DLL_Error_Code.TabIndex = 119
        '
        'TextBox_Pfad
        '
        Me.TextBox_Pfad.Location = New System.Drawing.Point(12, 43)
        Me.TextBox_Pfad.Name = "TextBox_Pfad"
        Me.TextBox_Pfad.Size = New System.Drawing.Size(680, 20)
        Me.TextBox_Pfad.TabIndex = 118
        Me.TextBox_Pfad.Text = "C:\EDM\ps\data\Centrifugal_fans_ECAC_airconditioning_technology"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(709, 461)
        Me.Controls.Add(Me.groupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_Set_XML_Path_PC)
        Me.Controls.Add(Me.TextBox_Status)
        Me.Controls.Add(Me.TextBox_DLL_Error_Code)
        Me.Controls.Add(Me.TextBox_Pfad)
        Me.Name = "Form1"
        Me.Text = "VB.net__Get__Dimensions__PC"
        Me.groupBox5.ResumeLayout(False)
        Me.groupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents groupBox5 As System.Windows.Forms.GroupBox
    Private WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents textBoxSeparator As System.Windows.Forms.TextBox
    Private WithEvents listBox_dimensions As System.Windows.Forms.ListBox
    Private WithEvents buttonGetDimensionsPC As System.Windows.Forms.Button
    Private WithEvents label69 As System.Windows.Forms.Label
    Private WithEvents TextBoxErrCodeDimensions As System.Windows.Forms.TextBox
    Private WithEvents label62 As System.Windows.Forms.Label
    Private WithEvents TextBoxIdNoDimensions As System.Windows.Forms.TextBox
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
