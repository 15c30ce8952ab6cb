''' <summary>
''' Builds six /MAKEITEM command lines from choices made in list boxes and radio buttons. Each
''' selection handler writes one piece of the command into a form-level field: region prefix, armor
''' item, degree, six seal codes and a trailing number. The radio buttons and the degree list clear
''' their piece and then re-run the handler of whichever list is now shown, so the stored pieces
''' follow what the user sees. Button4 then joins the fields in a fixed order into TextBox2, one
''' line per seal column.
''' </summary>
Public Class Form2
    Dim command As String
    Dim euch As String
    Dim item As String
    Dim degree As String
    ''' <summary>
    ''' Only row 1, columns 1 to 6, is ever filled or read; row 0 and column 0 stay Nothing. Each
    ''' filled column becomes one output line in Button4_Click.
    ''' </summary>
    Dim seal(1, 6) As String
    Dim pls As String

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ListBox3.Show()
        ListBox4.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ListBox4.Show()
        ListBox3.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Form1 is used through its default instance, and this form is only hidden, not closed, so
        ' its selections are still there when it is shown again.
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every output line starts with this text, and the other pieces are appended with no
        ' separator, so each piece carries its own trailing underscore where one is needed.
        command = "/MAKEITEM ITEM_"

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ListBox4.Show()
        ListBox3.Hide()
        euch = "CH_"
        ' The armor in use is the one the shown list shows, or none.
        item = Nothing
        ' With nothing selected in ListBox4, SelectedIndex is -1, the Select Case sees 0 and
        ' matches no case, so item stays Nothing.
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

    ''' <summary>
    ''' ListBox3 and ListBox4 produce identical codes. The region reaches the output through euch
    ''' and through which list is shown.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged

        ' SelectedIndex is zero-based, hence the +1; for example, the third entry (index 2) gives
        ' M_HEAVY_, and no selection (-1 becomes 0) matches nothing.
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

        ' Degrees 1 to 10 all keep ListBox5 visible; for example, the entry at index 4 gives
        ' degree 05_.
        Select Case ListBox2.SelectedIndex + 1
            Case 1
                degree = "01_"
                ListBox6.Hide()
                ListBox5.Show()
            Case 2
                degree = "02_"
                ListBox6.Hide()
                ListBox5.Show()
            Case 3
                degree = "03_"
                ListBox6.Hide()
                ListBox5.Show()
            Case 4
                degree = "04_"
                ListBox6.Hide()
                ListBox5.Show()
            Case 5
                degree = "05_"
                ListBox6.Hide()
                ListBox5.Show()
            Case 6
                degree = "06_"
                ListBox6.Hide()
                ListBox5.Show()
            Case 7
                degree = "07_"
                ListBox6.Hide()
                ListBox5.Show()
            Case 8
                degree = "08_"
                ListBox6.Hide()
                ListBox5.Show()
            Case 9
                degree = "09_"
                ListBox6.Hide()
                ListBox5.Show()
            Case 10
                degree = "10_"
                ListBox6.Hide()
                ListBox5.Show()
            ' Degree 11 swaps the seal list for ListBox6.
            Case 11
                degree = "11_"
                ListBox5.Hide()
                ListBox6.Show()

        End Select
        ' The seal in use is the one the shown seal list shows, or none.
        ReDim seal(1, 6)
        ' Re-running the visible list's handler refills seal from that list's current selection;
        ' if it has nothing selected, seal stays all Nothing and the six lines carry no seal code.
        If ListBox6.Visible Then ListBox6_SelectedIndexChanged(ListBox6, e) Else ListBox5_SelectedIndexChanged(ListBox5, e)
    End Sub

    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged

        ' Each entry fills all six columns with the same grade suffix, and only the two-letter
        ' prefix changes per column; a value outside 1 to 4 leaves seal unchanged.
        Select Case ListBox5.SelectedIndex + 1
            Case 1
                seal(1, 1) = "HA_A"
                seal(1, 2) = "SA_A"
                seal(1, 3) = "BA_A"
                seal(1, 4) = "LA_A"
                seal(1, 5) = "FA_A"
                seal(1, 6) = "AA_A"
            Case 2
                seal(1, 1) = "HA_A_RARE"
                seal(1, 2) = "SA_A_RARE"
                seal(1, 3) = "BA_A_RARE"
                seal(1, 4) = "LA_A_RARE"
                seal(1, 5) = "FA_A_RARE"
                seal(1, 6) = "AA_A_RARE"
            Case 3
                seal(1, 1) = "HA_B_RARE"
                seal(1, 2) = "SA_B_RARE"
                seal(1, 3) = "BA_B_RARE"
                seal(1, 4) = "LA_B_RARE"
                seal(1, 5) = "FA_B_RARE"
                seal(1, 6) = "AA_B_RARE"
            Case 4
                seal(1, 1) = "HA_C_RARE"
                seal(1, 2) = "SA_C_RARE"
                seal(1, 3) = "BA_C_RARE"
                seal(1, 4) = "LA_C_RARE"
                seal(1, 5) = "FA_C_RARE"
                seal(1, 6) = "AA_C_RARE"
        End Select

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Str puts a leading space before a non-negative number, and that space becomes the
        ' separator in the output: index 4 gives " 5". The " 255" for index 12 has the same
        ' leading space. With nothing selected, index -1 gives " 0".
        Select Case ListBox1.SelectedIndex
            Case 12
                pls = " 255"
            Case Else
                pls = Str(ListBox1.SelectedIndex + 1)

        End Select
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox2.Text = ""


        ' Fields that were never set are Nothing and concatenate as empty text. Example: EU_,
        ' M_LIGHT_, 03_, the first ListBox5 entry and ListBox1 index 1 give /MAKEITEM
        ' ITEM_EU_M_LIGHT_03_HA_A 2.
        TextBox2.Text = command & euch & item & degree & seal(1, 1) & pls & vbNewLine

        TextBox2.Text = TextBox2.Text & command & euch & item & degree & seal(1, 2) & pls & vbNewLine

        TextBox2.Text = TextBox2.Text & command & euch & item & degree & seal(1, 3) & pls & vbNewLine

        TextBox2.Text = TextBox2.Text & command & euch & item & degree & seal(1, 4) & pls & vbNewLine

        TextBox2.Text = TextBox2.Text & command & euch & item & degree & seal(1, 5) & pls & vbNewLine

        ' The last line gets no vbNewLine, so the text does not end with an empty line.
        TextBox2.Text = TextBox2.Text & command & euch & item & degree & seal(1, 6) & pls

    End Sub

    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        ' The mapping is the same as ListBox3's, but it reads ListBox4's own selection.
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

        ' Only the first two ListBox5 seal sets are offered here; an entry past the second leaves
        ' seal unchanged.
        Select Case ListBox6.SelectedIndex + 1
            Case 1
                seal(1, 1) = "HA_A"
                seal(1, 2) = "SA_A"
                seal(1, 3) = "BA_A"
                seal(1, 4) = "LA_A"
                seal(1, 5) = "FA_A"
                seal(1, 6) = "AA_A"
            Case 2
                seal(1, 1) = "HA_A_RARE"
                seal(1, 2) = "SA_A_RARE"
                seal(1, 3) = "BA_A_RARE"
                seal(1, 4) = "LA_A_RARE"
                seal(1, 5) = "FA_A_RARE"
                seal(1, 6) = "AA_A_RARE"

        End Select
    End Sub

End Class
