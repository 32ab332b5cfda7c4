' A Windows form that drives a native fan-calculation DLL in three steps: set the XML data path,
' load the product list, then run one calculation for the chosen product. The path step writes the
' DLL's return code into TextBox_DLL_Error_Code. Both later buttons go ahead only when that box
' reads exactly "0". The product list fills two combo boxes and a list box that stay in step, with
' list rows offset by two header lines. A calculation gathers control values into the shared
' dbINPUT array and the padded sbKEY. It passes them to GET_CALCULATION_FANMOTOR, shows the
' dbOUTPUT results and the report text, then clears all three buffers for the next run.
Option Explicit On
Imports System.Runtime.InteropServices

Public Class Form1
    ''' <summary>
    ''' Empty means the last get_input_value parsed every field; otherwise it holds the
    ''' FormatException text, and the calculate handler skips the DLL call.
    ''' </summary>
    Private errMessage As String = ""
    Private n As Integer = -1
    ''' <summary>
    ''' Product key passed to the DLL as an ANSI string. get_input_value fills and pads it, and
    ''' list_item_calculation_fanmotor empties it after each run, so every run starts from an empty
    ''' builder.
    ''' </summary>
    Private sbKEY As New System.Text.StringBuilder
    ''' <summary>
    ''' 5001 chars, all Chr(0), used only as the padding source that tops sbKEY up to exactly
    ''' chKEY.Length characters.
    ''' </summary>
    Private chKEY(5000) As Char
    ''' <summary>
    ''' 51 slots; get_input_value fills slots 0 to 8 and zeroes the rest, and the whole array goes
    ''' to the DLL as a pointer.
    ''' </summary>
    Private dbINPUT(50) As Double
    ''' <summary>
    ''' Filled by the DLL in place, because a blittable Double array passed ByVal is pinned and not
    ''' copied. Slots 0 and 2 to 42 are displayed.
    ''' </summary>
    Private dbOUTPUT(50) As Double 'Rückgabe (Errorparameter & Berechnungsergebnisse) als Double
#Region "Declare DLL-Functions"
    ' Formular-Variablen

    Dim z1 As Integer 'Index: Schleifennummer
    ''' <summary>
    ''' z1, z2, s1 and s2 are never assigned in this class, so each reaches GET_CALCULATION_FANMOTOR
    ''' as 0.
    ''' </summary>
    Dim z2 As Integer 'Index: Servicetext
    Dim s1 As Integer 'Index: Servicename
    Dim s2 As Integer 'Index: Servicefunktion
    '-----------------------------------------------------------------------------------------------------
    '01 Set XML path PC
    <DllImport("EbmPapstFan.dll", EntryPoint:="SET_XML_PATH_PC", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.StdCall)>
    Public Shared Function SET_XML_PATH_PC(<MarshalAs(UnmanagedType.LPStr)> ByVal path_PAnsiChar As String) As Integer
    End Function
    '02 Get product 
    <DllImport("EbmPapstFan.dll", EntryPoint:="GET_PRODUCTS_PC", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.StdCall)>
    Public Shared Function GET_PRODUCTS_PC(<MarshalAs(UnmanagedType.LPStr)> ByRef fanDescription As String) As Integer
    End Function
    '03 Get Calculation Fanmotor
    <DllImport("EbmPapstFan.dll", EntryPoint:="GET_CALCULATION_FANMOTOR", CharSet:=CharSet.Ansi, CallingConvention:=CallingConvention.StdCall)>
    Public Shared Function GET_CALCULATION_FANMOTOR(ByVal s1 As Integer, ByVal s2 As Integer, <MarshalAs(UnmanagedType.LPArray)> ByVal INPUT() As Double, <MarshalAs(UnmanagedType.LPStr)> ByVal KEY As System.Text.StringBuilder, ByVal z1 As Integer, ByVal z2 As Integer, <MarshalAs(UnmanagedType.LPArray)> ByVal OUTPUT() As Double) As Integer
    End Function

#End Region 'Ende der Formular-Variablen
    ' _______________________________________________Begin
    '01.Set_XML_path_pc
    Private Sub btn_Set_XML_Path_PC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Set_XML_Path_PC.Click
        ' The path is set here and again below; only the second call's return code drives the
        ' status text and the error-code box.
        SET_XML_PATH_PC(TextBox_Pfad.Text)
        '1 <-> Pfad existiert nicht
        '0 <-> Verbindung OK
        Dim temp As Integer = SET_XML_PATH_PC(TextBox_Pfad.Text)  'returns: 0 or 1
        ' 0 means the path was accepted; any other code, not just 1, is reported as a missing
        ' path.
        If temp = 0 Then
            TextBox_Status.Text = ""
            TextBox_Status.Text = "Connected"
        Else
            TextBox_Status.Text = ""
            TextBox_Status.Text = "The path does not exist"
        End If
        TextBox_DLL_Error_Code.Text = ""
        ' This text is the gate for the other buttons: products and calculation run only while it
        ' is exactly "0".
        TextBox_DLL_Error_Code.Text = Convert.ToString(temp)
    End Sub
    '02.Get_products
    Private Sub ButtonGetProductsPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetProductsPC.Click

        ' Reads the code written by the path button, so that button must have succeeded first.
        If TextBox_DLL_Error_Code.Text = "0" Then 'Database selected

            'initialize variables
            Dim productFan As String
            Dim products As Integer = 99 'could not load dll

            ' A 4000-char buffer of nulls for the DLL to write into. The marshalled-back string
            ' ends at the first null, so show_results sees only the written text.
            productFan = New String(Chr(0), 4000) 'fill the string with empty space, so it gets a fix length property.
            products = GET_PRODUCTS_PC(productFan) 'get string with all fan products from dll
            show_results(products, productFan)
        Else
            ' House keeping
            TextBoxElements.Clear()
            ' Without a valid path, the old product lists are removed so that no stale product can
            ' be picked for a calculation.
            ComboBoxIdNo.Items.Clear()
            ComboBoxIdNo.Text = ""
            ComboBoxType.Items.Clear()
            ComboBoxType.Text = ""
            ListBoxProducts.Items.Clear()
            MessageBox.Show("No database selected")
        End If

    End Sub
    '03.Get_Calculation_Fanmotor
    '        _______________________________________________evt. Hochzähler
    Private Sub buttonGetCalculationFanmotor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonGetCalculationFanmotor.Click
        ' Needs a product chosen in the ID combo, an accepted path, and textBoxIdNo filled;
        ' textBoxIdNo is set only by the ID combo's handler and becomes the key.
        If Not (ComboBoxIdNo.Text = "") And TextBox_DLL_Error_Code.Text = "0" And Not (textBoxIdNo.Text = "") Then
            get_input_value()
            ' get_input_value must run first; it fills dbINPUT and sbKEY and sets errMessage when
            ' a field is not numeric.
            If errMessage = "" Then list_item_calculation_fanmotor()
        Else

            'House keeping
            'Wird benötigt bei mehrfachem Klick auf ListBoxProducts_SelectedIndexChanged

            textBoxIdNo.Clear()
            ' The result boxes are wiped so that values from an earlier product are not left next
            ' to an unmet prerequisite.
            textBoxErrCodeFanmotor.Clear()
            richTextBoxOutputData.Clear()
            For Each textBoxGroupBox5 As TextBox In groupBox5.Controls.OfType(Of TextBox)()
                textBoxGroupBox5.Clear()
            Next textBoxGroupBox5
            For Each textBoxGroupBox6 As TextBox In groupBox6.Controls.OfType(Of TextBox)()
                textBoxGroupBox6.Clear()
            Next textBoxGroupBox6
            Dim sb As New System.Text.StringBuilder
            sb.Append("A prerequisite is not set!")
            sb.Append(vbNewLine)
            sb.Append("Please check if you've chosen a product")
            sb.Append(vbNewLine)
            sb.Append("and if the database is bounded!")
            MessageBox.Show(sb.ToString, "Prerequisite not set")
        End If

    End Sub
    '        _______________________________________________Ende evt. Hochzähler

    'Show/Hide Output Data
    Private Sub buttonShowOutputData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonShowOutputData.Click
        ' Toggles the report box, and the button label tells which action the next click takes.
        Select Case richTextBoxOutputData.Visible
            Case Is = False

                richTextBoxOutputData.Visible = True
                buttonShowOutputData.Text = "Hide Output Data"

            Case Is = True

                richTextBoxOutputData.Visible = False
                buttonShowOutputData.Text = "Show Output Data"

        End Select
    End Sub

    '________________________________________________________ComboboxIDno
    ' Show products if idNo is choosen in Combobox
    '        _______________________________________________evt. Hochzähler
    Private Sub comboBoxIdNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxIdNo.SelectedIndexChanged
        ' Combo index i matches list row i + 2, because rows 0 and 1 are the header lines from
        ' show_results; for example, combo index 0 selects row 2, "1: id | type".
        ComboBoxType.SelectedIndex = ComboBoxIdNo.SelectedIndex
        ListBoxProducts.SelectedIndex = ComboBoxIdNo.SelectedIndex + 2
        ' Only this handler copies the product ID into textBoxIdNo, which the calculate button
        ' checks and get_input_value uses as the key.
        textBoxIdNo.Text = ComboBoxIdNo.Text
    End Sub
    '        _______________________________________________Ende evt. Hochzähler
    '________________________________________________________ComboboxTyp
    ' Show products if product type is choosen in Combobox
    '        _______________________________________________evt. Hochzähler
    Private Sub comboBoxType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxType.SelectedIndexChanged
        ' Setting the ID combo's index raises its own handler, which also updates textBoxIdNo when
        ' the index actually changes.
        ComboBoxIdNo.SelectedIndex = ComboBoxType.SelectedIndex
        ListBoxProducts.SelectedIndex = ComboBoxType.SelectedIndex + 2
    End Sub
    '        _______________________________________________Ende evt. Hochzähler
    '________________________________________________________ListBoxProducts
    ' Show products if product is choosen in Listbox
    '        _______________________________________________evt. Hochzähler
    Private Sub listBoxProducts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxProducts.SelectedIndexChanged
        ' To avoid an exception caused by a negative combo index
        If ListBoxProducts.SelectedIndex > 1 Then
            ' Indices 0 and 1 are the header rows, which have no combo entry; -1 is no row.
            ComboBoxIdNo.SelectedIndex = ListBoxProducts.SelectedIndex - 2
            ComboBoxType.SelectedIndex = ListBoxProducts.SelectedIndex - 2
        End If
    End Sub
    '        _______________________________________________Ende evt. Hochzähler
    '________________________________________________________ListBoxProducts
#Region "Functions&Methods"
    ''' <summary>
    ''' Parses the DLL's product string, "id;type;id;type;...", into matching combo entries and
    ''' numbered list rows, then adds two header rows and the product count.
    ''' </summary>
    Private Sub show_results(ByVal productsIntern As Integer, ByVal fanStringIntern As String)
        '$fanString enthält die Produkte, die untereinander angezeigt werden sollen.
        'Diese müssen als erstes in das Array aryFanString geschrieben werden

        '1.Array splitten
        '2.Zähler hochzählen
        '3.ListBox soll untereinander die Produkte anzeigen

        Dim iNumber As Integer = 0
        ' iNumber walks the split array two at a time; iCounter is the 1-based product number
        ' shown in each row.
        Dim iCounter As Integer = 0

        ' All three lists are emptied together so their indices stay aligned.
        ListBoxProducts.Items.Clear()
        ComboBoxIdNo.Items.Clear()
        ComboBoxType.Items.Clear()
        'Input String: aryFanString splitten.
        '$fanString ist eine Zeichenfolge, die an das System zurückgegeben wird, als lange Zeichenfolge von 4000 Zeichen:
        'Jedes Produkt erscheint mit zwei Spalten: ID_NO und Typ, durch einen Semikolon (;) getrennt.

        Dim aryIntern() As String = fanStringIntern.Split(";"c)

        ' Runs while iNumber <= Length - 2, so both items of a pair exist. For "A;T1;B;T2;" the
        ' split gives 5 items, pairs start at 0 and 2, and the empty tail at 4 is skipped, giving
        ' 2 products; an empty string gives one item and no products.
        Do Until iNumber > aryIntern.Length - 2

            iCounter = iCounter + 1

            ComboBoxIdNo.Items.Add(aryIntern(iNumber))
            ListBoxProducts.Items.Add(iCounter & ": " & aryIntern(iNumber) & " | " & aryIntern(iNumber + 1))
            ComboBoxType.Items.Add(aryIntern(iNumber + 1))
            iNumber = iNumber + 2
        Loop
        fanStringIntern = ""

        ' Wenn Sie in einer Liste mehr als ein Element hinzufügen möchten, aber die Punkte in einer anderen Reihenfolge anzeigen wollen, z. B. die erste Position, können Sie die Methode der Insert-Methode verwenden:
        ListBoxProducts.Items.Insert(0, "Number of existing ventilators: " & iCounter)
        ' Both headers go in after the loop, which moves every product to row 2 or later; the
        ' other handlers' +2 and -2 offsets rely on this.
        ListBoxProducts.Items.Insert(1, "-------------------------------------------")
        '-------------------------
        If iCounter > 0 Then
            ' Only with at least one product, since index 0 on an empty combo would throw. This
            ' raises the change handlers, which select list row 2 and fill textBoxIdNo.
            ComboBoxIdNo.SelectedIndex = 0
            ComboBoxType.SelectedIndex = 0
        End If

        ' Shows the number of parsed pairs, the same count as in the first header row.
        TextBoxElements.Text = iCounter.ToString
    End Sub
    ''' <summary>
    ''' The slot order is what the DLL receives and what the report reads: 0 option, 1 mounting, 2
    ''' density, 3 temperature, 4 altitude, 5 air volume, 6 speed step, 7 static pressure, 8 total
    ''' pressure. Empty fields get fixed defaults: 0, 0, 0, 22, 333, 0, 1, 100 and 100.
    ''' </summary>
    Private Sub get_input_value()
        ' Variablen zuweisen zur Übergabe in der Dll. Übergabe als Double
        Array.Clear(dbINPUT, 0, dbINPUT.Length)
        ' Reset so that a failure from an earlier click does not block this run.
        errMessage = ""

        ' Running slot index, raised after each field; the last field writes slot 8 without
        ' raising it.
        Dim intO As Integer = 0
        Try
            'optionIntern:
            '0=V u. Pfa
            '1=V u. Ptot
            If Not comboBoxOption.SelectedItem.ToString() = "" Then
                dbINPUT(intO) = Convert.ToDouble(comboBoxOption.SelectedItem.ToString())
            Else
                dbINPUT(intO) = 0.0
            End If
            intO = intO + 1

            'mountingIntern
            If Not comboBoxMounting.SelectedItem.ToString() = "" Then      'Mounting
                dbINPUT(intO) = Convert.ToDouble(comboBoxMounting.SelectedItem.ToString())
            Else
                dbINPUT(intO) = 0.0
            End If
            intO = intO + 1

            ' densityIntern
            If Not textBoxAirDensity.Text = "" Then         'Air density
                ' An empty box falls back to 0, like air volume.
                dbINPUT(intO) = Convert.ToDouble(textBoxAirDensity.Text)
            Else
                dbINPUT(intO) = 0.0
            End If
            intO = intO + 1

            'tempIntern
            If Not textBoxAirTemperature.Text = "" Then      'Air temperature
                dbINPUT(intO) = Convert.ToDouble(textBoxAirTemperature.Text)
            Else
                dbINPUT(intO) = 22
            End If
            intO = intO + 1

            'altitude
            If Not textBoxAltitude.Text = "" Then
                dbINPUT(intO) = Convert.ToDouble(textBoxAltitude.Text) 'Altitude
            Else
                dbINPUT(intO) = 333
            End If
            intO = intO + 1

            'airvolume_in_m3_h
            If Not textBoxAirVolume.Text = "" Then
                dbINPUT(intO) = Convert.ToDouble(textBoxAirVolume.Text) 'Airvolume
            Else
                dbINPUT(intO) = 0.0
            End If
            intO = intO + 1

            'speedStep
            If Not textBoxSpeedStep.Text = "" Then
                dbINPUT(intO) = Convert.ToDouble(textBoxSpeedStep.Text) 'Speedstep Values: 0 or 1
            Else
                dbINPUT(intO) = 1
            End If
            intO = intO + 1

            ' pressure difference static
            If Not textBoxPressureDifferenceStatic.Text = "" Then
                dbINPUT(intO) = Convert.ToDouble(textBoxPressureDifferenceStatic.Text) 'pressuredifference_static in Pa
            Else
                dbINPUT(intO) = 100
            End If
            intO = intO + 1

            If Not textBoxPressureDifferenceTotal.Text = "" Then
                dbINPUT(intO) = Convert.ToDouble(textBoxPressureDifferenceTotal.Text) 'pressuredifference_total in Pa
            Else
                dbINPUT(intO) = 100
            End If

        Catch exc As FormatException
            ' The caller runs no calculation while errMessage is set, and no key is added.
            errMessage = exc.ToString()
            ' On a bad field, the slots filled so far keep their values and later slots stay 0;
            ' the caller skips the calculation because errMessage is set.
            MessageBox.Show("Only numerary input accepted!", "Wrong input value")
            Return
        End Try

        ' Produkt KEY an $chKey weitergeben
        sbKEY.Append(textBoxIdNo.Text)
        ' Appends nulls from chKEY starting at the key's length, so the builder ends at 5001
        ' chars. For example, a 3-char ID gets 4998 nulls. The ID must be shorter than 5001 chars
        ' or the count goes negative and Append throws.
        sbKEY.Append(chKEY, sbKEY.Length, chKEY.Length - sbKEY.Length)

    End Sub
    ''' <summary>
    ''' Calls the DLL with the filled buffers, shows the results, then clears the buffers. It
    ''' returns the DLL's result code.
    ''' </summary>
    Private Function list_item_calculation_fanmotor() As Integer
        '        _______________________________________________evt. Hochzähler
        Dim errCodeFanmotorIntern As Integer = 99
        ' The DLL writes its results into dbOUTPUT in place; the integer it returns is shown as
        ' the fan-motor error code.
        errCodeFanmotorIntern = GET_CALCULATION_FANMOTOR(s1, s2, dbINPUT, sbKEY, z1, z2, dbOUTPUT)

        'Anzeige der übergebenen zuzüglich berechneten Werte
        show_Results_Calculation_Fanmotor(errCodeFanmotorIntern)


        'Clearing
        Array.Clear(dbOUTPUT, 0, dbOUTPUT.Length)
        ' Clearing comes after the display because show_Results_Calculation_Fanmotor reads
        ' dbINPUT, dbOUTPUT and sbKEY.
        Array.Clear(dbINPUT, 0, dbINPUT.Length)
        ' An empty builder lets the next get_input_value pad the key to 5001 chars again.
        sbKEY.Clear()

        Return errCodeFanmotorIntern
        '        _______________________________________________Ende evt. Hochzähler
    End Function
    ''' <summary>
    ''' Copies each output slot into the text box with the same number, then writes a labelled
    ''' report. Slot 1 is never shown, and slot 6 appears only in textBox6.
    ''' </summary>
    Private Sub show_Results_Calculation_Fanmotor(ByVal errCodeFanmotorIntern As Integer)

        ' House keeping
        richTextBoxOutputData.Clear()


        ' Output
        textBoxErrCodeFanmotor.Text = errCodeFanmotorIntern.ToString()
        ' Slot 0 is labelled as the error parameter at the end of the report.
        textBox0.Text = dbOUTPUT(0).ToString("#0.00")
        textBox2.Text = dbOUTPUT(2).ToString("#0.00")
        textBox3.Text = dbOUTPUT(3).ToString("#0.00")
        textBox4.Text = dbOUTPUT(4).ToString("#0.00")
        textBox5.Text = dbOUTPUT(5).ToString("#0.00")
        textBox6.Text = dbOUTPUT(6).ToString("#0.00")
        textBox7.Text = dbOUTPUT(7).ToString("#0.00")
        textBox8.Text = dbOUTPUT(8).ToString("#0.00")
        ' Slots 9 and 33 use three decimals, here and in the report.
        textBox9.Text = dbOUTPUT(9).ToString("#0.000")
        textBox10.Text = dbOUTPUT(10).ToString("#0.00")
        textBox11.Text = dbOUTPUT(11).ToString("#0.00")
        textBox12.Text = dbOUTPUT(12).ToString("#0.00")
        textBox32.Text = dbOUTPUT(32).ToString("#0.00")
        textBox33.Text = dbOUTPUT(33).ToString("#0.000")
        textBox34.Text = dbOUTPUT(34).ToString("#0.00")
        textBox35.Text = dbOUTPUT(35).ToString("#0.00")
        textBox36.Text = dbOUTPUT(36).ToString("#0.00")
        textBox37.Text = dbOUTPUT(37).ToString("#0.00")
        textBox38.Text = dbOUTPUT(38).ToString("#0.00")
        textBox39.Text = dbOUTPUT(39).ToString("#0.00")
        ' GroupBox6_Octave band at operating point"
        textBox24.Text = dbOUTPUT(24).ToString("#0.00")
        textBox25.Text = dbOUTPUT(25).ToString("#0.00")
        textBox26.Text = dbOUTPUT(26).ToString("#0.00")
        textBox27.Text = dbOUTPUT(27).ToString("#0.00")
        textBox28.Text = dbOUTPUT(28).ToString("#0.00")
        textBox29.Text = dbOUTPUT(29).ToString("#0.00")
        textBox30.Text = dbOUTPUT(30).ToString("#0.00")
        textBox31.Text = dbOUTPUT(31).ToString("#0.00")
        ' Slots 16 to 23 and 24 to 31 are the two octave-band series, matching the report's drive
        ' side and suction side.
        textBox16.Text = dbOUTPUT(16).ToString("#0.00")
        textBox17.Text = dbOUTPUT(17).ToString("#0.00")
        textBox18.Text = dbOUTPUT(18).ToString("#0.00")
        textBox19.Text = dbOUTPUT(19).ToString("#0.00")
        textBox20.Text = dbOUTPUT(20).ToString("#0.00")
        textBox21.Text = dbOUTPUT(21).ToString("#0.00")
        textBox22.Text = dbOUTPUT(22).ToString("#0.00")
        textBox23.Text = dbOUTPUT(23).ToString("#0.00")
        textBox13.Text = dbOUTPUT(13).ToString("#0.00")
        textBox14.Text = dbOUTPUT(14).ToString("#0.00")
        textBox15.Text = dbOUTPUT(15).ToString("#0.00")

        ' Slots 40 to 42 are the three A-weighted sound power values in the report.
        textBox40.Text = dbOUTPUT(40).ToString("#0.00")
        textBox41.Text = dbOUTPUT(41).ToString("#0.00")
        textBox42.Text = dbOUTPUT(42).ToString("#0.00")
        '------------------------------------------------------------------------------'
        ' Output text of richTextBoxOutputData
        Dim intK As Integer

        ' sbKEY still holds the padded key here because the caller clears it only after this
        ' method returns.
        richTextBoxOutputData.Text &= "KEY: " & sbKEY.ToString & vbCrLf
        richTextBoxOutputData.Text &= "--------------------------------------------------------------------" & vbCrLf
        ' The report lists input slots 0, 1, 2, 3, 5, 7 and 8; altitude (slot 4) and speed step
        ' (slot 6) are not shown.
        richTextBoxOutputData.Text &= "Input: 1=Pfa 2=Ptot 3=DrehzStufe:" & vbTab & dbINPUT(0).ToString("#0.00") & vbCrLf
        richTextBoxOutputData.Text &= "Input: Installationsart:" & vbTab & dbINPUT(1).ToString("#0.00") & vbCrLf
        richTextBoxOutputData.Text &= "Input: Luftdichte Rho [kg/m^3]:" & vbTab & dbINPUT(2).ToString("#0.00") & vbCrLf
        richTextBoxOutputData.Text &= "Input: Lufttemperatur T [°C]:" & vbTab & dbINPUT(3).ToString("#0.00") & vbCrLf
        richTextBoxOutputData.Text &= "Input: Volumenstrom [m^3/h]:" & vbTab & dbINPUT(5).ToString("#0.00") & vbCrLf
        richTextBoxOutputData.Text &= "Input: Druckerhöhung psf [Pa]:" & vbTab & dbINPUT(7).ToString("#0.00") & vbCrLf
        richTextBoxOutputData.Text &= "Input: Druckerhöhung pf [Pa]:" & vbTab & dbINPUT(8).ToString("#0.00") & vbCrLf
        richTextBoxOutputData.Text &= "--------------------------------------------------------------------" & vbCrLf

        ' intK walks slots 2 to 5, jumps to 7, then goes one by one up to 42; the labels must stay
        ' in this order for each to match its slot.
        intK = 2
        richTextBoxOutputData.Text &= "Output: Drehzahl [1/min]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: Gesamtwirkunsgrad Eta_tot[%]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: Gesamtwirkunsgrad Eta_stat[%]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: Wirkungsgrad Motor  Eta_mot[%]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf

        ' The jump from 5 to 7 leaves slot 6 out of the report.
        intK = 7
        richTextBoxOutputData.Text &= "Output: Druckerhöhung psf [Pa]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: Druckerhöhung pf [Pa]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: Leistungsaufnahme [W]:" & vbTab & dbOUTPUT(intK).ToString("#0.000") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: Stromaufnahme [A]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: Anlaufstrom [A]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: Anlaufzeit [s]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ges [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: Schallleistung ds [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: Schallleistung ss [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        ' Slots 16 to 23 hold the drive-side octave bands, from 62.5 Hz to 8000 Hz.
        richTextBoxOutputData.Text &= "Output: LW ds bei 62,5 Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ds bei 125  Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ds bei 250  Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ds bei 500  Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ds bei 1000 Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ds bei 2000 Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ds bei 4000 Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ds bei 8000 Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        ' Slots 24 to 31 hold the suction-side octave bands, in the same frequency order.
        richTextBoxOutputData.Text &= "Output: LW ss bei 62,5 Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ss bei 125  Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ss bei 250  Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ss bei 500  Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ss bei 1000 Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ss bei 2000 Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ss bei 4000 Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: LW ss bei 8000 Hz [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        '----------------------------------------------------------------------------'
        '----------------------------------------------------------------------------'
        intK = intK + 1
        ' Slot 32; the following lines run on through slot 39.
        richTextBoxOutputData.Text &= "Output: EtaLr [%]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: Wellenleistung Laufrad, Pab Mot [W]:" & vbTab & dbOUTPUT(intK).ToString("#0.000") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Einlaufdüsendruck[Pa]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Betriebsfrequenz Frequenzumformer[Hz]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "max. zulässige Betriebsfrequenz Frequenzumformer[Hz]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Minimal zulässiger Abstand Ventilator-Gehäusewand[mm]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Steuerspannung [V]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Elektrische Leistungsaufnahme FW [kW]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf

        intK = intK + 1
        ' Slots 40, 41 and 42 close the sequence, which ends with intK at 42.
        richTextBoxOutputData.Text &= "Output: Schalleistung-gesamt A-bewertet [dBA]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: Schalleistung-Druckseite A-bewertet [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        intK = intK + 1
        richTextBoxOutputData.Text &= "Output: Schalleistung-Saugseite A-bewertetdbA [dB]:" & vbTab & dbOUTPUT(intK).ToString("#0.00") & vbCrLf
        ' Slot 0 again, written with default formatting and no trailing line break, so this is the
        ' report's last line.
        richTextBoxOutputData.Text &= "Output: Fehlerparameter:" & vbTab & dbOUTPUT(0).ToString
    End Sub
#End Region
End Class
