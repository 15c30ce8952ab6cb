''' <summary>
''' Builds a single item-creation command string from the user's list and radio selections and shows
''' it in TextBox1 when Button4 is clicked. Each selection handler stores one text fragment in a
''' form-level field. RadioButton1 chooses between ListBox4 and ListBox3 for the weapon and sets the
''' region prefix. ListBox2 sets the degree and picks which seal list (ListBox5 or ListBox6) is
''' shown. Button4_Click joins the command prefix, region, weapon, degree, seal and count in that
''' order, so a field that was never set adds nothing to the text.
''' </summary>
Public Class Form3

    ''' <summary>
    ''' Fixed start of every generated command, assigned once in Form3_Load.
    ''' </summary>
    Dim command As String
    ''' <summary>
    ''' Region prefix "EU_" or "CH_", assigned only in RadioButton1_CheckedChanged.
    ''' </summary>
    Dim euch As String
    Dim item As String
    Dim degree As String
    Dim seal As String
    ''' <summary>
    ''' Count fragment; it always starts with a space, which separates it from the rest of the code.
    ''' </summary>
    Dim pls As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hiding rather than closing keeps this form's fields and selections for when it is shown
        ' again.
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub Form3_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        command = "/MAKEITEM ITEM_"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ListBox4.Show()
        ListBox3.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ListBox3.Show()
        ListBox4.Hide()

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' The weapon in use is the one the shown list shows, or none.
        item = Nothing
        If RadioButton1.Checked = True Then
            ListBox4.Show()
            ListBox3.Hide()
            ' Showing a list raises no selection event, so the handler is called directly to load
            ' item from the newly shown list's current selection.
            ListBox4_SelectedIndexChanged(ListBox4, e)

            euch = "EU_"

        Else
            ListBox3.Show()
            ListBox4.Hide()
            ListBox3_SelectedIndexChanged(ListBox3, e)

            euch = "CH_"
        End If


    End Sub

    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        ' Cases follow the item order set in the designer, so reordering items changes the emitted
        ' code. With no selection the index is -1, the case value 0 matches nothing, and item
        ' keeps its last value.
        Select Case ListBox4.SelectedIndex + 1

            Case 1
                item = "SWORD_"
            Case 2
                item = "TSWORD_"
            Case 3
                item = "CROSSBOW_"
            Case 4
                item = "DAGGER_"
            Case 5
                item = "TSTAFF_"
            Case 6
                item = "HARP_"
            Case 7
                item = "STAFF_"
            Case 8
                item = "DARKSTAFF_"
            Case 9
                item = "SHIELD_"
            Case 10
                item = "AXE_"

        End Select
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' For example, the eleventh entry (index 10) gives "11_" and switches to ListBox6. With no
        ' selection the value 0 matches no case, and degree and list visibility stay as they were.
        Select Case ListBox2.SelectedIndex + 1

            ' Degree 11 swaps ListBox5 for ListBox6 at the same spot.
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
            Case 11
                degree = "11_"
                ListBox5.Hide()
                ListBox6.Show()
        End Select
        ' The seal in use is the one the shown seal list shows, or none.
        seal = Nothing
        ' The seal is re-read from whichever list is now visible, because the previous seal may
        ' have come from the list that was just hidden.
        If ListBox6.Visible Then ListBox6_SelectedIndexChanged(ListBox6, e) Else ListBox5_SelectedIndexChanged(ListBox5, e)
    End Sub

    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged
        ' ListBox5 offers four seals. Its unselected index -1 matches no case, and the seal is
        ' left as it was.
        Select Case ListBox5.SelectedIndex + 1

            Case 1
                seal = "A"
            Case 2
                seal = "A_RARE"
            Case 3
                seal = "B_RARE"
            Case 4
                seal = "C_RARE"

        End Select
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The thirteenth entry (index 12) maps to 255. Every other index maps to index+1, and Str
        ' adds a leading space: index 4 gives " 5", and a cleared selection (-1) gives " 0".
        If ListBox1.SelectedIndex = 12 Then
            pls = " 255"
        Else
            pls = Str(ListBox1.SelectedIndex + 1)
        End If

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        TextBox1.Text = ""
        ' The & operator treats a Nothing field as an empty string. For example, EU_, SWORD_, 03_,
        ' A_RARE and count 5 give "/MAKEITEM ITEM_EU_SWORD_03_A_RARE 5".
        TextBox1.Text = command & euch & item & degree & seal & pls
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        ' Weapon list for the "CH_" branch. It reuses some names from ListBox4 at different
        ' positions, so the same index gives a different item here.
        Select Case ListBox3.SelectedIndex + 1

            Case 1
                item = "SPEAR_"
            Case 2
                item = "BOW_"
            Case 3
                item = "TBLADE_"
            Case 4
                item = "SWORD_"
            Case 5
                item = "BLADE_"
            Case 6
                item = "SHIELD_"

        End Select
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Form3_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Validating

    End Sub

    Private Sub ListBox6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox6.SelectedIndexChanged
        ' Shown only for degree 11, and it offers just the first two seals of ListBox5.
        Select Case ListBox6.SelectedIndex + 1

            Case 1
                seal = "A"
            Case 2
                seal = "A_RARE"


        End Select
    End Sub
End Class
