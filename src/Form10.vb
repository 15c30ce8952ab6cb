''' <summary>
''' Builds an item-creation command string from form selections. The radio button sets the region
''' prefix and chooses which weapon list is shown. The list handlers fill the item, degree, seal and
''' count fields, and Button4 joins them after a fixed prefix into TextBox1. Some handlers call
''' other list handlers directly, so each field matches the list now on screen. A field that was
''' never set adds nothing to the text.
''' </summary>
Public Class Form10

    ''' <summary>
    ''' The parts are joined in this order: command, euch, item, degree, seal, pls.
    ''' </summary>
    Dim command, euch, item, degree, seal, pls As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub Form10_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


    End Sub

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This is the fixed start of every generated command. It is set once, on load.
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
        ' This handler also runs when the button is unchecked because China was picked. Checked =
        ' True in the designer sets "EU_" at startup. The weapon in use is the one the shown list
        ' shows, or none.
        item = Nothing
        If (RadioButton1.Checked = True) Then
            ListBox4.Show()
            ListBox3.Hide()
            ' Calling the handler directly reads the item from that list's current selection. If
            ' nothing is selected, no case matches, so item stays Nothing.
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
        ' Adding 1 turns the zero-based index into a case number. For example, index 2 gives case
        ' 3, which is "CROSSBOW_". With no selection (-1) the result is 0, which matches no case,
        ' so item is left unchanged.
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
        ' Each degree shows its own seal list and hides the other one.
        Select Case ListBox2.SelectedIndex + 1
            Case 1
                degree = "11_SET_A"
                ListBox7.Hide()
                ListBox6.Show()
            Case 2
                degree = "11_SET_B"
                ListBox6.Hide()
                ListBox7.Show()
        End Select
        ' The seal in use is the one the shown seal list shows, or none.
        seal = Nothing
        ' This check runs after the Show/Hide calls above, so the seal comes from the list that
        ' was just shown.
        If ListBox7.Visible Then ListBox7_SelectedIndexChanged(ListBox7, e) Else ListBox6_SelectedIndexChanged(ListBox6, e)
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        ' Index 12 is the thirteenth entry, which gives " 255". Str puts a leading space before
        ' non-negative numbers, so index 4 gives " 5". This means pls carries its own separating
        ' space, like " 255". With no selection the result is Str(0), which is " 0".
        If ListBox1.SelectedIndex = 12 Then
            pls = " 255"
        Else
            pls = Str(ListBox1.SelectedIndex + 1)

        End If
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox1.Text = ""

        ' Example: EU, the first weapon, the first degree, seal "" and count index 4 give
        ' "/MAKEITEM ITEM_EU_SWORD_11_SET_A 5". Choosing the second seal gives "..._SET_A_RARE 5".
        TextBox1.Text = command & euch & item & degree & seal & pls

    End Sub


    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        ' The China list uses its own order. SWORD_ and SHIELD_ appear here at positions 4 and 6,
        ' not at their positions in ListBox4.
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

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form10_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating

    End Sub

    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged
        ' Both seal lists map the same way: the first entry gives an empty seal and the second
        ' gives "_RARE".
        Select Case ListBox6.SelectedIndex + 1
            Case 1
                seal = ""
            Case 2
                seal = "_RARE"
        End Select
    End Sub

    Private Sub ListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.SelectedIndexChanged
        Select Case ListBox7.SelectedIndex + 1
            Case 1
                seal = ""
            Case 2
                seal = "_RARE"
        End Select
    End Sub
End Class
