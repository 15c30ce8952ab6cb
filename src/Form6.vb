''' <summary>
''' Builds one text command from choices made in list boxes and radio buttons, and shows it in
''' TextBox2. Each selection handler stores one fragment in a shared string field. The radio buttons
''' pick a prefix and which item list is visible, and the degree list picks which seal list is
''' visible. Switching either one clears the dependent fragment and re-reads the newly shown list,
''' so stored fragments follow what is on screen. Button4 joins the fragments in a fixed order, and
''' any fragment never set is Nothing and adds no text.
''' </summary>
Public Class Form6
    ''' <summary>
    ''' Each field holds one fragment of the command and stays Nothing until its handler sets it.
    ''' </summary>
    Dim command, euch, item, degree, seal, pls As String

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ListBox3.Show()
        ListBox4.Hide()


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ListBox4.Show()
        ListBox3.Hide()

    End Sub

    ''' <summary>
    ''' Hiding instead of closing keeps this form's fields and selections for the next time it is
    ''' shown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set once on load, so every built command starts with this prefix.
        command = "/MAKEITEM ITEM_"

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ListBox4.Show()
        ListBox3.Hide()
        euch = "CH_"
        ' The item in use is the one the shown list shows, or none.
        item = Nothing
        ' Calling the handler directly restores item from any selection already made in ListBox4
        ' before the switch.
        ListBox4_SelectedIndexChanged(ListBox4, e)
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ListBox3.Show()
        ListBox4.Hide()
        euch = "EU_"
        ' The item in use is the one the shown list shows, or none.
        item = Nothing
        ListBox3_SelectedIndexChanged(ListBox3, e)
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        ' With no selection the index is -1, giving 0, which matches no case and leaves item
        ' unchanged.
        Select Case ListBox3.SelectedIndex + 1
            Case 1
                item = "RING_"
            Case 2
                item = "EARRING_"
            Case 3
                item = "NECKLACE_"
        End Select
    End Sub

    ''' <summary>
    ''' Indexes 0 to 9 give degrees "01_" to "10_" with ListBox5, and index 10 gives "11_" with
    ''' ListBox6; with no selection the value is 0, so degree and visibility stay as they were.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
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
            ' Degree 11 swaps in the Nova seal list.
            Case 11
                degree = "11_"
                ListBox5.Hide()
                ListBox6.Show()
        End Select
        ' The seal in use is the one the shown seal list shows, or none.
        seal = Nothing
        ' For example, moving from degree 3 to degree 11 while ListBox6 already has index 1
        ' selected sets seal to "A_RARE" at once.
        If ListBox6.Visible Then ListBox6_SelectedIndexChanged(ListBox6, e) Else ListBox5_SelectedIndexChanged(ListBox5, e)
    End Sub

    ''' <summary>
    ''' Maps indexes 0 to 3 to the four seals available for degrees 1 to 10.
    ''' </summary>
    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged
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

    ''' <summary>
    ''' This list uses the raw index, unlike the others.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Select Case ListBox1.SelectedIndex
            Case 12
                pls = " 255"
            Case Else
                ' Str gives a leading space for non-negative numbers, so index 4 gives " 5", which
                ' separates the count from the seal; with no selection, index -1 gives " 0".
                pls = Str(ListBox1.SelectedIndex + 1)
        End Select
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox2.Text = ""
        ' For example, EU, ring, degree 3, A_RARE and index 4 give "/MAKEITEM
        ' ITEM_EU_RING_03_A_RARE 5" followed by a line break.
        TextBox2.Text = command & euch & item & degree & seal & pls & vbNewLine
    End Sub


    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        Select Case ListBox4.SelectedIndex + 1
            Case 1
                item = "RING_"
            Case 2
                item = "EARRING_"
            Case 3
                item = "NECKLACE_"
        End Select
    End Sub

    ''' <summary>
    ''' Offers only two seals, so a degree 11 command can never carry B_RARE or C_RARE.
    ''' </summary>
    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged
        Select Case ListBox6.SelectedIndex + 1
            Case 1
                seal = "A"
            Case 2
                seal = "A_RARE"
        End Select
    End Sub
End Class
