' Fetches ventilator product lists and polynomial coefficients through the SET_XML_PATH_PC,
' GET_PRODUCTS_PC and GET_GRAPH_* calls and shows them on the form. Setting the XML path writes
' its return code into TextBox_DLL_Error_Code, and both the product fetch and the curve buttons go
' ahead only while that text is "0". The product reply is split into id/type pairs that fill two
' combo boxes and a list box, and the three are kept aligned by index. Each curve button stores
' itself in clickedButtonGlobal, then passes through check_products_prerequisite to
' list_item_Graph, which picks a GET_GRAPH call by mode string and hands the reply to
' show_Results_Graph to fill that button's panel.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls used by the methods below; WithEvents is what lets the Handles clauses on
    ''' ButtonGetProductsPC, ComboBoxIdNo, ComboBoxType and ListBoxProducts attach here.
    ''' </summary>
    Private WithEvents label23 As Label
    Private WithEvents label22 As Label
    Private WithEvents label21 As Label
    Private WithEvents label20 As Label
    Private WithEvents label19 As Label
    Private WithEvents label18 As Label
    Private WithEvents numericUpDown1 As NumericUpDown
    Private WithEvents label17 As Label
    Private WithEvents label16 As Label
    Private WithEvents label15 As Label
    Private WithEvents label14 As Label
    Private WithEvents label13 As Label
    Private WithEvents label12 As Label
    Private WithEvents label11 As Label
    Private WithEvents label10 As Label
    Private WithEvents label9 As Label
    Private WithEvents label8 As Label
    Private WithEvents label7 As Label
    Private WithEvents textBox133 As TextBox
    Private WithEvents groupBox4 As GroupBox
    Private WithEvents richTextBoxPolynom As RichTextBox
    Private WithEvents GroupBox3 As GroupBox
    Private WithEvents ButtonGetProductsPC As Button
    Private WithEvents Label4 As Label
    Private WithEvents Label5 As Label
    Private WithEvents Label6 As Label
    Private WithEvents TextBoxElements As TextBox
    Private WithEvents ComboBoxType As ComboBox
    Private WithEvents ComboBoxIdNo As ComboBox
    Private WithEvents ListBoxProducts As ListBox

    Private Sub show_results(ByVal productsIntern As Integer, ByVal fanStringIntern As String)
        Dim fanStringCount As Integer = 0
        Dim count As Integer = 0
        Dim splitProducts() As String

        ListBoxProducts.Items.Clear()
        ComboBoxIdNo.Items.Clear()
        ComboBoxType.Items.Clear()


        ' The reply is read as alternating id and type fields, for example "A1;T1;B2;T2;". That
        ' splits into five parts, the last one empty.
        splitProducts = fanStringIntern.Split(";"c)

        ' Stopping at Length - 1 takes only complete pairs and drops the trailing piece. For the
        ' five-part example the loop runs at 0 and 2 and stops at 4, giving count 2.
        While fanStringCount < (splitProducts.Length - 1)
            count = count + 1 'count listBox elements

            ' Combo entry i, type combo entry i and list row i + 2 all describe the same product,
            ' and the selection handlers rely on that order.
            ComboBoxIdNo.Items.Add(splitProducts(fanStringCount)) 'add id no passible values to combobox

            'add list box values
            ListBoxProducts.Items.Add(count & ": " & splitProducts(fanStringCount) & " | " & splitProducts((fanStringCount + 1)))

            ComboBoxType.Items.Add(splitProducts(fanStringCount + 1))  'add type passible values to combobox

            fanStringCount = fanStringCount + 2
        End While

        'clear string
        fanStringIntern = ""

        ' The two header rows are inserted after the loop, so every product row sits two places
        ' below its combo index.
        ListBoxProducts.Items.Insert(0, "Number of existing ventilators: " & count)
        ListBoxProducts.Items.Insert(1, "-------------------------------------------")

        ' Selecting the first product fires the combo selection handlers, which also highlight
        ' list row 2. With no products, nothing is selected.
        If count > 0 Then
            ComboBoxIdNo.SelectedIndex = 0
            ComboBoxType.SelectedIndex = 0
        End If

        TextBoxElements.Text = count.ToString()

    End Sub

    'Delete the textbox fields on the detailed panel
    Private Sub clear_polynom_fields_this()
        richTextBoxPolynom.Clear()

        ' Clears only the text boxes in the clicked button's own container, so clickedButtonGlobal
        ' must be set before this is called.
        For Each txt As TextBox In clickedButtonGlobal.Parent.Controls.OfType(Of TextBox)()
            txt.Clear()
        Next
    End Sub

    'Delete all textbox fields on detailed panel
    Private Sub clear_polynom_fields_all()
        richTextBoxPolynom.Clear()

        ' Clears every coefficient box in every panel of groupBox1, used when no curve can be
        ' shown.
        For Each pan As Panel In groupBox1.Controls.OfType(Of Panel)()
            For Each txt As TextBox In pan.Controls.OfType(Of TextBox)()
                txt.Clear()
            Next
        Next

    End Sub

    Private Sub check_density()
        ' An empty density is accepted as is and goes into the request as an empty field.
        If textBoxDensity.Text <> "" Then
            Dim density As Double

            ' The range 0.6 to 1.45 is inclusive. Text that is not a number is refused the same
            ' way.
            If Not Double.TryParse(textBoxDensity.Text, density) OrElse (density > 1.45) Or (density < 0.6) Then
                textBoxDensity.Text = ""
                labelDensityErr.Text = "Density not valid!"

                Dim message As New System.Text.StringBuilder

                message.Append("Density not valid!")
                message.Append(vbCrLf)
                message.Append("Allowed values are from [0.6] to [1.45].")
                message.Append(vbCrLf)
                message.Append("For floating values please check if you've wrote ")
                message.Append("a comma[,] or dot [.] according to your region!")

                MessageBox.Show(message.ToString, "Density not valid!")

                ' Returning here does not stop the caller: check_products_prerequisite still goes
                ' on to list_item_Graph, now with the density text emptied.
                Return

            Else
                labelDensityErr.Text = ""
            End If
        End If

    End Sub

    Private Sub check_products_prerequisite(Mode As String)
        ' A product must be chosen and the last SET_XML_PATH_PC result must have been 0. Both
        ' sides are always evaluated, since And does not short-circuit.
        If (ComboBoxIdNo.Text <> "") And (TextBox_DLL_Error_Code.Text = "0") Then

            check_density()

            ' The old coefficients of the clicked panel are cleared before the new ones are
            ' written, so boxes that get no value stay empty.
            clear_polynom_fields_this()

            list_item_Graph(Mode)
        Else
            clear_polynom_fields_all()

            Dim message As New System.Text.StringBuilder

            message.Append("A prerequisite is not set! " & vbCrLf)
            message.Append("Please check if you've chosen a product! " & vbCrLf)

            MessageBox.Show(message.ToString, "Prerequisite not set")
        End If

    End Sub

    ' Mode
    ' "Pfa_PC" , "N_PC" , "Pt_PC" , "Eta_PC" , "P1_PC" , 
    ' "I_PC" , "Md_PC" , "MEta_PC" , "LpA_PC" , "LwA_PC" ,
    ' "RPM_PC" , "Sound_PC"

    Private Sub list_item_Graph(ByVal Mode As String)
        Dim results As String
        Dim returnError As Int32 = 99

        ' The request is product id, the numericUpDown1 value and density, each ending in ';', for
        ' example "V10;1450;1.2;".
        Dim inputData As String = ComboBoxIdNo.Text & ";" _
        & numericUpDown1.Value.ToString & ";" _
        & textBoxDensity.Text & ";"

        ' The result string starts as 4000 NUL characters and is passed to whichever GET_GRAPH
        ' call the mode selects.
        results = New String(Chr(0), 4000)

        ' Mode must match one of these strings exactly. Any other mode calls nothing, shows no
        ' graph and leaves returnError at 99.
        Select Case Mode
            Case "Pfa_PC"
                returnError = GET_GRAPH_PFA_PC(inputData, results)

                ' The reply is displayed whatever return code the call gave; that code is only
                ' shown in textBox133 afterwards.
                show_Results_Graph(results)

            Case "N_PC"
                returnError = GET_GRAPH_N_PC(inputData, results)

                show_Results_Graph(results)

            Case "Pt_PC"
                returnError = GET_GRAPH_PT_PC(inputData, results)

                show_Results_Graph(results)

            Case "Eta_PC"

                returnError = GET_GRAPH_ETA_PC(inputData, results)

                show_Results_Graph(results)

            Case "P1_PC"

                returnError = GET_GRAPH_POWER_PC(inputData, results)

                show_Results_Graph(results)

            Case "I_PC"

                returnError = GET_GRAPH_I_PC(inputData, results)

                show_Results_Graph(results)

            Case "Md_PC"

                returnError = GET_GRAPH_MD_PC(inputData, results)

                show_Results_Graph(results)

            Case "MEta_PC"

                returnError = GET_GRAPH_META_PC(inputData, results)

                show_Results_Graph(results)

            Case "LpA_PC"

                returnError = GET_GRAPH_SOUNDPRESSURE_PC(inputData, results)

                show_Results_Graph(results)

            Case "LwA_PC"

                returnError = GET_GRAPH_SOUNDPOWER_PC(inputData, results)

                show_Results_Graph(results)

            Case "RPM_PC"

                returnError = GET_GRAPH_RPM_PC(inputData, results)

                show_Results_Graph(results)

            Case "Sound_PC"

                returnError = GET_GRAPH_SOUND_PC(inputData, results)

                show_Results_Graph(results)

        End Select

        textBox133.Text = Convert.ToString(returnError)

    End Sub

    Private Sub show_Results_Graph(ByVal inputDataIntern As String)
        Dim count As Integer = 0
        Dim splitData() As String

        Dim stringBuilder As New System.Text.StringBuilder

        Dim stringBuilderPolynom As New System.Text.StringBuilder

        'Delete everything within the tab
        richTextBoxPolynom.Clear()

        splitData = inputDataIntern.Split(";"c)

        ' Length - 2 is the last value before the trailing empty piece, so values are read from
        ' the end back to the start. For "a;b;c;" the index starts at 2, and c becomes the V^0
        ' coefficient, b V^1 and a V^2.
        Dim length As Integer = (splitData.Length - 2)

        'add name and unit
        richTextBoxPolynom.Text += clickedButtonGlobal.Text
        richTextBoxPolynom.Text += vbCrLf
        richTextBoxPolynom.Text += "-------------------------------------------"
        richTextBoxPolynom.Text += vbCrLf


        stringBuilderPolynom.Append(clickedButtonGlobal.Text & "=")

        ' Text boxes are filled in the order of the parent's Controls collection. Values beyond
        ' the number of boxes are ignored, and boxes beyond the number of values are left as
        ' cleared.
        For Each txt As TextBox In clickedButtonGlobal.Parent.Controls.OfType(Of TextBox)()
            If length >= 0 Then

                Dim toDouble As Double = Convert.ToDouble(splitData(length))

                ' Scientific format with seven decimals, for example 1234.5 becomes
                ' "1.2345000E+03".
                splitData(length) = String.Format("{0:0.0000000E+00}", toDouble)

                ' write to textbox
                txt.Text = splitData(length)

                stringBuilder.Append("V^")

                stringBuilderPolynom.Append("(")
                stringBuilderPolynom.Append(splitData(length))
                stringBuilderPolynom.Append("*")
                stringBuilderPolynom.Append("V^")
                stringBuilderPolynom.Append(count)
                stringBuilderPolynom.Append(")+")

                stringBuilder.Append(count)

                count = count + 1

                stringBuilder.Append(vbTab)

                stringBuilder.Append(splitData(length))
                length = length - 1

                ' Each panel line reads "V^n", a tab, then the coefficient.
                richTextBoxPolynom.Text += stringBuilder.ToString & vbCrLf

                stringBuilder.Clear()
            End If
        Next

        'Read last char
        If (stringBuilderPolynom(stringBuilderPolynom.Length - 1) = "+") Then
            stringBuilderPolynom.Remove(stringBuilderPolynom.Length - 1, 1)
        End If

        richTextBoxPolynom.Text += vbCrLf & stringBuilderPolynom.ToString
    End Sub

    Private Sub btn_Set_XML_Path_PC_Click(sender As Object, e As EventArgs) Handles btn_Set_XML_Path_PC.Click
        Dim returnValue As Int32

        SET_XML_PATH_PC(TextBox_Pfad.Text)

        returnValue = SET_XML_PATH_PC(TextBox_Pfad.Text)

        ' A return value of 0 is the only one counted as connected.
        If returnValue = 0 Then
            TextBox_Status.Text = ""
            TextBox_Status.Text = "Connected"
        Else
            TextBox_Status.Text = ""
            TextBox_Status.Text = "The path does not exist"
        End If

        TextBox_DLL_Error_Code.Text = ""
        ' This text is the gate that ButtonGetProductsPC_Click and check_products_prerequisite
        ' compare with "0".
        TextBox_DLL_Error_Code.Text = Convert.ToString(returnValue)
    End Sub

    Private Sub ButtonGetProductsPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetProductsPC.Click
        If (TextBox_DLL_Error_Code.Text = "0") Then

            Dim results As String
            Dim returnError As Int32 = 99

            results = New String(Chr(0), 4000)

            returnError = GET_PRODUCTS_PC(results)

            ' returnError is passed along but not read by show_results; the product list is built
            ' from the string alone.
            show_results(returnError, results)
        Else
            ' Without a connected path, all product selections are emptied so no stale id can
            ' reach a curve request.
            Me.TextBoxElements.Clear()
            Me.ComboBoxIdNo.Items.Clear()
            Me.ComboBoxIdNo.Text = ""
            Me.ComboBoxType.Items.Clear()
            Me.ComboBoxType.Text = ""
            Me.ListBoxProducts.Items.Clear()

            MessageBox.Show("No database selected")
        End If
    End Sub

    ''' <summary>
    ''' Each curve button first stores itself as the sender, because the clear and display steps use
    ''' its Parent container and its Text, and then passes its mode string. The handlers below
    ''' follow the same pattern.
    ''' </summary>
    Private Sub button13_Click(sender As Object, e As EventArgs) Handles button13.Click
        clickedButtonGlobal = sender

        check_products_prerequisite("Pfa_PC")
    End Sub

    Private Sub button14_Click(sender As Object, e As EventArgs) Handles button14.Click
        clickedButtonGlobal = sender

        check_products_prerequisite("N_PC")
    End Sub

    Private Sub button15_Click(sender As Object, e As EventArgs) Handles button15.Click
        clickedButtonGlobal = sender

        check_products_prerequisite("Pt_PC")
    End Sub

    Private Sub button16_Click(sender As Object, e As EventArgs) Handles button16.Click
        clickedButtonGlobal = sender

        check_products_prerequisite("Eta_PC")
    End Sub

    Private Sub button17_Click(sender As Object, e As EventArgs) Handles button17.Click
        clickedButtonGlobal = sender

        check_products_prerequisite("P1_PC")
    End Sub

    Private Sub button18_Click(sender As Object, e As EventArgs) Handles button18.Click
        clickedButtonGlobal = sender

        check_products_prerequisite("I_PC")
    End Sub

    Private Sub button19_Click(sender As Object, e As EventArgs) Handles button19.Click
        clickedButtonGlobal = sender

        check_products_prerequisite("Md_PC")
    End Sub

    Private Sub button20_Click(sender As Object, e As EventArgs) Handles button20.Click
        clickedButtonGlobal = sender

        check_products_prerequisite("MEta_PC")
    End Sub

    Private Sub button21_Click(sender As Object, e As EventArgs) Handles button21.Click
        clickedButtonGlobal = sender

        check_products_prerequisite("LpA_PC")
    End Sub

    Private Sub button22_Click(sender As Object, e As EventArgs) Handles button22.Click
        clickedButtonGlobal = sender

        check_products_prerequisite("LwA_PC")
    End Sub

    Private Sub button23_Click(sender As Object, e As EventArgs) Handles button23.Click
        clickedButtonGlobal = sender

        check_products_prerequisite("RPM_PC")
    End Sub

    Private Sub button24_Click(sender As Object, e As EventArgs) Handles button24.Click
        clickedButtonGlobal = sender

        check_products_prerequisite("Sound_PC")
    End Sub

    Private Sub comboBoxIdNo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxIdNo.SelectedIndexChanged
        ' Mirrors the id combo's index onto the type combo and onto the list box row, shifted past
        ' the two header rows.
        ComboBoxType.SelectedIndex = Me.ComboBoxIdNo.SelectedIndex
        ListBoxProducts.SelectedIndex = ComboBoxIdNo.SelectedIndex + 2
    End Sub

    Private Sub comboBoxType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxType.SelectedIndexChanged
        ' The same index mapping as the id combo handler, starting from the type combo.
        ComboBoxIdNo.SelectedIndex = ComboBoxType.SelectedIndex
        ListBoxProducts.SelectedIndex = ComboBoxType.SelectedIndex + 2
    End Sub

    Private Sub listBoxProducts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxProducts.SelectedIndexChanged
        ' Rows 0 and 1 are the count and separator headers and have no matching combo entry; -1 is
        ' no row.
        If ListBoxProducts.SelectedIndex > 1 Then
            ComboBoxIdNo.SelectedIndex = ListBoxProducts.SelectedIndex - 2
            ComboBoxType.SelectedIndex = ListBoxProducts.SelectedIndex - 2
        End If
    End Sub


End Class
