''' <summary>
''' Builds a text command from the user's choices. Each selection handler stores one piece in a
''' field, and Button4 joins the pieces in a fixed order into TextBox1. Load sets the fixed prefix.
''' RadioButton1 picks the region piece and which item list is shown. ListBox2 picks the degree and
''' which seal list is shown, and ListBox1 sets the count. A piece that was never chosen stays
''' Nothing and adds no text when the pieces are joined.
''' </summary>
Public Class Form15
    Dim command As String
    Dim euch As String
    Dim item As String
    Dim degree As String
    Dim seal As String
    Dim pls As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This prefix is set only once, so every command Button4 builds starts with it.
        command = "/MAKEITEM ITEM_"
    End Sub

    ''' <summary>
    ''' This has no Handles clause, so it runs only if it is wired up somewhere else; it swaps the
    ''' item lists the way RadioButton1 does.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ListBox4.Show()
        ListBox3.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ListBox3.Show()
        ListBox4.Hide()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        ' The ring, earring or necklace in use is the one the shown list shows, or none.
        item = Nothing
        If RadioButton1.Checked Then
            ListBox4.Show()
            ListBox3.Hide()
            ' Calling the handler of the list just shown re-reads that list's current selection,
            ' so item follows that list and not the hidden one.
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
        ' With no selection, SelectedIndex is -1, no case matches and item keeps its old value.
        Select Case ListBox4.SelectedIndex + 1
            Case 1
                item = "RING_"
            Case 2
                item = "EARRING_"
            Case 3
                item = "NECKLACE_"
        End Select

    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' ListBox6 and ListBox7 share one spot and both set seal.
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
        ' Calling the visible list's handler refills seal from its current selection, so a seal
        ' picked under the other set does not carry over.
        If ListBox7.Visible Then ListBox7_SelectedIndexChanged(ListBox7, e) Else ListBox6_SelectedIndexChanged(ListBox6, e)
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Index 12, the thirteenth entry, maps to 255 instead of 13.
        If ListBox1.SelectedIndex = 12 Then
            pls = " 255"
        Else
            ' Str gives non-negative numbers a leading space, so index 4 gives " 5", matching the
            ' space in " 255". With no selection, index -1 gives " 0".
            pls = Str(ListBox1.SelectedIndex + 1)
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox1.Text = ""
        ' For example, region EU, the first item, the first set, the second seal and the fifth
        ' count give "/MAKEITEM ITEM_EU_RING_11_SET_A_RARE 5".
        TextBox1.Text = command + euch + item + degree + seal + pls
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        Select Case ListBox3.SelectedIndex + 1
            Case 1
                item = "RING_"
            Case 2
                item = "EARRING_"
            Case 3
                item = "NECKLACE_"
        End Select

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form15_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Validating

    End Sub


    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged
        Select Case ListBox6.SelectedIndex + 1

            Case 1

                ' The first entry adds no suffix, so the degree ends the name.
                seal = ""
            Case 2

                seal = "_RARE"

        End Select
    End Sub

    Private Sub ListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.SelectedIndexChanged
        ' This uses the same mapping as ListBox6, so a seal choice has the same meaning under
        ' either set.
        Select Case ListBox7.SelectedIndex + 1
            Case 1
                seal = ""
            Case 2
                seal = "_RARE"
        End Select
    End Sub
End Class
