' Links numbered text boxes and check boxes on the form to the shared arrays x, force and mfixed,
' one group of controls per column index n from 4 to 14, and shows the running count node in
' TextBox114. The controls of a group only take input while x(1, n) is zero or more; otherwise the
' handler writes the stored value back into the box or unchecks it, so a column stays locked until
' its row-1 entry is set. The row-1 box of column n+1 is itself gated on x(1, n), so columns are
' filled in order. A negative row-1 entry clears a column to -10 only while the next column is
' still unset. For column n the handlers write force(3n-2), force(3n-1) and mfixed(3n-2) to
' mfixed(3n); column 9, for example, uses force(25), force(26) and mfixed(25) to mfixed(27).
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets mfixed(11) for column 4 (3*4-1 = 11) to 1 when ticked and 0 when not, but only while
    ''' x(1, 4) is zero or more.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If x(1, 4) >= 0 Then
            If CheckBox7.Checked = True Then
                mfixed(11) = 1
            Else
                mfixed(11) = 0
            End If
        Else
            ' Unchecking from inside the handler raises CheckedChanged again. That nested pass
            ' also finds x(1, 4) negative and only sets Checked to False again, so mfixed(11)
            ' keeps whatever it held before.
            CheckBox7.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Uses the same gate as CheckBox7 and writes mfixed(12), the third flag of column 4 (3*4 =
    ''' 12).
    ''' </summary>
    Private Sub CheckBox65_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox65.CheckedChanged
        If x(1, 4) >= 0 Then
            If CheckBox65.Checked = True Then
                mfixed(12) = 1
            Else
                mfixed(12) = 0
            End If
        Else
            CheckBox65.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Takes the row-1 value of column 5 only once column 4 has one, which makes columns go in
    ''' order. A value of zero or more is stored and raises node to at least 5. A negative value
    ''' either restores the old entry, when column 6 is already set, or clears column 5 to -10 and
    ''' drops node to 4.
    ''' </summary>
    Private Sub TextBox21_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        If x(1, 4) >= 0 Then
            ' Val reads the leading number of the text and gives 0 for empty or non-numeric text.
            ' Emptying the box therefore stores 0, which counts as set rather than cleared.
            If Val(TextBox21.Text) >= 0 Then
                x(1, 5) = Val(TextBox21.Text)
                ' On this path node only ever grows. With node at 9, entering 3.5 here leaves node
                ' at 9; with node at 4, it becomes 5.
                If node < 5 Then
                    node = 5
                End If
                TextBox114.Text = node
            Else
                ' A column can't be cleared while the one after it is set. With x(1, 6) = 2,
                ' typing -1 here puts the stored x(1, 5) back into the box instead of taking the
                ' negative value.
                If x(1, 6) >= 0 Then
                    ' x(1, 5) still holds the earlier value because the negative text was never
                    ' stored. This assignment raises TextChanged again, and that nested pass
                    ' stores the same value and re-shows node.
                    TextBox21.Text = CSng(x(1, 5))
                Else
                    ' When the last set column is cleared, node falls to 4, one below this column.
                    ' The value -10 marks x(1, 5) as unset, so every control gated on x(1, 5) >= 0
                    ' refuses edits again.
                    node = 4
                    ' Writing the text re-enters this handler with Val giving -10. The nested pass
                    ' takes this same branch and writes the same values.
                    TextBox21.Text = "-10"
                    TextBox114.Text = node
                    x(1, 5) = -10
                End If

            End If
        Else
            ' Column 4 is unset, so any typing is overwritten with -10. x(1, 5) itself is not
            ' written on this path.
            TextBox21.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Stores the row-2 value of column 5. Unlike row 1 there is no sign check, so negative numbers
    ''' are kept as typed. While x(1, 5) is negative, the box is reset to the stored x(2, 5), which
    ''' makes it read-only in effect.
    ''' </summary>
    Private Sub TextBox20_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        If x(1, 5) >= 0 Then
            x(2, 5) = Val(TextBox20.Text)
        Else
            ' Assigning the number to Text converts it to its string form and raises TextChanged
            ' again, where the same reset repeats.
            TextBox20.Text = x(2, 5)
        End If
    End Sub

    ''' <summary>
    ''' force(13) is the first of column 5's two force slots (3*5-2 = 13). Any sign is accepted.
    ''' With the column unset, the box shows the stored value again.
    ''' </summary>
    Private Sub TextBox19_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        If x(1, 5) >= 0 Then
            force(13) = Val(TextBox19.Text)
        Else
            TextBox19.Text = force(13)
        End If
    End Sub

    ''' <summary>
    ''' Writes the second force slot of column 5, force(14) = 3*5-1, and reverts the same way when
    ''' x(1, 5) is negative.
    ''' </summary>
    Private Sub TextBox18_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        If x(1, 5) >= 0 Then
            force(14) = Val(TextBox18.Text)
        Else
            TextBox18.Text = force(14)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox10, CheckBox9 and CheckBox64 set mfixed(13), mfixed(14) and mfixed(15), the three
    ''' flags of column 5.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If x(1, 5) >= 0 Then
            If CheckBox10.Checked = True Then
                mfixed(13) = 1
            Else
                mfixed(13) = 0
            End If
        Else
            CheckBox10.Checked = False
        End If
    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If x(1, 5) >= 0 Then
            If CheckBox9.Checked = True Then
                mfixed(14) = 1
            Else
                mfixed(14) = 0
            End If
        Else
            CheckBox9.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' mfixed(15) = 3*5 is the last flag of column 5; the next index, mfixed(16), belongs to column
    ''' 6.
    ''' </summary>
    Private Sub CheckBox64_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox64.CheckedChanged
        If x(1, 5) >= 0 Then
            If CheckBox64.Checked = True Then
                mfixed(15) = 1
            Else
                mfixed(15) = 0
            End If
        Else
            CheckBox64.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Handles the row-1 entry of column 6 with the same rules as TextBox21 shifted by one. It is
    ''' gated on x(1, 5), raises node to 6, and on a negative entry checks x(1, 7) to decide between
    ''' restoring and clearing.
    ''' </summary>
    Private Sub TextBox25_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged
        If x(1, 5) >= 0 Then
            If Val(TextBox25.Text) >= 0 Then
                x(1, 6) = Val(TextBox25.Text)
                If node < 6 Then
                    node = 6
                End If
                TextBox114.Text = node
            Else
                ' Example: typing -2 while x(1, 7) is -10 sets node to 5 and x(1, 6) to -10. Later
                ' edits in TextBox24, TextBox23, TextBox22, the column-6 check boxes and TextBox29
                ' are then refused, though their stored values are left as they were.
                If x(1, 7) >= 0 Then
                    TextBox25.Text = CSng(x(1, 6))
                Else
                    node = 5
                    TextBox25.Text = "-10"
                    TextBox114.Text = node
                    x(1, 6) = -10
                End If

            End If
        Else
            ' Column 5 is unset, so the box is forced back to -10 and x(1, 6) is not touched.
            TextBox25.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Stores x(2, 6) from any number, including negatives and the 0 that Val gives for empty text.
    ''' Once column 6 is unset, it rewrites the stored value into the box.
    ''' </summary>
    Private Sub TextBox24_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        If x(1, 6) >= 0 Then
            x(2, 6) = Val(TextBox24.Text)
        Else
            TextBox24.Text = x(2, 6)
        End If
    End Sub

    ''' <summary>
    ''' force(16) and force(17) in the next handler are column 6's force slots, 3*6-2 and 3*6-1.
    ''' </summary>
    Private Sub TextBox23_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        If x(1, 6) >= 0 Then
            force(16) = Val(TextBox23.Text)
        Else
            TextBox23.Text = force(16)
        End If
    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        If x(1, 6) >= 0 Then
            force(17) = Val(TextBox22.Text)
        Else
            TextBox22.Text = force(17)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox12, CheckBox11 and CheckBox63 cover mfixed(16) to mfixed(18) for column 6. A tick
    ''' made while x(1, 6) is negative is undone at once.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        If x(1, 6) >= 0 Then
            If CheckBox12.Checked = True Then
                mfixed(16) = 1
            Else
                mfixed(16) = 0
            End If
        Else
            CheckBox12.Checked = False
        End If
    End Sub

    Private Sub CheckBox11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        If x(1, 6) >= 0 Then
            If CheckBox11.Checked = True Then
                mfixed(17) = 1
            Else
                mfixed(17) = 0
            End If
        Else
            CheckBox11.Checked = False
        End If
    End Sub

    Private Sub CheckBox63_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox63.CheckedChanged
        If x(1, 6) >= 0 Then
            If CheckBox63.Checked = True Then
                mfixed(18) = 1
            Else
                mfixed(18) = 0
            End If
        Else
            CheckBox63.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Handles the row-1 entry of column 7. It is stored in x(1, 7) only while x(1, 6) &gt;= 0 and
    ''' pushes node up to 7. A negative entry is refused when x(1, 8) is set; otherwise it clears
    ''' column 7 and sets node to 6.
    ''' </summary>
    Private Sub TextBox29_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged
        If x(1, 6) >= 0 Then
            If Val(TextBox29.Text) >= 0 Then
                x(1, 7) = Val(TextBox29.Text)
                If node < 7 Then
                    node = 7
                End If
                TextBox114.Text = node
            Else
                ' Trace: with x(1, 8) = 4 and x(1, 7) = 1.5, typing -5 puts 1.5 back into the box.
                ' The nested event then stores 1.5 again and node stays where it was.
                If x(1, 8) >= 0 Then
                    TextBox29.Text = CSng(x(1, 7))
                Else
                    ' The new node is this column minus one, set outright rather than compared
                    ' with the old node.
                    node = 6
                    TextBox29.Text = "-10"
                    TextBox114.Text = node
                    x(1, 7) = -10
                End If

            End If
        Else
            TextBox29.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Stores the row-2 value of column 7 under the x(1, 7) gate. A negative number is stored here,
    ''' because only row 1 uses the sign to mean unset.
    ''' </summary>
    Private Sub TextBox28_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        If x(1, 7) >= 0 Then
            x(2, 7) = Val(TextBox28.Text)
        Else
            TextBox28.Text = x(2, 7)
        End If
    End Sub

    ''' <summary>
    ''' Column 7's force slots are force(19) and force(20), i.e. 3*7-2 and 3*7-1.
    ''' </summary>
    Private Sub TextBox27_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged
        If x(1, 7) >= 0 Then
            force(19) = Val(TextBox27.Text)
        Else
            TextBox27.Text = force(19)
        End If
    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged
        If x(1, 7) >= 0 Then
            force(20) = Val(TextBox26.Text)
        Else
            TextBox26.Text = force(20)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox14 starts column 7's flags at mfixed(19). CheckBox13 and CheckBox62 follow with 20
    ''' and 21.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        If x(1, 7) >= 0 Then
            If CheckBox14.Checked = True Then
                mfixed(19) = 1
            Else
                mfixed(19) = 0
            End If
        Else
            CheckBox14.Checked = False
        End If
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        If x(1, 7) >= 0 Then
            If CheckBox13.Checked = True Then
                mfixed(20) = 1
            Else
                mfixed(20) = 0
            End If
        Else
            CheckBox13.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' mfixed(21) = 3*7 closes the column 7 block.
    ''' </summary>
    Private Sub CheckBox62_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox62.CheckedChanged
        If x(1, 7) >= 0 Then
            If CheckBox62.Checked = True Then
                mfixed(21) = 1
            Else
                mfixed(21) = 0
            End If
        Else
            CheckBox62.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Handles the row-1 entry of column 8. It is gated on x(1, 7), raises node to 8, and allows
    ''' clearing only while x(1, 9) is negative.
    ''' </summary>
    Private Sub TextBox33_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox33.TextChanged
        If x(1, 7) >= 0 Then
            If Val(TextBox33.Text) >= 0 Then
                x(1, 8) = Val(TextBox33.Text)
                ' If columns were entered past 8 and an earlier one is edited, node keeps the
                ' larger count; for example, node 11 stays 11.
                If node < 8 Then
                    node = 8
                End If
                TextBox114.Text = node
            Else
                If x(1, 9) >= 0 Then
                    TextBox33.Text = CSng(x(1, 8))
                Else
                    ' Clearing column 8 leaves node at 7, so TextBox114 shows 7 until a column
                    ' from 8 upward gets a value again.
                    node = 7
                    TextBox33.Text = "-10"
                    TextBox114.Text = node
                    x(1, 8) = -10
                End If

            End If
        Else
            TextBox33.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Stores x(2, 8) while column 8 is set and reverts the box to it otherwise.
    ''' </summary>
    Private Sub TextBox32_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged
        If x(1, 8) >= 0 Then
            x(2, 8) = Val(TextBox32.Text)
        Else
            TextBox32.Text = x(2, 8)
        End If
    End Sub

    ''' <summary>
    ''' force(22) = 3*8-2, the first of column 8's pair.
    ''' </summary>
    Private Sub TextBox31_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged
        If x(1, 8) >= 0 Then
            force(22) = Val(TextBox31.Text)
        Else
            TextBox31.Text = force(22)
        End If
    End Sub

    ''' <summary>
    ''' force(23) = 3*8-1, the second of column 8's pair.
    ''' </summary>
    Private Sub TextBox30_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox30.TextChanged
        If x(1, 8) >= 0 Then
            force(23) = Val(TextBox30.Text)
        Else
            TextBox30.Text = force(23)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(22) to mfixed(24) come from CheckBox16, CheckBox15 and CheckBox61, all gated on x(1,
    ''' 8).
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        If x(1, 8) >= 0 Then
            If CheckBox16.Checked = True Then
                mfixed(22) = 1
            Else
                mfixed(22) = 0
            End If
        Else
            CheckBox16.Checked = False
        End If
    End Sub

    Private Sub CheckBox15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        If x(1, 8) >= 0 Then
            If CheckBox15.Checked = True Then
                mfixed(23) = 1
            Else
                mfixed(23) = 0
            End If
        Else
            CheckBox15.Checked = False
        End If
    End Sub

    Private Sub CheckBox61_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox61.CheckedChanged
        If x(1, 8) >= 0 Then
            If CheckBox61.Checked = True Then
                mfixed(24) = 1
            Else
                mfixed(24) = 0
            End If
        Else
            CheckBox61.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Handles the row-1 entry of column 9. It requires x(1, 8) &gt;= 0, sets x(1, 9), and raises
    ''' node to 9. A negative value is undone if column 10 is set; otherwise it clears column 9 to
    ''' -10 with node 8.
    ''' </summary>
    Private Sub TextBox37_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox37.TextChanged
        If x(1, 8) >= 0 Then
            If Val(TextBox37.Text) >= 0 Then
                x(1, 9) = Val(TextBox37.Text)
                If node < 9 Then
                    node = 9
                End If
                TextBox114.Text = node
            Else
                ' x(1, 10) is the next column's row-1 value, the one TextBox41 writes.
                If x(1, 10) >= 0 Then
                    TextBox37.Text = CSng(x(1, 9))
                Else
                    node = 8
                    TextBox37.Text = "-10"
                    TextBox114.Text = node
                    x(1, 9) = -10
                End If

            End If
        Else
            TextBox37.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Stores the row-2 value x(2, 9), with the same gate and revert as the other row-2 boxes.
    ''' </summary>
    Private Sub TextBox36_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged
        If x(1, 9) >= 0 Then
            x(2, 9) = Val(TextBox36.Text)
        Else
            TextBox36.Text = x(2, 9)
        End If
    End Sub

    ''' <summary>
    ''' Worked index: column 9 gives 3*9-2 = 25, so this box feeds force(25) and TextBox34 feeds
    ''' force(26).
    ''' </summary>
    Private Sub TextBox35_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox35.TextChanged
        If x(1, 9) >= 0 Then
            force(25) = Val(TextBox35.Text)
        Else
            TextBox35.Text = force(25)
        End If
    End Sub

    Private Sub TextBox34_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged
        If x(1, 9) >= 0 Then
            force(26) = Val(TextBox34.Text)
        Else
            TextBox34.Text = force(26)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox18 → mfixed(25), CheckBox17 → mfixed(26), CheckBox60 → mfixed(27), the three flags
    ''' of column 9.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged
        If x(1, 9) >= 0 Then
            If CheckBox18.Checked = True Then
                mfixed(25) = 1
            Else
                mfixed(25) = 0
            End If
        Else
            CheckBox18.Checked = False
        End If
    End Sub

    Private Sub CheckBox17_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
        If x(1, 9) >= 0 Then
            If CheckBox17.Checked = True Then
                mfixed(26) = 1
            Else
                mfixed(26) = 0
            End If
        Else
            CheckBox17.Checked = False
        End If
    End Sub

    Private Sub CheckBox60_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox60.CheckedChanged
        If x(1, 9) >= 0 Then
            If CheckBox60.Checked = True Then
                mfixed(27) = 1
            Else
                mfixed(27) = 0
            End If
        Else
            CheckBox60.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Handles the row-1 entry of column 10. It is gated on x(1, 9) and raises node to 10. On a
    ''' negative value it either restores x(1, 10), when x(1, 11) is set, or clears it to -10 and
    ''' sets node to 9.
    ''' </summary>
    Private Sub TextBox41_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged
        If x(1, 9) >= 0 Then
            If Val(TextBox41.Text) >= 0 Then
                x(1, 10) = Val(TextBox41.Text)
                If node < 10 Then
                    node = 10
                End If
                TextBox114.Text = node
            Else
                If x(1, 11) >= 0 Then
                    TextBox41.Text = CSng(x(1, 10))
                Else
                    node = 9
                    ' This assignment raises TextChanged again with Val giving -10. The nested
                    ' pass sees x(1, 11) still negative and writes node 9 and -10 once more.
                    TextBox41.Text = "-10"
                    TextBox114.Text = node
                    x(1, 10) = -10
                End If

            End If
        Else
            TextBox41.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Stores x(2, 10) while column 10 is set and otherwise shows the stored x(2, 10) again.
    ''' </summary>
    Private Sub TextBox40_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged
        If x(1, 10) >= 0 Then
            x(2, 10) = Val(TextBox40.Text)
        Else
            TextBox40.Text = x(2, 10)
        End If
    End Sub

    ''' <summary>
    ''' force(28) and force(29) are column 10's slots (3*10-2 and 3*10-1).
    ''' </summary>
    Private Sub TextBox39_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox39.TextChanged
        If x(1, 10) >= 0 Then
            force(28) = Val(TextBox39.Text)
        Else
            TextBox39.Text = force(28)
        End If
    End Sub

    Private Sub TextBox38_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox38.TextChanged
        If x(1, 10) >= 0 Then
            force(29) = Val(TextBox38.Text)
        Else
            TextBox38.Text = force(29)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox20, CheckBox19 and CheckBox59 write mfixed(28), mfixed(29) and mfixed(30).
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox20.CheckedChanged
        If x(1, 10) >= 0 Then
            If CheckBox20.Checked = True Then
                mfixed(28) = 1
            Else
                mfixed(28) = 0
            End If
        Else
            CheckBox20.Checked = False
        End If
    End Sub

    Private Sub CheckBox19_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged
        If x(1, 10) >= 0 Then
            If CheckBox19.Checked = True Then
                mfixed(29) = 1
            Else
                mfixed(29) = 0
            End If
        Else
            CheckBox19.Checked = False
        End If
    End Sub

    Private Sub CheckBox59_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox59.CheckedChanged
        If x(1, 10) >= 0 Then
            If CheckBox59.Checked = True Then
                mfixed(30) = 1
            Else
                mfixed(30) = 0
            End If
        Else
            CheckBox59.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Handles the row-1 entry of column 11, gated on x(1, 10). Example: with node 10, typing 0
    ''' stores x(1, 11) = 0 and shows node 11, since zero passes the &gt;= 0 test.
    ''' </summary>
    Private Sub TextBox45_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox45.TextChanged
        If x(1, 10) >= 0 Then
            If Val(TextBox45.Text) >= 0 Then
                x(1, 11) = Val(TextBox45.Text)
                If node < 11 Then
                    node = 11
                End If
                TextBox114.Text = node
            Else
                ' Clearing column 11 is refused while x(1, 12) holds a value.
                If x(1, 12) >= 0 Then
                    TextBox45.Text = CSng(x(1, 11))
                Else
                    node = 10
                    TextBox45.Text = "-10"
                    TextBox114.Text = node
                    x(1, 11) = -10
                End If

            End If
        Else
            TextBox45.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Stores x(2, 11) under the x(1, 11) gate.
    ''' </summary>
    Private Sub TextBox44_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        If x(1, 11) >= 0 Then
            x(2, 11) = Val(TextBox44.Text)
        Else
            TextBox44.Text = x(2, 11)
        End If
    End Sub

    ''' <summary>
    ''' force(31) = 3*11-2; TextBox42 writes force(32) = 3*11-1.
    ''' </summary>
    Private Sub TextBox43_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        If x(1, 11) >= 0 Then
            force(31) = Val(TextBox43.Text)
        Else
            TextBox43.Text = force(31)
        End If
    End Sub

    Private Sub TextBox42_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox42.TextChanged
        If x(1, 11) >= 0 Then
            force(32) = Val(TextBox42.Text)
        Else
            TextBox42.Text = force(32)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(31) to mfixed(33) for column 11 come from CheckBox22, CheckBox21 and CheckBox58.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        If x(1, 11) >= 0 Then
            If CheckBox22.Checked = True Then
                mfixed(31) = 1
            Else
                mfixed(31) = 0
            End If
        Else
            CheckBox22.Checked = False
        End If
    End Sub

    Private Sub CheckBox21_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        If x(1, 11) >= 0 Then
            If CheckBox21.Checked = True Then
                mfixed(32) = 1
            Else
                mfixed(32) = 0
            End If
        Else
            CheckBox21.Checked = False
        End If
    End Sub

    Private Sub CheckBox58_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox58.CheckedChanged
        If x(1, 11) >= 0 Then
            If CheckBox58.Checked = True Then
                mfixed(33) = 1
            Else
                mfixed(33) = 0
            End If
        Else
            CheckBox58.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Handles the row-1 entry of column 12. It needs x(1, 11) &gt;= 0 and raises node to 12. A
    ''' negative entry clears column 12 to -10 with node 11 only while x(1, 13) is negative.
    ''' </summary>
    Private Sub TextBox49_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox49.TextChanged
        If x(1, 11) >= 0 Then
            If Val(TextBox49.Text) >= 0 Then
                x(1, 12) = Val(TextBox49.Text)
                If node < 12 Then
                    node = 12
                End If
                TextBox114.Text = node
            Else
                If x(1, 13) >= 0 Then
                    TextBox49.Text = CSng(x(1, 12))
                Else
                    node = 11
                    TextBox49.Text = "-10"
                    TextBox114.Text = node
                    x(1, 12) = -10
                End If

            End If
        Else
            TextBox49.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Stores x(2, 12) when column 12 is set and puts the stored value back in the box when it
    ''' isn't.
    ''' </summary>
    Private Sub TextBox48_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox48.TextChanged
        If x(1, 12) >= 0 Then
            x(2, 12) = Val(TextBox48.Text)
        Else
            TextBox48.Text = x(2, 12)
        End If
    End Sub

    ''' <summary>
    ''' Column 12 force pair: force(34) here and force(35) in TextBox46.
    ''' </summary>
    Private Sub TextBox47_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox47.TextChanged
        If x(1, 12) >= 0 Then
            force(34) = Val(TextBox47.Text)
        Else
            TextBox47.Text = force(34)
        End If
    End Sub

    Private Sub TextBox46_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox46.TextChanged
        If x(1, 12) >= 0 Then
            force(35) = Val(TextBox46.Text)
        Else
            TextBox46.Text = force(35)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox24, CheckBox23 and CheckBox57 write mfixed(34), mfixed(35) and mfixed(36) = 3*12.
    ''' </summary>
    Private Sub CheckBox24_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        If x(1, 12) >= 0 Then
            If CheckBox24.Checked = True Then
                mfixed(34) = 1
            Else
                mfixed(34) = 0
            End If
        Else
            CheckBox24.Checked = False
        End If
    End Sub

    Private Sub CheckBox23_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged
        If x(1, 12) >= 0 Then
            If CheckBox23.Checked = True Then
                mfixed(35) = 1
            Else
                mfixed(35) = 0
            End If
        Else
            CheckBox23.Checked = False
        End If
    End Sub

    Private Sub CheckBox57_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox57.CheckedChanged
        If x(1, 12) >= 0 Then
            If CheckBox57.Checked = True Then
                mfixed(36) = 1
            Else
                mfixed(36) = 0
            End If
        Else
            CheckBox57.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Handles the row-1 entry of column 13. It is gated on x(1, 12), raises node to 13, and falls
    ''' back to node 12 when cleared while x(1, 14) is unset.
    ''' </summary>
    Private Sub TextBox53_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox53.TextChanged
        If x(1, 12) >= 0 Then
            If Val(TextBox53.Text) >= 0 Then
                x(1, 13) = Val(TextBox53.Text)
                If node < 13 Then
                    node = 13
                End If
                TextBox114.Text = node
            Else
                ' Example: with x(1, 14) = 7, typing -1 restores CSng(x(1, 13)) into the box, so
                ' the value and node are unchanged.
                If x(1, 14) >= 0 Then
                    TextBox53.Text = CSng(x(1, 13))
                Else
                    node = 12
                    TextBox53.Text = "-10"
                    TextBox114.Text = node
                    x(1, 13) = -10
                End If

            End If
        Else
            TextBox53.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Stores x(2, 13) with the usual row-2 gate.
    ''' </summary>
    Private Sub TextBox52_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox52.TextChanged
        If x(1, 13) >= 0 Then
            x(2, 13) = Val(TextBox52.Text)
        Else
            TextBox52.Text = x(2, 13)
        End If
    End Sub

    ''' <summary>
    ''' force(37) and force(38) are column 13's slots, 3*13-2 and 3*13-1.
    ''' </summary>
    Private Sub TextBox51_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox51.TextChanged
        If x(1, 13) >= 0 Then
            force(37) = Val(TextBox51.Text)
        Else
            TextBox51.Text = force(37)
        End If
    End Sub

    Private Sub TextBox50_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox50.TextChanged
        If x(1, 13) >= 0 Then
            force(38) = Val(TextBox50.Text)
        Else
            TextBox50.Text = force(38)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox26 → mfixed(37), CheckBox25 → mfixed(38), CheckBox84 → mfixed(39).
    ''' </summary>
    Private Sub CheckBox26_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        If x(1, 13) >= 0 Then
            If CheckBox26.Checked = True Then
                mfixed(37) = 1
            Else
                mfixed(37) = 0
            End If
        Else
            CheckBox26.Checked = False
        End If
    End Sub

    Private Sub CheckBox25_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged
        If x(1, 13) >= 0 Then
            If CheckBox25.Checked = True Then
                mfixed(38) = 1
            Else
                mfixed(38) = 0
            End If
        Else
            CheckBox25.Checked = False
        End If
    End Sub

    Private Sub CheckBox84_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox84.CheckedChanged
        If x(1, 13) >= 0 Then
            If CheckBox84.Checked = True Then
                mfixed(39) = 1
            Else
                mfixed(39) = 0
            End If
        Else
            CheckBox84.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Handles the row-1 entry of column 14. It is gated on x(1, 13) and raises node to 14. A
    ''' negative entry is refused while x(1, 15) is set; otherwise it clears x(1, 14) to -10 with
    ''' node 13.
    ''' </summary>
    Private Sub TextBox57_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox57.TextChanged
        If x(1, 13) >= 0 Then
            If Val(TextBox57.Text) >= 0 Then
                x(1, 14) = Val(TextBox57.Text)
                If node < 14 Then
                    node = 14
                End If
                TextBox114.Text = node
            Else
                If x(1, 15) >= 0 Then
                    TextBox57.Text = CSng(x(1, 14))
                Else
                    node = 13
                    TextBox57.Text = "-10"
                    TextBox114.Text = node
                    x(1, 14) = -10
                End If

            End If
        Else
            TextBox57.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Stores x(2, 14) while column 14 is set and reverts the box otherwise.
    ''' </summary>
    Private Sub TextBox56_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox56.TextChanged
        If x(1, 14) >= 0 Then
            x(2, 14) = Val(TextBox56.Text)
        Else
            TextBox56.Text = x(2, 14)
        End If
    End Sub

    ''' <summary>
    ''' force(40) = 3*14-2; TextBox54 writes force(41) = 3*14-1.
    ''' </summary>
    Private Sub TextBox55_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox55.TextChanged
        If x(1, 14) >= 0 Then
            force(40) = Val(TextBox55.Text)
        Else
            TextBox55.Text = force(40)
        End If
    End Sub

    Private Sub TextBox54_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox54.TextChanged
        If x(1, 14) >= 0 Then
            force(41) = Val(TextBox54.Text)
        Else
            TextBox54.Text = force(41)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox28 writes mfixed(40), the first flag of column 14, and is unticked again while x(1,
    ''' 14) is negative.
    ''' </summary>
    Private Sub CheckBox28_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox28.CheckedChanged
        If x(1, 14) >= 0 Then
            If CheckBox28.Checked = True Then
                mfixed(40) = 1
            Else
                mfixed(40) = 0
            End If
        Else
            CheckBox28.Checked = False
        End If
    End Sub


End Class
