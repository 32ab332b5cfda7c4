' Wraps three functions of a native fan library in a form: set the XML database path, load the
' product list, and read one product's dimensions. The path button stores the library's return
' code as text in TextBox_DLL_Error_Code, and the products and dimensions buttons only call the
' library while that text is "0". Products arrive as one ';'-separated string of id/type pairs
' that fills two combo boxes and a list box. The list box has two header rows, so product k sits
' at list index k+2. The three selection handlers use that offset to keep all three controls on
' the same product, and picking an id also fills the id box used for the dimensions request.
Imports System.Text
Imports System.Runtime.InteropServices

Public Class Form1
    '#################################################################################################################
    'DLL Import SET_XML_PATH_PC
    <DllImport("EbmPapstFan.dll", EntryPoint:="SET_XML_PATH_PC", CharSet:=CharSet.Ansi, _
               CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function SET_XML_PATH_PC(<MarshalAs(UnmanagedType.LPStr)> ByVal path_PAnsiChar As String) As Integer
    End Function
    '#################################################################################################################
    'DLL Import GET_PRODUCTS_PC
    <DllImport("EbmPapstFan.dll", EntryPoint:="GET_PRODUCTS_PC", CharSet:=CharSet.Ansi, _
               CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function GET_PRODUCTS_PC(<MarshalAs(UnmanagedType.LPStr)> ByRef fanDescription As String) As Integer
    End Function
    '#################################################################################################################
    'DLL Import GET_DIMENSIONS_PC
    <DllImport("EbmPapstFan.dll", EntryPoint:="GET_DIMENSIONS_PC", CharSet:=CharSet.Ansi, _
               CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function GET_DIMENSIONS_PC(<MarshalAs(UnmanagedType.LPStr)> ByVal fanDescription As String, ByVal separator As String, ByRef buffer As String) As Integer
    End Function
    '#################################################################################################################

    Private Sub show_results(ByVal productsIntern As Integer, ByVal fanStringIntern As String)
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim strValues As String()
        ListBoxProducts.Items.Clear()
        ComboBoxIdNo.Items.Clear()
        ComboBoxType.Items.Clear()

        ' Fields alternate id, type. The loop stops before the last piece, so any text after the
        ' final ';' is never shown, padding included. For example, "A;X;B;Y;" splits into five
        ' pieces: i=0 and i=2 are read, i=4 ends the loop, and j=2.
        strValues = fanStringIntern.Split(";")

        Do While i < strValues.Length - 1
            j = j + 1
            ComboBoxIdNo.Items.Add(strValues(i))
            ListBoxProducts.Items.Add(j & ": " & strValues(i) & " | " & strValues(i + 1))
            ComboBoxType.Items.Add(strValues(i + 1))
            i = i + 2
        Loop
        fanStringIntern = ""
        ' These two header rows push product k to list index k+2, which the selection handlers
        ' rely on.
        ListBoxProducts.Items.Insert(0, "Number of existing ventilators: " & j)
        ListBoxProducts.Items.Insert(1, "-------------------------------------------")

        ' With no fans there is no first entry to select.
        If j > 0 Then
            ' Setting SelectedIndex raises the selection handlers, which also copy the first id
            ' into TextBoxIdNoDimensions.
            ComboBoxIdNo.SelectedIndex = 0
            ComboBoxType.SelectedIndex = 0
        End If
        TextBoxElements.Text = j.ToString
    End Sub

    Private Sub check_product_prerequisite()
        ' Both conditions must hold: a product count has been shown, and the last path call
        ' returned 0.
        If TextBoxElements.Text <> "" And TextBox_DLL_Error_Code.Text = "0" Then
            ' The call fills the dimensions list as a side effect and returns the library code
            ' shown here.
            TextBoxErrCodeDimensions.Text = Convert.ToString(list_item_dimensions_Data)
        Else
            Clear_GetDimensionsPC()
            Dim showMessage As New StringBuilder
            showMessage.Append("A prerequisite is not set!")
            showMessage.Append(ControlChars.NewLine)
            showMessage.Append("Please check if you've loaded any products")
            showMessage.Append(ControlChars.NewLine)
            showMessage.Append("and if the database is bounded!")
            MessageBox.Show(showMessage.ToString, "Prerequisite not set")
        End If
    End Sub

    Private Sub Clear_GetDimensionsPC()
        listBox_dimensions.Items.Clear()
    End Sub

    Private Function list_item_dimensions_Data()
        Dim ErrCodeDimensions As Integer = 99
        ' The id is sent with a trailing ';' added.
        Dim LongFanStr = TextBoxIdNoDimensions.Text + ";"
        ' This 4000-character null-filled string is the buffer the library writes the result into
        ' through the ByRef parameter.
        Dim FanDimensionsString As String = New String(Chr(0), 4000)
        Dim separator As String = textBoxSeparator.Text
        ErrCodeDimensions = GET_DIMENSIONS_PC(LongFanStr, separator, FanDimensionsString)
        show_Results_Dimensions_Data(FanDimensionsString)
        Return ErrCodeDimensions
    End Function

    Private Sub show_Results_Dimensions_Data(ByVal fanStringIntern As String)
        Dim strValues As String()
        ' Each ';'-terminated piece becomes one row, and the piece after the last ';' is dropped.
        strValues = fanStringIntern.Split(";")
        Dim i As Integer = 0
        listBox_dimensions.Items.Clear()
        Do While i < strValues.Length - 1
            listBox_dimensions.Items.Add(strValues(i))
            i = i + 1
        Loop
    End Sub

    Private Sub btn_Set_XML_Path_PC_Click(sender As Object, e As EventArgs) Handles btn_Set_XML_Path_PC.Click

        SET_XML_PATH_PC(TextBox_Pfad.Text)
        ' A return of 0 means the path was accepted. Its text form is the gate checked by both
        ' other buttons.
        Dim errCode As Integer = SET_XML_PATH_PC(TextBox_Pfad.Text)
        If errCode = 0 Then
            TextBox_Status.Text = ""
            TextBox_Status.Text = "Connected"
        Else
            TextBox_Status.Text = ""
            TextBox_Status.Text = "The path does not exist"
        End If
        TextBox_DLL_Error_Code.Text = ""
        TextBox_DLL_Error_Code.Text = Convert.ToString(errCode)

    End Sub


    Private Sub ButtonGetProductsPC_Click(sender As Object, e As EventArgs) Handles ButtonGetProductsPC.Click
        ' Products are only requested after a successful path call. Otherwise every product
        ' control is emptied.
        If TextBox_DLL_Error_Code.Text = "0" Then
            Dim ErrCode As Integer = 99
            ' This is the same preallocated null buffer as for dimensions, filled by the library
            ' with the id/type string.
            Dim FanString As String = New String(Chr(0), 4000)
            ErrCode = GET_PRODUCTS_PC(FanString)
            show_results(ErrCode, FanString)
        Else
            TextBoxElements.Clear()
            TextBoxIdNoDimensions.Clear()
            ComboBoxIdNo.Items.Clear()
            ComboBoxIdNo.Text = ""
            ComboBoxType.Items.Clear()
            ComboBoxType.Text = ""
            ListBoxProducts.Items.Clear()
            MessageBox.Show("No database selected")
        End If

    End Sub

    Private Sub buttonGetDimensionsPC_Click(sender As Object, e As EventArgs) Handles buttonGetDimensionsPC.Click
        check_product_prerequisite()
    End Sub

    Private Sub comboBoxIdNo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxIdNo.SelectedIndexChanged
        ' Both combo boxes share one index per product, and the list row sits two further down.
        ComboBoxType.SelectedIndex = ComboBoxIdNo.SelectedIndex
        ListBoxProducts.SelectedIndex = ComboBoxIdNo.SelectedIndex + 2
        TextBoxIdNoDimensions.Text = ComboBoxIdNo.Text
    End Sub

    Private Sub comboBoxType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxType.SelectedIndexChanged
        ComboBoxIdNo.SelectedIndex = ComboBoxType.SelectedIndex
        ' This handler copies the index but not the id text, so the dimensions id box changes only
        ' through the id combo's own handler when it fires.
        ListBoxProducts.SelectedIndex = ComboBoxType.SelectedIndex + 2
    End Sub

    Private Sub listBoxProducts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxProducts.SelectedIndexChanged
        ' Rows 0 and 1 are headers, so only rows from index 2 map back to a product.
        If ListBoxProducts.SelectedIndex > 1 Then
            ComboBoxIdNo.SelectedIndex = ListBoxProducts.SelectedIndex - 2
            ComboBoxType.SelectedIndex = ListBoxProducts.SelectedIndex - 2
        End If
    End Sub
End Class
