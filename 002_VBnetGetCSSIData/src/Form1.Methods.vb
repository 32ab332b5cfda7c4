' Drives a native library through semicolon-separated text: SET_XML_PATH_PC selects a data path,
' GET_PRODUCTS_PC fills a buffer with fan id/type pairs, and GET_CCSI_DATA takes a fan query and
' returns a list of result fields. The path call's return code is stored as text in
' TextBox_DLL_Error_Code, and both later buttons go ahead only while that text is "0". Loaded
' products appear in two parallel combo boxes and a list box with two header lines. Three
' selection handlers keep these in step using an offset of 2. A query is built into sbInputData by
' get_input_value, and the returned fields are spread over numbered text boxes and a labelled
' list. On startup, Timer1 then Timer2 chain a command-line path, the path call and the product
' load.
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Properties"

    '-----------------------------------------------------------------------------------
    '***   Fields   ***
    '-----------------------------------------------------------------------------------

    Private WithEvents ButtonGetProductsPC As Button
    ''' <summary>
    ''' Holds the product count written by show_results. ButtonGetCCSIDATA_Click treats an empty
    ''' value as no products loaded, but "0" counts as loaded.
    ''' </summary>
    Private WithEvents TextBoxElements As TextBox
    ''' <summary>
    ''' ComboBoxType and ComboBoxIdNo are filled in the same loop, so a given index refers to the
    ''' same fan in both.
    ''' </summary>
    Private WithEvents ComboBoxType As ComboBox
    Private WithEvents ComboBoxIdNo As ComboBox
    ''' <summary>
    ''' Fan k (from 0) sits at index k + 2, because show_results puts a count line and a separator
    ''' line first.
    ''' </summary>
    Private WithEvents ListBoxProducts As ListBox
    ''' <summary>
    ''' Every TextBox placed directly on TabPage1 or TabPage2 is blanked when
    ''' ButtonGetCCSIDATA_Click refuses to query.
    ''' </summary>
    Private WithEvents TabPage1 As TabPage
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
    ''' <summary>
    ''' Receives one line per result field 0 to 58, each being the value followed by its label from
    ''' LB.
    ''' </summary>
    Private WithEvents ListBox1 As System.Windows.Forms.ListBox
    Private WithEvents Label74 As System.Windows.Forms.Label
    Private WithEvents Label78 As System.Windows.Forms.Label
    Private WithEvents TextBox46 As System.Windows.Forms.TextBox
    Private WithEvents TextBox58 As System.Windows.Forms.TextBox
    Private WithEvents TextBox59 As System.Windows.Forms.TextBox
    Private WithEvents TextBox60 As System.Windows.Forms.TextBox
    Private WithEvents TextBox61 As System.Windows.Forms.TextBox

#End Region

