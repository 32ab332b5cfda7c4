' Drives a native library through P/Invoke to point it at a data path, load a product list and
' search products by operating point, then shows the results on the form. The path button stores
' the library's return code in TextBox_DLL_Error_Code, and both the load and search steps run only
' while that text is "0". Each result comes back through a 4000-character NUL-filled string passed
' ByRef and holds semicolon-separated fields. Load results fill one list box and two combo boxes,
' whose selection handlers keep all three on the same product.
Imports System.Runtime.InteropServices
Imports System.Text

'#####################################################################
Partial Public Class Form1


    '**************************************************************************************************************************************  
    'Imports
    '**************************************************************************************************************************************

    '---------------------------------------------------- method SET_XML_PATH_PC ----------------------------------------------------
    <DllImport("EbmPapstFan.dll", EntryPoint:="SET_XML_PATH_PC", CallingConvention:=CallingConvention.StdCall, CharSet:= _
     CharSet.Ansi)> _
    Public Shared Function SET_XML_PATH_PC(<MarshalAs(UnmanagedType.LPStr)> ByVal path_PAnsiChar As String) As Integer

    End Function


    '---------------------------------------------------- method GET_PRODUCTS_PC ----------------------------------------------------
    <DllImport("EbmPapstFan.dll", EntryPoint:="GET_PRODUCTS_PC", CallingConvention:=CallingConvention.StdCall, CharSet:= _
     CharSet.Ansi)> _
    Public Shared Function GET_PRODUCTS_PC(<MarshalAs(UnmanagedType.LPStr)> ByRef fanDescription As String) As Integer

    End Function

    '---------------------------------------------------- method SEARCH_PRODUCTS ----------------------------------------------------
    <DllImport("EbmPapstFan.dll", EntryPoint:="SEARCH_PRODUCTS", CallingConvention:=CallingConvention.StdCall, CharSet:= _
     CharSet.Ansi)> _
    Public Shared Function SEARCH_PRODUCTS(<MarshalAs(UnmanagedType.LPStr)> ByVal fanDescription As String, ByRef buffer As String) As Integer

    End Function

    '**************************************************************************************************************************************  

    Private Sub show_results(productsIntern As Integer, fanStringIntern As String)
        ' count_row walks the split fields two at a time, and count_strings counts the id/type
        ' pairs read so far.
        Dim count_row As Integer = 0
        Dim count_strings As Integer = 0

        ListBoxProducts.Items.Clear()
        ComboBoxIdNo.Items.Clear()
        ComboBoxType.Items.Clear()

        ' The load result is a run of id;type pairs, so "A;B;C;D;" splits into five elements, the
        ' last being whatever follows the final separator.
        Dim words As String() = fanStringIntern.Split(New Char() {";"c})


        ' Stopping at Length - 1 keeps count_row + 1 in range; for the five elements above,
        ' count_row takes 0 and 2, giving two fans.
        Do While (count_row < (words.Length - 1))
            count_strings = count_strings + 1

            ' Each pair adds one entry to every list at the same position, so combo index i
            ' matches list box row i + 2 once the two header rows are inserted.
            ComboBoxIdNo.Items.Add(words(count_row))
            ListBoxProducts.Items.Add(count_strings & ": " & words(count_row) & " | " & words((count_row + 1)))
            ComboBoxType.Items.Add(words((count_row + 1)))

            count_row = count_row + 2
        Loop

        fanStringIntern = ""

        ' The headers are inserted after the loop, at the top, pushing the products down to row 2;
        ' that is the +2 offset the selection handlers rely on.
        ListBoxProducts.Items.Insert(0, "Number of existing ventilators: " & count_strings)
        ListBoxProducts.Items.Insert(1, "-------------------------------------------")

        ' With no fans there is no first entry to select.
        If count_strings > 0 Then
            ' Setting SelectedIndex raises the combo's SelectedIndexChanged handler, which also
            ' selects list box row 2.
            ComboBoxIdNo.SelectedIndex = 0
            ComboBoxType.SelectedIndex = 0
        End If

        TextBoxElements.Text = count_strings.ToString()
    End Sub

    Private Sub check_search_products()

        ' A search needs a loaded product list, meaning TextBoxElements is non-empty, and a path
        ' call that returned 0.
        If TextBoxElements.Text <> "" And TextBox_DLL_Error_Code.Text = "0" Then
            textBoxNumberOfElementsSearchProducts.Text = Convert.ToString(list_item_SearchProducts())
        Else
            ' Resets the result area and restores the default search inputs before telling the
            ' user what is missing.
            Clear_Search_Products()

            ' Show MessageBox.
            Dim builder As New StringBuilder
            builder.Append("A prerequisite is not set!")
            builder.Append(vbCrLf)
            builder.Append("Please check if you've loaded any products")
            builder.Append(vbCrLf)
            builder.Append("and if the database is bounded!")

            MessageBox.Show(builder.ToString, "Prerequisite not set")
        End If

    End Sub

    Private Sub Clear_Search_Products()
        textBoxNumberOfElementsSearchProducts.Text = ""
        listBox_search_products.Items.Clear()
        ' These defaults are sent to the library as typed, including the comma in the air density.
        textBoxAirVolume.Text = "6000"
        textBoxPressureDifference.Text = "450"
        textBoxToleranz.Text = "50"
        textBoxAirDensity.Text = "1,15"
        Edit_Breite_Box.Text = "600"
        Edit_Hoehe_Box.Text = "600"
    End Sub

    ''' <summary>
    ''' Builds six fields, each followed by ";"; the defaults give "6000;450;50;1,15;600;600;". The
    ''' library's return value is what the caller shows as the element count.
    ''' </summary>
    Private Function list_item_SearchProducts() As Object
        Dim productsIntern As Integer = 99
        Dim fanDescription As String
        Dim fanString As String
        fanString = textBoxAirVolume.Text & ";" & _
                    textBoxPressureDifference.Text & ";" & _
                    textBoxToleranz.Text & ";" & _
                    textBoxAirDensity.Text & ";" & _
                    Edit_Breite_Box.Text & ";" & _
                    Edit_Hoehe_Box.Text & ";"
        ' A 4000-character string of NUL characters, passed ByRef as the result string.
        fanDescription = New String(Chr(0), 4000)
        ' The library writes its results into fanDescription, which is preallocated to 4000
        ' characters.
        productsIntern = SEARCH_PRODUCTS(fanString, fanDescription)

        show_Results_search_products_Data(fanDescription)
        Return productsIntern
    End Function

    ''' <summary>
    ''' Each search record has six fields: id, type, n, Pe, ηe and error code. The six index
    ''' variables start at 0..5 and all advance by 6 per record.
    ''' </summary>
    Private Sub show_Results_search_products_Data(fanStringIntern As String)
        Dim words As String() = fanStringIntern.Split(New Char() {";"c})
        Dim record As Integer = 0
        Dim id_no As Integer = 0
        Dim typ As Integer = 1
        Dim n As Integer = 2
        Dim Pe As Integer = 3
        Dim eta_e As Integer = 4
        Dim error_code As Integer = 5

        ' With k well-formed records, the split yields 6k + 1 elements. For one record,
        ' count_words is 5, so id_no 0 passes the check and 6 does not.
        Dim count_words As Integer = words.Length - 2

        listBox_search_products.Items.Clear()
        listBox_search_products.Items.Insert(0, "IdNo" & vbTab & vbTab & "Typ" & vbTab & vbTab & "n [1/min]" & vbTab & vbTab & "Pe [W]" & vbTab & vbTab & "ηe [%]" & vbTab & vbTab & "ErrorCode")

        ' The upper bound can allow one pass more than there are records. With count_words = 5,
        ' record goes 0, then 6 (still ≤ 6), and that second pass is skipped by the id_no check.
        For record = 0 To count_words + 1
            If (id_no < count_words) Then

                listBox_search_products.Items.Add(words(id_no) & vbTab & vbTab & _
                                                  words(typ) & vbTab & _
                                                  words(n) & vbTab & vbTab & _
                                                  words(Pe) & vbTab & vbTab & _
                                                  words(eta_e) & vbTab & vbTab & _
                                                  words(error_code))

                id_no = id_no + 6
                typ = typ + 6
                n = n + 6
                Pe = Pe + 6
                eta_e = eta_e + 6
                error_code = error_code + 6
            End If

            ' Together with the loop's own step of 1, record advances 6 per pass, matching the
            ' record width.
            record = record + 5
        Next
    End Sub

    '---------------------------------------------------- Set XML Path Button clicked ----------------------------------------------------

    Private Sub btn_Set_XML_Path_PC_Click(sender As Object, e As EventArgs) Handles btn_Set_XML_Path_PC.Click

        SET_XML_PATH_PC(TextBox_Pfad.Text)
        Dim Methode_Result_Set_Path As Integer
        ' A return of 0 means the library accepted the path; any other value is reported as a
        ' missing path.
        Methode_Result_Set_Path = SET_XML_PATH_PC(TextBox_Pfad.Text)

        If Methode_Result_Set_Path = 0 Then
            TextBox_Status.Text = ""
            TextBox_Status.Text = "Connected"
        Else
            TextBox_Status.Text = ""
            TextBox_Status.Text = "The path does not exist"
        End If

        TextBox_DLL_Error_Code.Text = ""
        ' Later handlers compare this text with "0" to decide whether loading and searching may
        ' run.
        TextBox_DLL_Error_Code.Text = Convert.ToString(Methode_Result_Set_Path)
    End Sub


    '---------------------------------------------------- method GET_PRODUCT_PC Button clicked ----------------------------------------------------

    Private Sub ButtonGetProductsPC_Click(sender As Object, e As EventArgs) Handles ButtonGetProductsPC.Click

        If TextBox_DLL_Error_Code.Text = "0" Then
            Dim products As Integer = 99
            Dim fanDescription As String
            ' The library writes the semicolon-separated product list into this preallocated
            ' string.
            fanDescription = New String(Chr(0), 4000)
            products = GET_PRODUCTS_PC(fanDescription)

            show_results(products, fanDescription)

        Else
            ' Without a valid path, the product display is emptied so that no stale list remains.
            TextBoxElements.Clear()
            ComboBoxIdNo.Items.Clear()
            ComboBoxIdNo.Text = ""
            ComboBoxType.Items.Clear()
            ComboBoxType.Text = ""
            ListBoxProducts.Items.Clear()
            MessageBox.Show("No database selected")
        End If

    End Sub


    Private Sub buttonSearchProducts_Click(sender As Object, e As EventArgs) Handles buttonSearchProducts.Click
        check_search_products()
    End Sub

    Private Sub comboBoxIdNo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxIdNo.SelectedIndexChanged

        ' Keeps the other combo on the same product and selects the matching list box row below
        ' the two header rows. The handlers set one another's indexes; setting an index a control
        ' already holds raises no event, so the chain stops.
        ComboBoxType.SelectedIndex = ComboBoxIdNo.SelectedIndex
        ListBoxProducts.SelectedIndex = ComboBoxIdNo.SelectedIndex + 2

    End Sub

    Private Sub comboBoxType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxType.SelectedIndexChanged

        ComboBoxIdNo.SelectedIndex = ComboBoxType.SelectedIndex
        ListBoxProducts.SelectedIndex = ComboBoxType.SelectedIndex + 2

    End Sub

    Private Sub listBoxProducts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxProducts.SelectedIndexChanged

        ' Rows 0 and 1 are headers with no matching combo box entry, and -1 is no row.
        If ListBoxProducts.SelectedIndex > 1 Then
            ' Subtracting the two header rows maps the list box row back to the combo index.
            ComboBoxIdNo.SelectedIndex = ListBoxProducts.SelectedIndex - 2
            ComboBoxType.SelectedIndex = ListBoxProducts.SelectedIndex - 2
        End If

    End Sub
End Class
