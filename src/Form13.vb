''' <summary>
''' Assembles six /MAKEITEM command lines from choices made on the form and shows them in TextBox2.
''' Each selection handler writes one shared field: the radio buttons set euch, ListBox3 or ListBox4
''' set item, ListBox2 sets degree and picks which seal list is shown, ListBox6 or ListBox7 fill the
''' six seal names, and ListBox1 sets pls. Button4 only reads these fields, so its output reflects
''' whatever was last chosen. Switching region or type resets item or seal and re-runs the shown
''' list's handler, so a value from the hidden list is not carried into the output.
''' </summary>
Public Class Form13
    Dim command As String
    Dim euch As String
    Dim item As String
    Dim degree As String
    ''' <summary>
    ''' Only row 1, columns 1 to 6 are used, one seal name per output line; row 0 and column 0 stay
    ''' empty.
    ''' </summary>
    Dim seal(1, 6) As String

    ''' <summary>
    ''' Holds the trailing count text with its leading space, as Str produces it, for example " 3".
    ''' </summary>
    Dim pls As String

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ListBox3.Show()
        ListBox4.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ListBox4.Show()
        ListBox3.Hide()
    End Sub

    ''' <summary>
    ''' Hide rather than Close keeps this instance and its fields, so earlier choices remain when
    ''' the form is shown again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.Form1.Show()
        Me.Hide()
    End Sub

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set on Load so every output line starts with this prefix even before any selection is
        ' made.
        command = "/MAKEITEM ITEM_"
    End Sub

    ''' <summary>
    ''' ListBox3 and ListBox4 sit in the same spot and give the same six item codes; only euch
    ''' differs by region.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        ListBox4.Show()
        ListBox3.Hide()
        euch = "CH_"
        ' The armor in use is the one the shown list shows, or none.
        item = Nothing
        ' Calling the handler directly re-reads the current selection of the newly shown list,
        ' since switching visibility does not raise SelectedIndexChanged.
        ListBox4_SelectedIndexChanged(ListBox4, e)
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        ListBox3.Show()
        ListBox4.Hide()
        euch = "EU_"
        ' The armor in use is the one the shown list shows, or none.
        item = Nothing
        ListBox3_SelectedIndexChanged(ListBox3, e)
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        ' With no selection SelectedIndex is -1, so the case value is 0, no branch matches and
        ' item keeps its previous value.
        Select Case ListBox3.SelectedIndex + 1
            Case 1
                item = "M_CLOTHES_"
            Case 2
                item = "M_LIGHT_"
            Case 3
                item = "M_HEAVY_"
            Case 4
                item = "W_CLOTHES_"
            Case 5
                item = "W_LIGHT_"
            Case 6
                item = "W_HEAVY_"

        End Select
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' Both types use "11_". The choice only decides whether ListBox6 (set A) or ListBox7 (set
        ' B) is shown, and both sit in the same spot.
        Select Case ListBox2.SelectedIndex + 1
            Case 1
                degree = "11_"
                ListBox7.Hide()
                ListBox6.Show()
            Case 2
                degree = "11_"
                ListBox6.Hide()
                ListBox7.Show()
        End Select
        ' The seal in use is the one the shown seal list shows, or none.
        ReDim seal(1, 6)
        ' ListBox6 is used whenever ListBox7 is not visible, including before any type has been
        ' chosen.
        If ListBox7.Visible Then ListBox7_SelectedIndexChanged_1(ListBox7, e) Else ListBox6_SelectedIndexChanged(ListBox6, e)
    End Sub

    Private Sub ListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Select Case ListBox7.SelectedIndex + 1
            Case 1
                seal(1, 1) = "HA_SET_B"
                seal(1, 2) = "SA_SET_B"
                seal(1, 3) = "BA_SET_B"
                seal(1, 4) = "LA_SET_B"
                seal(1, 5) = "FA_SET_B"
                seal(1, 6) = "AA_SET_B"

            Case 2
                seal(1, 1) = "HA_SET_B_RARE"
                seal(1, 2) = "SA_SET_B_RARE"
                seal(1, 3) = "BA_SET_B_RARE"
                seal(1, 4) = "LA_SET_B_RARE"
                seal(1, 5) = "FA_SET_B_RARE"
                seal(1, 6) = "AA_SET_B_RARE"
        End Select
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The thirteenth entry (index 12) maps to 255; every other entry gives its one-based
        ' position, and no selection gives Str(0), which is " 0".
        Select Case ListBox1.SelectedIndex
            Case 12
                pls = " 255"
            Case Else
                pls = Str(ListBox1.SelectedIndex + 1)
        End Select
    End Sub

    ''' <summary>
    ''' Writes one line per seal column 1 to 6, with a line break between lines and none after the
    ''' last. For example, euch "EU_", item "M_LIGHT_", degree "11_", seal(1, 1) "HA_SET_A" and pls
    ''' " 1" give "/MAKEITEM ITEM_EU_M_LIGHT_11_HA_SET_A 1". Fields never set add nothing to the
    ''' line.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox2.Text = ""
        TextBox2.Text = command & euch & item & degree & seal(1, 1) & pls & vbNewLine
        TextBox2.Text = TextBox2.Text & command & euch & item & degree & seal(1, 2) & pls & vbNewLine
        TextBox2.Text = TextBox2.Text & command & euch & item & degree & seal(1, 3) & pls & vbNewLine
        TextBox2.Text = TextBox2.Text & command & euch & item & degree & seal(1, 4) & pls & vbNewLine
        TextBox2.Text = TextBox2.Text & command & euch & item & degree & seal(1, 5) & pls & vbNewLine
        TextBox2.Text = TextBox2.Text & command & euch & item & degree & seal(1, 6) & pls
    End Sub

    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        ' Uses the same position-to-item mapping as ListBox3, so both regions produce the same
        ' item part for the same position.
        Select Case ListBox4.SelectedIndex + 1
            Case 1
                item = "M_CLOTHES_"
            Case 2
                item = "M_LIGHT_"
            Case 3
                item = "M_HEAVY_"
            Case 4
                item = "W_CLOTHES_"
            Case 5
                item = "W_LIGHT_"
            Case 6
                item = "W_HEAVY_"
        End Select
    End Sub

    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged
        ' Fills all six columns at once, so the six output lines always come from one set; no
        ' selection leaves seal as it was.
        Select Case ListBox6.SelectedIndex + 1
            Case 1
                seal(1, 1) = "HA_SET_A"
                seal(1, 2) = "SA_SET_A"
                seal(1, 3) = "BA_SET_A"
                seal(1, 4) = "LA_SET_A"
                seal(1, 5) = "FA_SET_A"
                seal(1, 6) = "AA_SET_A"

            Case 2
                seal(1, 1) = "HA_SET_A_RARE"
                seal(1, 2) = "SA_SET_A_RARE"
                seal(1, 3) = "BA_SET_A_RARE"
                seal(1, 4) = "LA_SET_A_RARE"
                seal(1, 5) = "FA_SET_A_RARE"
                seal(1, 6) = "AA_SET_A_RARE"
        End Select
    End Sub

    ''' <summary>
    ''' Runs both when the user changes the set B list and when ListBox2 switches to it.
    ''' </summary>
    Private Sub ListBox7_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.SelectedIndexChanged
        Select Case ListBox7.SelectedIndex + 1
            Case 1
                seal(1, 1) = "HA_SET_B"
                seal(1, 2) = "SA_SET_B"
                seal(1, 3) = "BA_SET_B"
                seal(1, 4) = "LA_SET_B"
                seal(1, 5) = "FA_SET_B"
                seal(1, 6) = "AA_SET_B"

            Case 2
                seal(1, 1) = "HA_SET_B_RARE"
                seal(1, 2) = "SA_SET_B_RARE"
                seal(1, 3) = "BA_SET_B_RARE"
                seal(1, 4) = "LA_SET_B_RARE"
                seal(1, 5) = "FA_SET_B_RARE"
                seal(1, 6) = "AA_SET_B_RARE"
        End Select
    End Sub
End Class
