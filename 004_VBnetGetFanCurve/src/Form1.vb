' Drives a native fan library from a form in three steps. First a database path is set, then the
' product list is loaded, then a curve is requested for one selected fan. Each native call returns
' an integer, and the path step's code is kept as text in TextBox_DLL_Error_Code, which the
' product and curve steps compare with "0" before calling. The product reply is read as
' semicolon-separated id/type pairs that fill two combo boxes and a list box, and the selection
' handlers keep these three in step. The selected id and the check box keywords become fields of
' the curve request, and the curve reply is split into fields shown in text boxes and a labelled
' list.
Imports System.Runtime.InteropServices
Imports System.Text
Public Class Form1

    '*****************************************************************************************
    '**************        DLL -  Import        **********************************************
    '*****************************************************************************************

    ''' <summary>
    ''' Set path to database
    ''' </summary>
    ''' <returns>Error code</returns>
    <DllImport("EbmPapstFan.dll", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function SET_XML_PATH_PC(<MarshalAs(UnmanagedType.LPStr)> ByVal path_PAnsiChar As String) As Integer
    End Function

    ''' <summary>
    ''' All fans pc
    ''' </summary>
    ''' <returns>NUMBER OF PRODUCTS</returns>
    <DllImport("EbmPapstFan.dll", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function GET_PRODUCTS_PC(<MarshalAs(UnmanagedType.LPStr)> ByRef fanDescription As String) As Integer
    End Function

    ''' <summary>
    ''' Catalogue data
    ''' </summary>
    ''' <returns>Error code</returns>
    <DllImport("EbmPapstFan.dll", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function GET_FAN_CURVE(<MarshalAs(UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer
    End Function

    '*****************************************************************************************
    '*****************************************************************************************
    '*****************************************************************************************

    ''*********************************************************************
    ''**************        show results                     **************
    ''*********************************************************************
    Private Sub show_results(ByVal productsIntern As Integer, ByVal fanStringIntern As String)

        Dim i, j As Integer
        i = 0
        j = 0

        ' Clears all three views first, so a repeated load replaces the old entries instead of
        ' appending to them. Both combo boxes and the product rows are refilled in the same order,
        ' so index k in either combo box is list row k + 2.
        ListBoxProducts.Items.Clear()
        ComboBoxIdNo.Items.Clear()
        ComboBoxType.Items.Clear()

        '-----------------Extract Strings in string Array of items------------------------------
        Dim ResultArray() As String = fanStringIntern.Split(";")

        ' The reply is read as id;type pairs. For "A;X;B;Y;" Split gives five items, the last one
        ' empty, so the bound is 3 and i takes 0 and 2, adding two fans.
        For i = 0 To ResultArray.Length - 2 Step 2
            ' j counts the fans and gives the 1-based number shown at the start of each list row.
            j = j + 1
            ComboBoxIdNo.Items.Add(ResultArray(i))
            ListBoxProducts.Items.Add(j & ": " & ResultArray(i) & " | " & ResultArray(i + 1))
            ComboBoxType.Items.Add(ResultArray(i + 1))
        Next i

        fanStringIntern = ""
        ' The two header rows inserted at positions 0 and 1 shift every product row down by two.
        ' This is the offset the selection handlers add and subtract.
        ListBoxProducts.Items.Insert(0, "Number of existing ventilators: " & j)
        ListBoxProducts.Items.Insert(1, "-------------------------------------------")
        ' The header rows must already be inserted here. This assignment raises
        ' comboBoxIdNo_SelectedIndexChanged, which fills TextBoxIdNo and selects list row
        ' SelectedIndex + 2. With no fans there is no first entry to select.
        If j > 0 Then
            ComboBoxIdNo.SelectedIndex = 0
            ComboBoxType.SelectedIndex = 0
        End If
        ' The count written here is the non-empty value that check_GET_FAN_CURVE requires. A load
        ' that finds no fans writes "0", which still passes that test.
        TextBoxElements.Text = j.ToString()

    End Sub


    Private Sub check_GET_FAN_CURVE()
        'check that no field on Tab Page1 is empty
        If TextBoxElements.Text <> "" And TextBox_DLL_Error_Code.Text = "0" Then

            ' A volume that is not a number sends no request.
            Try
                TextBoxErrCodeGET_FAN_CURVE.Text = Convert.ToString(list_item_GET_FAN_CURVE())
            Catch exc As FormatException
                MessageBox.Show("Only numerary input accepted!", "Wrong input value")
            End Try

        Else

            'clear the fields on Tab Page1
            For Each textbox As TextBox In Me.TabPage1.Controls.OfType(Of TextBox)()
                textbox.Text = ""
            Next

            'clear the fields on Tab Page2
            For Each textbox As TextBox In Me.TabPage2.Controls.OfType(Of TextBox)()
                textbox.Text = ""
            Next

            ' Also clears the curve result list and the selected id, so nothing from an earlier
            ' curve stays visible once a prerequisite is missing.
            ListBox_GET_FAN_CURVE.Items.Clear()
            TextBoxErrCodeGET_FAN_CURVE.Clear()
            TextBoxIdNo.Clear()
            Dim builder As New StringBuilder

            builder.Append("A prerequisite is not set!")
            builder.Append(vbNewLine)
            builder.Append("Please check if you've loaded any products")
            builder.Append(vbNewLine)
            builder.Append("and if the database is bounded!")

            MessageBox.Show(builder.ToString(), "Prerequisite not set")

        End If

    End Sub

    ''***********************************************************************************
    ''*****************************  List_Item_Get_Fan_Curve_Parameter      *******************
    ''***********************************************************************************
    Private Function list_item_GET_FAN_CURVE()

        Dim errorCode As Integer = 99
        ' Holds the request, which is 19 fields each followed by ';' in a fixed order: id, option,
        ' mounting, air density, altitude, air temperature, pressure, volume, B, H, and then the
        ' nine keyword fields TextBox30 to TextBox38. The volume is entered in m³/h and sent
        ' divided by 3600 with five decimals, so 1800 becomes 0.50000. Parsing and formatting both
        ' follow the current culture, so the decimal separator matches the system setting.
        Dim tempData As String


        ' Remark:
        '----------------------------------------------------------
        '1. counting from left the first position has index = 0


        tempData = TextBoxIdNo.Text & ";" & ComboBoxOption.Text & ";" & ComboBoxMounting.Text & ";" &
        TextBox_Air_Density.Text & ";" & TextBoxAltitude.Text & ";" & TextBoxAirTemperature.Text & ";" &
        TextBoxPressure.Text & ";" & (Convert.ToDouble(TextBoxVolume.Text) / 3600).ToString("#0.00000") & ";" &
        TextBox_B.Text & ";" & TextBox_H.Text & ";" & TextBox30.Text & ";" & TextBox31.Text & ";" &
        TextBox32.Text & ";" & TextBox33.Text & ";" & TextBox34.Text & ";" & TextBox35.Text & ";" &
        TextBox36.Text & ";" & TextBox37.Text & ";" & TextBox38.Text & ";"

        ' Echoes the exact request that was sent, so it can be compared with the reply shown
        ' below.
        TextBoxInputData.Text = tempData
        ' 4000 NUL characters give the native call a filled string to pass by reference, and the
        ' curve reply comes back in fanString.
        Dim fanString As String = New String(Char.MinValue, 4000)
        ' exec modular function
        errorCode = GET_FAN_CURVE(tempData, fanString)

        ' The reply is displayed whatever status the call returned. The status goes back to
        ' check_GET_FAN_CURVE, which shows it.
        show_Results_GET_FAN_CURVE(fanString)

        Return errorCode
    End Function

    '*********************************************************************
    '**************        Show Results_GET_FAN_CURVE       **************
    '*********************************************************************
    Private Sub show_Results_GET_FAN_CURVE(ByVal fanStringIntern As String)

        '-----------------Extract Strings in string Array of items------------------------------
        Dim ResultArray() As String = fanStringIntern.Split(";")
        ' A reply with fewer than the 30 fields read below is padded with empty fields.
        If ResultArray.Length < 30 Then ReDim Preserve ResultArray(29)

        ' Clears the list before refilling it, so rows from an earlier request do not build up.
        ListBox_GET_FAN_CURVE.Items.Clear()

        ' The text boxes take reply fields out of order. By the labels below, fields 0 to 6 are
        ' operating values, 7 to 9 are the A-weighted totals, 10 to 17 are inlet bands, 18 to 25
        ' are outlet bands, and 26 and 27 are the two pressures.
        TextBox1.Text = ResultArray(27) ' psf / Pa
        ' The volume box echoes the user's m³/h input rather than a reply field.
        TextBox2.Text = TextBoxVolume.Text ' qv / m³/h
        TextBox3.Text = ResultArray(0)    'n/(1/min)
        TextBox4.Text = ResultArray(1) ' Pe / W
        TextBox5.Text = ResultArray(2) ' I / A
        TextBox6.Text = ResultArray(3) ' η e / %
        TextBox7.Text = ResultArray(4) 'U control / V
        TextBox8.Text = ResultArray(5) 'Md / Ncm
        TextBox9.Text = ResultArray(6) 'η o / %
        TextBox10.Text = ResultArray(26) ' pf / Pa
        ' TextBox11 to TextBox18 receive fields 18 to 25, the outlet bands by the labels below.
        TextBox11.Text = ResultArray(18)
        TextBox12.Text = ResultArray(19)
        TextBox13.Text = ResultArray(20)
        TextBox14.Text = ResultArray(21)
        TextBox15.Text = ResultArray(22)
        TextBox16.Text = ResultArray(23)
        TextBox17.Text = ResultArray(24)
        TextBox18.Text = ResultArray(25)
        ' TextBox19 receives field 9, and TextBox20 to TextBox27 receive fields 10 to 17, the
        ' inlet bands by the labels below.
        TextBox19.Text = ResultArray(9)
        TextBox20.Text = ResultArray(10)
        TextBox21.Text = ResultArray(11)
        TextBox22.Text = ResultArray(12)
        TextBox23.Text = ResultArray(13)
        TextBox24.Text = ResultArray(14)
        TextBox25.Text = ResultArray(15)
        TextBox26.Text = ResultArray(16)
        TextBox27.Text = ResultArray(17)
        ' TextBox28 and TextBox29 take fields 8 and 7 in reverse order.
        TextBox28.Text = ResultArray(8)
        TextBox29.Text = ResultArray(7)

        ' strings(30) declares indices 0 to 30, but only 0 to 28 get labels. The row for field 29
        ' therefore shows the bare value, because a Nothing label concatenates as empty.
        Dim strings(30) As String
        strings(0) = "      (n [1/min])"
        strings(1) = "      (Pe [W])"
        strings(2) = "      (I [A])"
        strings(3) = "      (ηe [%])"
        strings(4) = "     (U control [V])"
        strings(5) = "     (Md [Ncm])"
        strings(6) = "     (ηo [%])"
        strings(7) = "     (LwA(in+out) [dBA])"
        strings(8) = "     (LwA(in) [dBA])"
        strings(9) = "     (LwA(out) [dBA])"

        strings(10) = "    (Lw_62.5_Hz (in) [dB])"
        strings(11) = "    (Lw_125__Hz (in) [dB])"
        strings(12) = "    (Lw_250__Hz (in) [dB])"
        strings(13) = "    (Lw_500__Hz (in) [dB])"
        strings(14) = "    (Lw_1000_Hz (in) [dB])"
        strings(15) = "    (Lw_2000_Hz (in) [dB])"
        strings(16) = "    (Lw_4000_Hz (in) [dB])"
        strings(17) = "    (Lw_8000_Hz (in) [dB])"

        strings(18) = "    (Lw_62.5_Hz (out) [dB])"
        strings(19) = "    (Lw_125__Hz (out) [dB])"
        strings(20) = "    (Lw_250__Hz (out) [dB])"
        strings(21) = "    (Lw_500__Hz (out) [dB])"
        strings(22) = "    (Lw_1000_Hz (out) [dB])"
        strings(23) = "    (Lw_2000_Hz (out) [dB])"
        strings(24) = "    (Lw_4000_Hz (out) [dB])"
        strings(25) = "    (Lw_8000_Hz (out) [dB])"

        strings(26) = "    (pf [Pa])"
        strings(27) = "    (pfs[Pa])"
        strings(28) = "    (qv [m³/h])"

        ' Reads indices 0 to 29; the fields that a short reply lacks show as empty.
        For i = 0 To 29
            ' Each row is the reply value followed by its label, so the list shows fields in reply
            ' order, unlike the text boxes.
            ListBox_GET_FAN_CURVE.Items.Add(ResultArray(i) & strings(i))
        Next

    End Sub

    ''*********************************************************************
    ''*********************************************************************
    ''**************         GUI-Events                     *****************
    ''*********************************************************************
    ''*********************************************************************

    '*********************************************************************************************
    '******************            Button >> Set_XML_Path_PC    *************************************
    '*********************************************************************************************
    Private Sub btn_Set_XML_Path_PC_Click(sender As Object, e As EventArgs) Handles btn_Set_XML_Path_PC.Click
        SET_XML_PATH_PC(TextBox_Pfad.Text)
        Dim errorCode As Integer

        ' The returned code decides the status text. It is also stored as text in
        ' TextBox_DLL_Error_Code, which the product and curve steps compare with "0".
        errorCode = SET_XML_PATH_PC(TextBox_Pfad.Text)

        If errorCode = 0 Then
            TextBox_Status.Text = ""
            TextBox_Status.Text = "Connected"
        Else
            TextBox_Status.Text = ""
            TextBox_Status.Text = "The path does not exist"
        End If

        TextBox_DLL_Error_Code.Text = ""
        TextBox_DLL_Error_Code.Text = Convert.ToString(errorCode)

    End Sub
    '*********************************************************************************************
    '******************            Button >> Get_ProductsPC     *************************************
    '*********************************************************************************************
    Private Sub ButtonGetProductsPC_Click(sender As Object, e As EventArgs) Handles ButtonGetProductsPC.Click

        ' Products are requested only when the last path setting returned 0.
        If TextBox_DLL_Error_Code.Text = "0" Then
            Dim errorCode As Integer = 99
            ' The buffer is 4000 NUL characters that the native call fills with the id;type list.
            Dim fanString As New String(Char.MinValue, 4000)
            ' The returned integer is passed to show_results together with the filled buffer.
            errorCode = GET_PRODUCTS_PC(fanString)
            show_results(errorCode, fanString)
        Else
            ' Clears every product view and combo text, so no list from an earlier database stays
            ' selectable.
            TextBoxElements.Clear()
            ComboBoxIdNo.Items.Clear()
            ComboBoxIdNo.Text = ""
            ComboBoxType.Items.Clear()
            ComboBoxType.Text = ""
            ListBoxProducts.Items.Clear()
            MessageBox.Show("No database selected")
        End If

    End Sub
    ''*********************************************************************************************
    ''******************            Button >> Get_Fan_Curve     *************************************
    ''*********************************************************************************************
    Private Sub ButtonGET_FAN_CURVE_Click(sender As Object, e As EventArgs) Handles ButtonGET_FAN_CURVE.Click

        '---------------------------check_GET_FAN_CURVE--------------------------------------------------------------------
        check_GET_FAN_CURVE()


    End Sub

    ''*******************************************************************************************
    ''*******************************    COMBO-BOX-EVENTS  **************************************
    ''*******************************************************************************************

    ''*****************************************************************************
    ''*********  comboBoxIdNo index changed
    ''*****************************************************************************
    Private Sub comboBoxIdNo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxIdNo.SelectedIndexChanged
        ' Both combo boxes were filled in the same loop, so equal indices name the same fan.
        ' Assigning here raises comboBoxType_SelectedIndexChanged, which writes the same index
        ' back.
        ComboBoxType.SelectedIndex = ComboBoxIdNo.SelectedIndex
        ' Adding 2 skips the two header rows. This assignment raises
        ' listBoxProducts_SelectedIndexChanged, which maps the row back by subtracting 2.
        ListBoxProducts.SelectedIndex = ComboBoxIdNo.SelectedIndex + 2
        ' TextBoxIdNo becomes the first field of the curve request built in
        ' list_item_GET_FAN_CURVE.
        TextBoxIdNo.Text = ComboBoxIdNo.Text 'id fan
    End Sub

    ''*****************************************************************************
    ''*********  comboBoxType index changed                         ***************
    ''*****************************************************************************
    Private Sub comboBoxType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxType.SelectedIndexChanged
        ' Mirrors the id combo box so that both show the same fan. Only this handler moves the
        ' list row here, using the same two-row offset.
        ComboBoxIdNo.SelectedIndex = ComboBoxType.SelectedIndex
        ListBoxProducts.SelectedIndex = ComboBoxType.SelectedIndex + 2
    End Sub

    ''********************************************************************************
    ''************************  ListBox_Products **************************************
    ''********************************************************************************
    Private Sub listBoxProducts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxProducts.SelectedIndexChanged

        ' Rows 0 and 1 are the count line and the separator, so they map to no product; -1 is no
        ' row.
        If ListBoxProducts.SelectedIndex > 1 Then
            ' Subtracting 2 turns a list row into a combo index, so row 2 becomes entry 0. The
            ' same index is given to both combo boxes, whose handlers keep the views consistent.
            ComboBoxIdNo.SelectedIndex = ListBoxProducts.SelectedIndex - 2
            ComboBoxType.SelectedIndex = ListBoxProducts.SelectedIndex - 2
        End If

    End Sub


    ''*******************************************************************************************
    ''*******************************    CHECK-BOX-EVENTS  **************************************
    ''*******************************************************************************************

    ''*************************************************************************************
    ''**************************  Checkbox pf * Pas **********************************
    ''*************************************************************************************
    Private Sub CheckBox_psf_pa_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_psf_pa.CheckedChanged
        If CheckBox_psf_pa.Checked = True Then
            ' Each check box writes its keyword into a fixed request field and clears it when
            ' unchecked, so that field is sent empty. TextBox30 is request field 10.
            TextBox30.Text = "psf"
        Else
            TextBox30.Text = ""
        End If
    End Sub
    ''*************************************************************************************
    ''**************************  Checkbox LwA_in_dBA ****************************************
    ''*************************************************************************************
    Private Sub CheckBox_LwA_in_dBA_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_LwA_in_dBA.CheckedChanged
        If CheckBox_LwA_in_dBA.Checked = True Then
            ' TextBox36 is request field 16.
            TextBox36.Text = "LwA_in"
        Else
            TextBox36.Text = ""
        End If
    End Sub
    ''*************************************************************************************
    ''**************************  Checkbox I_A ********************** ******************
    ''*************************************************************************************
    Private Sub CheckBox_I_A_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_I_A.CheckedChanged
        If CheckBox_I_A.Checked = True Then
            ' TextBox35 is request field 15.
            TextBox35.Text = "I"
        Else
            TextBox35.Text = ""
        End If
    End Sub
    ''*************************************************************************************
    ''**************************  Checkbox η_se_pro ************************************
    ''*************************************************************************************
    Private Sub CheckBox_η_se_pro_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_η_se_pro.CheckedChanged
        If CheckBox_η_se_pro.Checked = True Then
            ' TextBox34 is request field 14.
            TextBox34.Text = "eta_se"
        Else
            TextBox34.Text = ""
        End If

    End Sub

    ''*************************************************************************************
    ''*************************  Checkbox η_e_pro ************************************
    ''*************************************************************************************
    Private Sub CheckBox_η_e_pro_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_η_e_pro.CheckedChanged
        If CheckBox_η_e_pro.Checked = True Then
            ' TextBox33 is request field 13.
            TextBox33.Text = "eta_e"
        Else
            TextBox33.Text = ""
        End If
    End Sub
    ''*************************************************************************************
    ''*************************  Checkbox n_1min ************************************
    ''*************************************************************************************
    Private Sub CheckBox_n_1min_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_n_1min.CheckedChanged
        If CheckBox_n_1min.Checked = True Then
            ' TextBox32 is request field 12.
            TextBox32.Text = "n"
        Else
            TextBox32.Text = ""
        End If
    End Sub
    ''*************************************************************************************
    ''*************************  Checkbox pe_w ************************************
    ''*************************************************************************************
    Private Sub CheckBox_pe_w_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_pe_w.CheckedChanged
        If CheckBox_pe_w.Checked = True Then
            ' TextBox31 is request field 11.
            TextBox31.Text = "Pe"
        Else
            TextBox31.Text = ""
        End If
    End Sub
    ''*************************************************************************************
    ''**************************  Checkbox LwA_out_dBA ****************************************
    ''*************************************************************************************
    Private Sub CheckBox_LwA_out_dBA_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_LwA_out_dBA.CheckedChanged
        If CheckBox_LwA_out_dBA.Checked = True Then
            ' TextBox37 is request field 17. No handler shown writes TextBox38, the last request
            ' field.
            TextBox37.Text = "LwA_out"
        Else
            TextBox37.Text = ""
        End If
    End Sub

End Class