#Region "Methods"

    '---------------------------------------------------------------
    Private Sub show_results(productsIntern As Integer, fanStringIntern As String)
        ' i walks the split array two entries at a time (id, then type), and anz counts the pairs
        ' taken.
        Dim i As Integer = 0
        Dim anz As Integer = 0
        Dim tempStringIntern As String() = Nothing

        '----------------------------------------------------------------------------
        ListBoxProducts.Items.Clear()
        ComboBoxIdNo.Items.Clear()
        ComboBoxType.Items.Clear()

        ' The buffer is read as alternating id and type entries separated by semicolons, so a
        ' pair's id is at an even index and its type at the next odd index.
        tempStringIntern = fanStringIntern.Split(";")
        ' Testing i < Length - 1 guarantees that i + 1 exists, so a final entry without a partner
        ' is dropped. For example, "A1;T1;A2;T2;" followed by NUL padding splits into 5 entries. i
        ' = 0 and 2 pass, i = 4 fails because 4 < 4 is false, and anz ends at 2.
        While (i < tempStringIntern.Length - 1)
            anz += 1
            ComboBoxIdNo.Items.Add(tempStringIntern(i))
            ' Display numbering starts at 1 from anz, while the combo indices start at 0.
            ListBoxProducts.Items.Add(anz & ": " & tempStringIntern(i) & " | " & tempStringIntern(i + 1))
            ComboBoxType.Items.Add(tempStringIntern(i + 1))
            i += 2
        End While
        fanStringIntern = ""
        ' The header lines are inserted only after the loop, which pushes every fan line down by
        ' two. This is the offset of 2 that the three SelectedIndexChanged handlers rely on.
        ListBoxProducts.Items.Insert(0, ("Number of existing ventilators: " & anz))
        ListBoxProducts.Items.Insert(1, ("-------------------------------------------"))

        ' With no pairs parsed, the combos are empty and no fan is selected. Otherwise this raises
        ' comboBoxIdNo_SelectedIndexChanged, which selects the first fan in the other lists and
        ' fills TextBoxIdNo.
        If anz > 0 Then
            ComboBoxIdNo.SelectedIndex = 0
            ComboBoxType.SelectedIndex = 0
        End If

        ' With no pairs this writes "0", not an empty string, so the query button still treats
        ' products as loaded.
        TextBoxElements.Text = anz.ToString
    End Sub

    '---------------------------------------------------------------
    Private Function list_item_CCSI_Data(ByVal sbInputDataIntern As StringBuilder)
        '----------------------------------------------------------------------------
        ' variables
        Dim charBuffer As String
        ' Starts at 99 and is replaced by whatever GET_CCSI_DATA returns.
        Dim errcode As Integer = 99

        '----------------------------------------------------------------------------
        ' preparation
        Dim inputData As String = Convert.ToString(sbInputDataIntern)
        ' 4000 NUL characters. The results are read back from charBuffer after the call, so its
        ' size must be set before it.
        charBuffer = New String(Chr(0), 4000)

        '----------------------------------------------------------------------------
        ' call C++ library
        errcode = GET_CCSI_DATA(inputData, charBuffer)

        '----------------------------------------------------------------------------
        ' evaluation
        show_results_CCSI_Data(charBuffer)
        ' The buffer was already parsed and displayed above whatever code came back, so the fields
        ' show whatever the library left in charBuffer.
        TextBoxErrCodeCCSIData.Text = errcode.ToString

        '----------------------------------------------------------------------------
        ' return
        Return errcode
    End Function

    '---------------------------------------------------------------
    Private Sub show_results_CCSI_Data(ByVal inputDataIntern)
        ' Loop counter for filling ListBox1 from fields 0 to 58.
        Dim j As Integer = 0

        '----------------------------------------------------------------------
        Dim tempStringIntern(60 - 1) As String

        '----------------------------------------------------------------------
        ' inputData      n; Pe; I; Eta_el; Ucontrol; Md; Eta_opt; LwA_inout; LwA_in; LwA_out; LwInp_62; LwInp_125; LwInp_250; LwInp_500; LwInp_1000; LwInp_2000; LwInp_4000; LwInp_8000; LwOut_62; LwOut_125; LwOut_250; LwOut_500; LwOut_1000; LwOut_2000; LwOut_4000; LwOut_8000; pf;  pfs    qv; Lw_in; Lw_aout; Lw_inout; insulationClass@RES_TAG = "insulationClass"@; voltage@RES_TAG = "voltage"@; controlled@RES_TAG = "controlled"@; phases@RES_TAG = "phases"@; speed@RES_TAG = "speed"@; mass@RES_TAG = "mass"@; type@RES_TAG = "type"@; etarated@RES_TAG = "etarated"@; protectionClass@RES_TAG = "protectionClass"@; pinRated@RES_TAG = "pinRated"@; currentRated@RES_TAG = "currentRated"@; impellerBlades@RES_TAG = "impellerBlades"@; voltageRange@RES_TAG = "voltageRange"@; areaDischarge@RES_TAG = "areaDischarge"@; typeRotor@RES_TAG = "typeRotor"@; ambientTemperature@RES_TAG = "ambientTemperature"@;  etaO 
        '----------------------------------------------------------------------

        Dim splitStringIntern As String() = inputDataIntern.Split(New Char() {";"c})
        ' Copying into the fixed 60-slot array leaves slots beyond the split's length as Nothing,
        ' and those display as empty text. More than 60 split entries would make CopyTo throw an
        ' ArgumentException.
        splitStringIntern.CopyTo(tempStringIntern, 0)

        ListBox1.Items.Clear()

        ' Each box takes one field by its position in the semicolon list. TextBox2 is the
        ' exception: it repeats the user's air volume input in m³/h rather than a returned value.
        TextBox1.Text = tempStringIntern(27)
        TextBox2.Text = TextBoxAirVolume.Text
        TextBox3.Text = tempStringIntern(0)
        TextBox4.Text = tempStringIntern(1)
        TextBox5.Text = tempStringIntern(2)
        TextBox6.Text = tempStringIntern(3)
        TextBox7.Text = tempStringIntern(4)
        TextBox8.Text = tempStringIntern(5)
        TextBox9.Text = tempStringIntern(6)
        TextBox10.Text = tempStringIntern(26)

        ' Fields 18 to 25 and then 9 to 17 map to consecutive boxes. Fields 7 and 8 come last, in
        ' reverse order.
        TextBox11.Text = tempStringIntern(18)
        TextBox12.Text = tempStringIntern(19)
        TextBox13.Text = tempStringIntern(20)
        TextBox14.Text = tempStringIntern(21)
        TextBox15.Text = tempStringIntern(22)
        TextBox16.Text = tempStringIntern(23)
        TextBox17.Text = tempStringIntern(24)
        TextBox18.Text = tempStringIntern(25)
        TextBox19.Text = tempStringIntern(9)
        TextBox20.Text = tempStringIntern(10)
        TextBox21.Text = tempStringIntern(11)
        TextBox22.Text = tempStringIntern(12)
        TextBox23.Text = tempStringIntern(13)
        TextBox24.Text = tempStringIntern(14)
        TextBox25.Text = tempStringIntern(15)
        TextBox26.Text = tempStringIntern(16)
        TextBox27.Text = tempStringIntern(17)
        TextBox28.Text = tempStringIntern(8)
        TextBox29.Text = tempStringIntern(7)

        ' Fields 42 to 51 map to TextBox30 to TextBox39 in a non-sequential order. Each assignment
        ' must be checked against its index when boxes are moved.
        TextBox30.Text = tempStringIntern(46)
        TextBox31.Text = tempStringIntern(51)
        TextBox32.Text = tempStringIntern(50)
        TextBox33.Text = tempStringIntern(49)
        TextBox34.Text = tempStringIntern(48)
        TextBox35.Text = tempStringIntern(45)
        TextBox36.Text = tempStringIntern(44)
        TextBox37.Text = tempStringIntern(43)
        TextBox38.Text = tempStringIntern(42)
        TextBox39.Text = tempStringIntern(47)

        ' Field 33 also ends this group, although its neighbours come from indices 52 to 56.
        TextBox40.Text = tempStringIntern(53)
        TextBox41.Text = tempStringIntern(52)
        TextBox42.Text = tempStringIntern(54)
        TextBox43.Text = tempStringIntern(55)
        TextBox44.Text = tempStringIntern(56)
        TextBox45.Text = tempStringIntern(33)

        TextBox46.Text = tempStringIntern(30)
        TextBox47.Text = tempStringIntern(34)
        TextBox48.Text = tempStringIntern(35)
        ' Field 26 is shown both here and in TextBox10, and field 27 both in TextBox1 and
        ' TextBox56.
        TextBox49.Text = tempStringIntern(26)
        textBox50.Text = tempStringIntern(40)
        textBox51.Text = tempStringIntern(39)
        textBox52.Text = tempStringIntern(38)
        textBox53.Text = tempStringIntern(37)
        textBox54.Text = tempStringIntern(36)
        textBox55.Text = tempStringIntern(41)

        TextBox56.Text = tempStringIntern(27)
        TextBox57.Text = tempStringIntern(28)
        TextBox58.Text = tempStringIntern(29)
        TextBox59.Text = tempStringIntern(31)
        TextBox60.Text = tempStringIntern(57)
        TextBox61.Text = tempStringIntern(58)

        ' LB(j) is the unit/description suffix for field j, with 59 entries for indices 0 to 58.
        ' Index 59 of tempStringIntern is therefore never listed.
        Dim LB(58) As String
        LB(0) = (vbTab & vbTab & "      (n [1/min])")
        LB(1) = (vbTab & vbTab & "      (Pe [W])")
        LB(2) = (vbTab & vbTab & "      (I [A])")
        LB(3) = (vbTab & vbTab & "      (ηe [%])")
        LB(4) = (vbTab & vbTab & "      (U control [V])")
        LB(5) = (vbTab & vbTab & "      (Md [Ncm])")
        LB(6) = (vbTab & vbTab & "      (ηo [%])")
        LB(7) = (vbTab & vbTab & "      (LwA(in+out) [dBA])")
        LB(8) = (vbTab & vbTab & "      (LwA(in) [dBA])")
        LB(9) = (vbTab & vbTab & "      (LwA(out) [dBA])")
        LB(10) = (vbTab & vbTab & "     (Lw_62.5_Hz (in) [dB])")
        LB(11) = (vbTab & vbTab & "     (Lw_125__Hz (in) [dB])")
        LB(12) = (vbTab & vbTab & "     (Lw_250__Hz (in) [dB])")
        LB(13) = (vbTab & vbTab & "     (Lw_500__Hz (in) [dB])")
        LB(14) = (vbTab & vbTab & "     (Lw_1000_Hz (in) [dB])")
        LB(15) = (vbTab & vbTab & "     (Lw_2000_Hz (in) [dB])")
        LB(16) = (vbTab & vbTab & "     (Lw_4000_Hz (in) [dB])")
        LB(17) = (vbTab & vbTab & "     (Lw_8000_Hz (in) [dB])")
        LB(18) = (vbTab & vbTab & "     (Lw_62.5_Hz (out) [dB])")
        LB(19) = (vbTab & vbTab & "     (Lw_125__Hz (out) [dB])")
        LB(20) = (vbTab & vbTab & "     (Lw_250__Hz (out) [dB])")
        LB(21) = (vbTab & vbTab & "     (Lw_500__Hz (out) [dB])")
        LB(22) = (vbTab & vbTab & "     (Lw_1000_Hz (out) [dB])")
        LB(23) = (vbTab & vbTab & "     (Lw_2000_Hz (out) [dB])")
        LB(24) = (vbTab & vbTab & "     (Lw_4000_Hz (out) [dB])")
        LB(25) = (vbTab & vbTab & "     (Lw_8000_Hz (out) [dB])")
        LB(26) = (vbTab & vbTab & "     (pf [Pa])")
        LB(27) = (vbTab & vbTab & "     (pfs[Pa])")
        LB(28) = (vbTab & vbTab & "     (qv [m³/h])")
        LB(29) = (vbTab & vbTab & "     (Lw(in) [dB])")
        LB(30) = (vbTab & vbTab & "     (Lw(aout) [dB]) ")
        LB(31) = (vbTab & vbTab & "     (Lw(in+out) [dB]")
        LB(32) = (vbTab & vbTab & "     (ηes, ηesd [%] overall static efficiency at duty point) (ηes=AC motor, ηesd=EC motor VSD)")
        LB(33) = (vbTab & vbTab & "     (Po [W] motor output power at duty point)")
        LB(34) = (vbTab & vbTab & "     (ηr [%] fan impeller efficiency at duty point)")
        LB(35) = (vbTab & vbTab & "     (ηrs [%] fan impeller static efficiency at duty point)")
        LB(36) = (vbTab & "     (U voltage Range: [V] nominal data)")
        LB(37) = (vbTab & vbTab & "     (Pe, Ped Power input: [W]) nominal data ((Pe=AC motor, Ped=EC motor VSD))")
        LB(38) = (vbTab & vbTab & "     (I Current draw: [A]) nominal data")
        LB(39) = (vbTab & vbTab & "     (n Maximum rotational fan speed [1/min] nominal data)")
        LB(40) = (vbTab & "     (Type)")
        LB(41) = (vbTab & vbTab & "     (Discharge area: [m²])")
        LB(42) = (vbTab & vbTab & "     (F Frequency: [Hz] nominal data)")

        LB(43) = (vbTab & vbTab & "     (Insulation class)")
        LB(44) = (vbTab & vbTab & "     (Protection class)")
        LB(45) = (vbTab & vbTab & "     (ErP class)")
        LB(46) = (vbTab & vbTab & "     (Motor protection, thermal winding protection)")
        LB(47) = (vbTab & vbTab & "     (Humidity class)")
        LB(48) = (vbTab & vbTab & "     (cosφ displacement power factor nominal data")
        LB(49) = (vbTab & vbTab & "     (Motor pole)")
        LB(50) = (vbTab & vbTab & "     (Motor wiring; S=star, D=delta connection )")
        LB(51) = (vbTab & vbTab & "     (ηe overall efficiency ERP)")
        LB(52) = (vbTab & vbTab & "     (U voltage: [V] nominal data)")
        LB(53) = (vbTab & vbTab & "     (Motor phase, number of phases)")
        LB(54) = (vbTab & vbTab & "     (Fan weight (mass) in [kg])")
        LB(55) = (vbTab & vbTab & "     (number of fan impeller blades)")
        LB(56) = (vbTab & vbTab & "     (Motor frame size [mm])")
        LB(57) = (vbTab & vbTab & "     (Max. ambient temperature [°C] nominal data)")
        LB(58) = (vbTab & vbTab & "     (Min. ambient temperature [°C] nominal data)")

        ' Pairs value j with label j. A missing field (Nothing) concatenates as empty, so only the
        ' label appears for it.
        For j = 0 To 58
            ListBox1.Items.Add(tempStringIntern(j) & LB(j))
        Next j

    End Sub

    ''' <summary>
    ''' Rebuilds the shared sbInputData as nine semicolon-terminated fields in fixed order: id,
    ''' option, mounting, density, altitude, temperature, pressure difference, air volume, voltage.
    ''' It returns that same builder.
    ''' </summary>
    Private Function get_input_value()
        '----------------------------------------------------------------------------
        ' preparation

        sbInputData.Clear()

        ' Ident-Nr. id
        sbInputData.Append(TextBoxIdNo.Text & ";")

        ' Options: (Optionen /  Option: )
        sbInputData.Append(ComboBoxOption.Text & ";")

        ' Mounting: (Einbaurichtung:)
        sbInputData.Append(ComboBoxMounting.Text & ";")

        ' AirDensity [kg/m³]
        sbInputData.Append(TextBoxAirDensity.Text & ";")

        ' Altitude [m]
        sbInputData.Append(TextBoxAltitude.Text & ";")

        ' AirTemperature [°C]
        sbInputData.Append(TextBoxAirTemperature.Text & ";")

        ' PressureDifference
        sbInputData.Append(TextBoxPressureDifference.Text & ";")

        ' AirVolume / Air flow / Luft Volumenstrom
        ' m³/s statt / instead Luftvolumenstrom [m³/h]
        sbInputData.Append((Convert.ToDouble(TextBoxAirVolume.Text) / 3600).ToString("#0.00000"))
        sbInputData.Append(";")   ' Nachkommastellen = 5 Stellen; 

        ' SupplyVoltage  in [V]
        sbInputData.Append(TextBoxSupplyVoltage.Text & ";")

        ' Echoes the exact request string sent to the library.
        TextBoxInputData.Text = ("fanDescription= " & sbInputData.ToString())

        ' Repeats the same conversion for display, for example "0.50000 m³/s".
        Label41.Text = (Convert.ToDouble(TextBoxAirVolume.Text) / 3600).ToString("#0.00000") & " m³/s"
        '----------------------------------------------------------------------------
        ' return
        Return (sbInputData)
    End Function

    '---------------------------------------------------------------
    Private Sub btn_Set_XML_Path_PC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Set_XML_Path_PC.Click
        '----------------------------------------------------------------------------
        ' variables
        Dim setPath As Integer

        '----------------------------------------------------------------------------
        ' call C++ library
        setPath = SET_XML_PATH_PC(TextBox_Pfad.Text)
        setPath = SET_XML_PATH_PC(TextBox_Pfad.Text)

        '----------------------------------------------------------------------------
        ' evaluation
        If setPath = 0 Then
            ' A return of 0 is taken as success. Any other value is reported as a missing path.
            TextBox_Status.Text = ""
            TextBox_Status.Text = "Connected"
        Else
            TextBox_Status.Text = ""
            TextBox_Status.Text = "The path does not exist"
        End If

        TextBox_DLL_Error_Code.Text = ""
        ' This text is the gate that ButtonGetProductsPC_Click and ButtonGetCCSIDATA_Click compare
        ' with "0". Any other code blocks both of them.
        TextBox_DLL_Error_Code.Text = Convert.ToString(setPath)

    End Sub

    '-------------------------------------------------------------------------------------
    Private Sub ButtonGetProductsPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetProductsPC.Click
        ' wenn die Datenbank festgelegt ist
        If (TextBox_DLL_Error_Code.Text = "0") Then

            '----------------------------------------------------------------------------
            ' variables
            Dim getProducts As Integer = 99
            Dim charBuffer As String

            '----------------------------------------------------------------------------
            ' preparation
            ' Same preallocated 4000-character buffer as in list_item_CCSI_Data. The product list
            ' is read from it afterwards.
            charBuffer = New String(Chr(0), 4000)

            '----------------------------------------------------------------------------
            ' call C++ library
            getProducts = GET_PRODUCTS_PC(charBuffer)

            '----------------------------------------------------------------------------
            ' post-processing
            show_results(getProducts, charBuffer)

        Else
            ' Datenbank nicht festgelegt
            TextBoxElements.Clear()
            ' Removing the products and emptying TextBoxElements also stops
            ' ButtonGetCCSIDATA_Click from querying until a load succeeds.
            ComboBoxIdNo.Items.Clear()
            ComboBoxIdNo.Text = ""
            ComboBoxType.Items.Clear()
            ComboBoxType.Text = ""
            ListBoxProducts.Items.Clear()
            MessageBox.Show("No database is selected")
        End If
    End Sub

    '---------------------------------------------------------------
    Private Sub ButtonGetCCSIDATA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetCCSIDATA.Click
        ' A query needs both a loaded product list (a non-empty count) and a successful path call.
        ' VB's And evaluates both comparisons.
        If TextBoxElements.Text <> "" And TextBox_DLL_Error_Code.Text = "0" Then

            ' get_input_value returns the sbInputData instance itself, so this assignment keeps
            ' the same builder. An air volume that is not a number sends no request.
            Try
                sbInputData = get_input_value()
            Catch exc As FormatException
                MessageBox.Show("Only numerary input accepted!", "Wrong input value")
                Return
            End Try

            '----------------------------------------------------------------------------
            ' call C++ library and evaluation
            list_item_CCSI_Data(sbInputData)

        Else
            '-----------------
            ' the Textboxes on the TabPage1 and TabPage2 are cleared
            '-----------------
            For Each textBox As TextBox In TabPage1.Controls.OfType(Of TextBox)()
                ' Controls.OfType only sees direct children of each page, so text boxes nested
                ' inside containers on the pages keep their text.
                textBox.Text = ""
            Next
            For Each textBox As TextBox In TabPage2.Controls.OfType(Of TextBox)()
                textBox.Text = ""
            Next
            ' --------------- 
            ' the others Textboxes are cleared
            ' ----------------------------------------
            ' Combobox    are still full
            '---------------
            ListBox1.Items.Clear()
            TextBoxErrCodeCCSIData.Clear()
            ' TextBoxIdNo is the first field of the query string, so clearing it leaves the next
            ' request without an id until a fan is selected again.
            TextBoxIdNo.Clear()

            MessageBox.Show("No products are loaded")
        End If

    End Sub

    ''' <summary>
    ''' The three selection handlers set each other's SelectedIndex. The chain ends because a
    ''' control raises SelectedIndexChanged only when its index actually changes. For example,
    ''' picking id index 3 sets the type combo to 3 and the list to 5, and the resulting events find
    ''' the combos already at 3.
    ''' </summary>
    Private Sub comboBoxIdNo_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBoxIdNo.SelectedIndexChanged
        ComboBoxType.SelectedIndex = ComboBoxIdNo.SelectedIndex
        ' Adding 2 skips the two header lines, and an index of -1 maps to the separator line at 1.
        ListBoxProducts.SelectedIndex = ComboBoxIdNo.SelectedIndex + 2
        ' Copies the chosen id into the box that get_input_value sends first.
        TextBoxIdNo.Text = ComboBoxIdNo.Text
    End Sub

    '-------------------------------------------------------------------------------------------------
    Private Sub comboBoxType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxType.SelectedIndexChanged
        ' This handler does not set TextBoxIdNo itself. It gets updated through the id combo's own
        ' handler when that index changes.
        ComboBoxIdNo.SelectedIndex = ComboBoxType.SelectedIndex
        ' Same +2 offset as in the id combo handler.
        ListBoxProducts.SelectedIndex = ComboBoxType.SelectedIndex + 2
    End Sub

    '-------------------------------------------------------------------------------------------------
    Private Sub listBoxProducts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxProducts.SelectedIndexChanged
        ' Indices 0 and 1 are the header lines, not fans, and -1 is no line, so they must not move
        ' the combo selections.
        If ListBoxProducts.SelectedIndex > 1 Then
            ComboBoxIdNo.SelectedIndex = ListBoxProducts.SelectedIndex - 2
            ComboBoxType.SelectedIndex = ListBoxProducts.SelectedIndex - 2
        End If
    End Sub

    '-------------------------------------------------------------------------------------------------
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabling first makes this a one-shot startup step.
        Timer1.Enabled = False
        ' Command() returns the whole command-line argument string, which is used unchanged as the
        ' data path.
        If Command() <> "" Then
            ' Pfad einsetzen
            ' Da wird der genannter Pfad übernimmt
            TextBox_Pfad.Text = Command()

            ' Übernahme von Pfad
            btn_Set_XML_Path_PC.PerformClick()
            ' Produkt-Daten laden
            Timer2.Enabled = True
        End If
    End Sub

    '-------------------------------------------------------------------------------------------------
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' One-shot again. By now the path click has run synchronously, so TextBox_DLL_Error_Code
        ' already holds the return code that the product load checks.
        Timer2.Enabled = False

        ' Loads products only if the path call returned 0. Otherwise it clears the lists and shows
        ' the "No database is selected" message.
        ButtonGetProductsPC.PerformClick()

        ' Timer3-Start
        '--------------
        Timer3.Enabled = True

    End Sub

    '----------------------------------------------------------------------------
    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick

    End Sub

#End Region

End Class
