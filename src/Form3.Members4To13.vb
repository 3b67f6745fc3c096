' Keeps numbered slots 4 to 13 in step with their text boxes; each slot k has a first-node box, a
' second-node box, and boxes for Re, Area, SecI and gdist, all stored at index k in shared arrays.
' Every TextChanged handler reads its box with Val and stores the value only while nbar(1,k) is
' positive; otherwise it writes the stored value back, so a slot's fields stay locked until its
' first node is set. The first-node box of slot k is gated on nbar(1,k-1), so slots must be filled
' in order, and it keeps the count nel, shown in TextBox256, in step. Node entries are passed to
' nodewarning with their box and a flag of "1" for a first node or "0" for a second node.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Area for slot 4 is taken from the box only while nbar(1,4) is positive. Val reads the
    ''' leading number, so "12abc" stores 12 and an empty box stores 0. Because the event fires on
    ''' every keystroke, typing 25 stores 2 and then 25.
    ''' </summary>
    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        If nbar(1, 4) > 0 Then
            Area(4) = Val(TextBox17.Text)
        Else
            ' Writing the stored value back raises TextChanged again, and the nested call takes
            ' this same branch. The box therefore ends up showing Area(4), and any typed edit is
            ' thrown away.
            TextBox17.Text = Area(4)
        End If
    End Sub

    ''' <summary>
    ''' This works the same way as the Area box, but for SecI(4): edits are kept only while slot 4
    ''' has a positive first node, and are otherwise replaced by the stored value.
    ''' </summary>
    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        If nbar(1, 4) > 0 Then
            SecI(4) = Val(TextBox16.Text)
        Else
            TextBox16.Text = SecI(4)
        End If
    End Sub

    ''' <summary>
    ''' gdist(4) follows the same lock on nbar(1,4). TextBox260 is slot 4's gdist box, since gdist
    ''' boxes are numbered TextBox(256+k).
    ''' </summary>
    Private Sub TextBox260_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox260.TextChanged
        If nbar(1, 4) > 0 Then
            gdist(4) = Val(TextBox260.Text)
        Else
            TextBox260.Text = gdist(4)
        End If
    End Sub

    ''' <summary>
    ''' This is the first-node box of slot 5. It opens only after slot 4 has a positive first node,
    ''' and it decides whether slot 5 is added, kept or dropped, adjusting nel to match.
    ''' </summary>
    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged
        If nbar(1, 4) > 0 Then
            ' Only a positive node number counts as an entry. Zero, negatives, an empty box and
            ' text with no leading digits all fall to the Else branch, because Val gives 0 for the
            ' last three.
            If Val(TextBox25.Text) > 0 Then
                nbar(1, 5) = Val(TextBox25.Text)
                ' The flag "1" passed here marks this as a first-node value; the second-node
                ' handlers pass "0" instead.
                nodewarning(nbar(1, 5), TextBox25, "1")
                ' nel only grows in this branch. With nel = 9, changing slot 5's first node leaves
                ' nel at 9; with nel = 4 it becomes 5.
                If nel < 5 Then
                    nel = 5
                End If
                ' TextBox256 is rewritten on every accepted entry, even when nel did not change.
                TextBox256.Text = nel
            Else
                ' Slot 5 may be cleared only if slot 6 is unused. This stops a gap from opening in
                ' the middle of the chain of slots.
                If nbar(1, 6) > 0 Then
                    ' Slot 6 is still in use, so the old node is put back. For example, with
                    ' nbar(1,5) = 7 the box shows "7" again. The nested TextChanged then stores 7
                    ' again and calls nodewarning a second time.
                    TextBox25.Text = CSng(nbar(1, 5))
                Else
                    ' Slot 5 is the last one in use, so clearing it shrinks the count to 4.
                    ' Marking the slot with -1 locks slot 5's other boxes and also slot 6's
                    ' first-node box.
                    nel = 4
                    ' The text is set to -1 before nbar(1,5) is changed, so this handler runs
                    ' again with Val = -1. That nested call repeats these same steps, so the end
                    ' state is the same. Clearing the box while retyping a number also lands here
                    ' and replaces the text with -1.
                    TextBox25.Text = -1
                    TextBox256.Text = nel
                    nbar(1, 5) = -1
                End If
            End If
        Else
            ' Slot 4 has no first node yet, so slot 5 cannot be started. Whatever is typed is
            ' replaced by -1.
            TextBox25.Text = -1
        End If
    End Sub

    ''' <summary>
    ''' The second node can be set only once the same slot's first node is positive. Until then the
    ''' box keeps showing nbar(2,5).
    ''' </summary>
    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        If nbar(1, 5) > 0 Then
            nbar(2, 5) = Val(TextBox24.Text)
            nodewarning(nbar(2, 5), TextBox24, "0")
        Else
            TextBox24.Text = nbar(2, 5)
        End If
    End Sub

    ''' <summary>
    ''' Re(5) is stored as typed once slot 5 exists. Before that, the box is reset to the stored
    ''' value on every change.
    ''' </summary>
    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        If nbar(1, 5) > 0 Then
            Re(5) = Val(TextBox23.Text)
        Else
            TextBox23.Text = Re(5)
        End If
    End Sub

    ''' <summary>
    ''' Area(5) follows the same lock on nbar(1,5) as the other slot-5 fields.
    ''' </summary>
    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        If nbar(1, 5) > 0 Then
            Area(5) = Val(TextBox22.Text)
        Else
            TextBox22.Text = Area(5)
        End If
    End Sub

    ''' <summary>
    ''' SecI(5) is stored only while slot 5 is in use; any other edit is replaced by the stored
    ''' value.
    ''' </summary>
    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        If nbar(1, 5) > 0 Then
            SecI(5) = Val(TextBox21.Text)
        Else
            TextBox21.Text = SecI(5)
        End If
    End Sub

    ''' <summary>
    ''' gdist(5) lives in TextBox261, which is 256 plus the slot number, and is locked on nbar(1,5).
    ''' </summary>
    Private Sub TextBox261_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox261.TextChanged
        If nbar(1, 5) > 0 Then
            gdist(5) = Val(TextBox261.Text)
        Else
            TextBox261.Text = gdist(5)
        End If
    End Sub

    ''' <summary>
    ''' These are the same rules as slot 5's first-node box, one slot further on. The box is gated
    ''' on slot 5, refused while slot 7 is in use, and when cleared as the last slot it sets nel to
    ''' 5 and nbar(1,6) to -1.
    ''' </summary>
    Private Sub TextBox30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.TextChanged
        If nbar(1, 5) > 0 Then
            If Val(TextBox30.Text) > 0 Then
                nbar(1, 6) = Val(TextBox30.Text)
                nodewarning(nbar(1, 6), TextBox30, "1")
                ' Adding slot 6 when nel is 5 raises nel to 6. A larger nel is left alone.
                If nel < 6 Then
                    nel = 6
                End If
                TextBox256.Text = nel
            Else
                ' A zero or blank entry with slot 7 present restores the previous node, shown
                ' through CSng.
                If nbar(1, 7) > 0 Then
                    TextBox30.Text = CSng(nbar(1, 6))
                Else
                    nel = 5
                    TextBox30.Text = -1
                    TextBox256.Text = nel
                    nbar(1, 6) = -1
                End If
            End If
        Else
            TextBox30.Text = -1
        End If
    End Sub

    ''' <summary>
    ''' Slot 6's second node becomes editable only once nbar(1,6) is positive.
    ''' </summary>
    Private Sub TextBox29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged
        If nbar(1, 6) > 0 Then
            nbar(2, 6) = Val(TextBox29.Text)
            nodewarning(nbar(2, 6), TextBox29, "0")
        Else
            TextBox29.Text = nbar(2, 6)
        End If
    End Sub

    ''' <summary>
    ''' Re, Area, SecI and gdist for slot 6 each accept input only while nbar(1,6) is positive, and
    ''' otherwise show the stored value again.
    ''' </summary>
    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        If nbar(1, 6) > 0 Then
            Re(6) = Val(TextBox28.Text)
        Else
            TextBox28.Text = Re(6)
        End If
    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged
        If nbar(1, 6) > 0 Then
            Area(6) = Val(TextBox27.Text)
        Else
            TextBox27.Text = Area(6)
        End If
    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged
        If nbar(1, 6) > 0 Then
            SecI(6) = Val(TextBox26.Text)
        Else
            TextBox26.Text = SecI(6)
        End If
    End Sub

    Private Sub TextBox262_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox262.TextChanged
        If nbar(1, 6) > 0 Then
            gdist(6) = Val(TextBox262.Text)
        Else
            TextBox262.Text = gdist(6)
        End If
    End Sub

    ''' <summary>
    ''' This is slot 7's first-node box. It is opened by a positive nbar(1,6), and it can be cleared
    ''' only when nbar(1,8) is not positive, in which case nel drops to 6.
    ''' </summary>
    Private Sub TextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.TextChanged
        If nbar(1, 6) > 0 Then
            If Val(TextBox35.Text) > 0 Then
                nbar(1, 7) = Val(TextBox35.Text)
                nodewarning(nbar(1, 7), TextBox35, "1")
                If nel < 7 Then
                    nel = 7
                End If
                TextBox256.Text = nel
            Else
                If nbar(1, 8) > 0 Then
                    ' Restoring through CSng turns the stored node back into text. The nested
                    ' event then sees the same positive value and stores it again.
                    TextBox35.Text = CSng(nbar(1, 7))
                Else
                    nel = 6
                    TextBox35.Text = -1
                    TextBox256.Text = nel
                    nbar(1, 7) = -1
                End If
            End If
        Else
            TextBox35.Text = -1
        End If
    End Sub

    ''' <summary>
    ''' Slot 7's second node is locked on nbar(1,7) and passed to nodewarning with "0".
    ''' </summary>
    Private Sub TextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged
        If nbar(1, 7) > 0 Then
            nbar(2, 7) = Val(TextBox34.Text)
            nodewarning(nbar(2, 7), TextBox34, "0")
        Else
            TextBox34.Text = nbar(2, 7)
        End If
    End Sub

    ''' <summary>
    ''' The stored Re(7) is shown again whenever slot 7 has no positive first node.
    ''' </summary>
    Private Sub TextBox33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33.TextChanged
        If nbar(1, 7) > 0 Then
            Re(7) = Val(TextBox33.Text)
        Else
            TextBox33.Text = Re(7)
        End If
    End Sub

    Private Sub TextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged
        If nbar(1, 7) > 0 Then
            Area(7) = Val(TextBox32.Text)
        Else
            TextBox32.Text = Area(7)
        End If
    End Sub

    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged
        If nbar(1, 7) > 0 Then
            SecI(7) = Val(TextBox31.Text)
        Else
            TextBox31.Text = SecI(7)
        End If
    End Sub

    Private Sub TextBox263_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox263.TextChanged
        If nbar(1, 7) > 0 Then
            gdist(7) = Val(TextBox263.Text)
        Else
            TextBox263.Text = gdist(7)
        End If
    End Sub

    ''' <summary>
    ''' This is slot 8's first-node box. Entering a positive number when nel is 7 raises nel to 8.
    ''' Clearing it while slot 9 is unused sets nel back to 7 and marks nbar(1,8) as -1.
    ''' </summary>
    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged
        If nbar(1, 7) > 0 Then
            If Val(TextBox40.Text) > 0 Then
                nbar(1, 8) = Val(TextBox40.Text)
                nodewarning(nbar(1, 8), TextBox40, "1")
                If nel < 8 Then
                    nel = 8
                End If
                TextBox256.Text = nel
            Else
                If nbar(1, 9) > 0 Then
                    TextBox40.Text = CSng(nbar(1, 8))
                Else
                    nel = 7
                    TextBox40.Text = -1
                    TextBox256.Text = nel
                    nbar(1, 8) = -1
                End If
            End If
        Else
            TextBox40.Text = -1
        End If
    End Sub

    ''' <summary>
    ''' Slot 8's second node follows the same pattern: it is stored only once nbar(1,8) is positive.
    ''' </summary>
    Private Sub TextBox39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.TextChanged
        If nbar(1, 8) > 0 Then
            nbar(2, 8) = Val(TextBox39.Text)
            nodewarning(nbar(2, 8), TextBox39, "0")
        Else
            TextBox39.Text = nbar(2, 8)
        End If
    End Sub

    Private Sub TextBox38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox38.TextChanged
        If nbar(1, 8) > 0 Then
            Re(8) = Val(TextBox38.Text)
        Else
            TextBox38.Text = Re(8)
        End If
    End Sub

    Private Sub TextBox37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37.TextChanged
        If nbar(1, 8) > 0 Then
            Area(8) = Val(TextBox37.Text)
        Else
            TextBox37.Text = Area(8)
        End If
    End Sub

    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged
        If nbar(1, 8) > 0 Then
            SecI(8) = Val(TextBox36.Text)
        Else
            TextBox36.Text = SecI(8)
        End If
    End Sub

    ''' <summary>
    ''' gdist(8) is in TextBox264, and it is kept only while slot 8 exists.
    ''' </summary>
    Private Sub TextBox264_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox264.TextChanged
        If nbar(1, 8) > 0 Then
            gdist(8) = Val(TextBox264.Text)
        Else
            TextBox264.Text = gdist(8)
        End If
    End Sub

    ''' <summary>
    ''' Box numbers follow the slot. For slot k, the first node is TextBox(5k), then 5k-1 holds the
    ''' second node, 5k-2 Re, 5k-3 Area, 5k-4 SecI, and TextBox(256+k) holds gdist. Slot 9 therefore
    ''' uses TextBox45 down to TextBox41, plus TextBox265.
    ''' </summary>
    Private Sub TextBox45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.TextChanged
        If nbar(1, 8) > 0 Then
            If Val(TextBox45.Text) > 0 Then
                nbar(1, 9) = Val(TextBox45.Text)
                nodewarning(nbar(1, 9), TextBox45, "1")
                If nel < 9 Then
                    nel = 9
                End If
                TextBox256.Text = nel
            Else
                ' Slot 9 stays fixed while slot 10 holds a positive node. Only the last slot in
                ' use can be cleared.
                If nbar(1, 10) > 0 Then
                    TextBox45.Text = CSng(nbar(1, 9))
                Else
                    nel = 8
                    TextBox45.Text = -1
                    TextBox256.Text = nel
                    nbar(1, 9) = -1
                End If
            End If
        Else
            TextBox45.Text = -1
        End If
    End Sub

    ''' <summary>
    ''' Slot 9's second node is ignored, and the stored value is redisplayed, until slot 9's first
    ''' node is positive.
    ''' </summary>
    Private Sub TextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        If nbar(1, 9) > 0 Then
            nbar(2, 9) = Val(TextBox44.Text)
            nodewarning(nbar(2, 9), TextBox44, "0")
        Else
            TextBox44.Text = nbar(2, 9)
        End If
    End Sub

    Private Sub TextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        If nbar(1, 9) > 0 Then
            Re(9) = Val(TextBox43.Text)
        Else
            TextBox43.Text = Re(9)
        End If
    End Sub

    Private Sub TextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.TextChanged
        If nbar(1, 9) > 0 Then
            Area(9) = Val(TextBox42.Text)
        Else
            TextBox42.Text = Area(9)
        End If
    End Sub

    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged
        If nbar(1, 9) > 0 Then
            SecI(9) = Val(TextBox41.Text)
        Else
            TextBox41.Text = SecI(9)
        End If
    End Sub

    ''' <summary>
    ''' gdist(9) in TextBox265 is locked on nbar(1,9), like the other slot-9 fields.
    ''' </summary>
    Private Sub TextBox265_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox265.TextChanged
        If nbar(1, 9) > 0 Then
            gdist(9) = Val(TextBox265.Text)
        Else
            TextBox265.Text = gdist(9)
        End If
    End Sub

    ''' <summary>
    ''' This is slot 10's first-node box. It needs nbar(1,9) &gt; 0 to be edited, and clearing it as
    ''' the last slot leaves nel at 9.
    ''' </summary>
    Private Sub TextBox50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.TextChanged
        If nbar(1, 9) > 0 Then
            If Val(TextBox50.Text) > 0 Then
                nbar(1, 10) = Val(TextBox50.Text)
                nodewarning(nbar(1, 10), TextBox50, "1")
                If nel < 10 Then
                    nel = 10
                End If
                TextBox256.Text = nel
            Else
                ' Slot 11 in use blocks clearing slot 10, and the old node is written back.
                If nbar(1, 11) > 0 Then
                    TextBox50.Text = CSng(nbar(1, 10))
                Else
                    nel = 9
                    TextBox50.Text = -1
                    TextBox256.Text = nel
                    nbar(1, 10) = -1
                End If
            End If
        Else
            TextBox50.Text = -1
        End If
    End Sub

    ''' <summary>
    ''' Slot 10's second node is stored only while slot 10's first node is positive.
    ''' </summary>
    Private Sub TextBox49_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49.TextChanged
        If nbar(1, 10) > 0 Then
            nbar(2, 10) = Val(TextBox49.Text)
            nodewarning(nbar(2, 10), TextBox49, "0")
        Else
            TextBox49.Text = nbar(2, 10)
        End If
    End Sub

    Private Sub TextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.TextChanged
        If nbar(1, 10) > 0 Then
            Re(10) = Val(TextBox48.Text)
        Else
            TextBox48.Text = Re(10)
        End If
    End Sub

    Private Sub TextBox47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.TextChanged
        If nbar(1, 10) > 0 Then
            Area(10) = Val(TextBox47.Text)
        Else
            TextBox47.Text = Area(10)
        End If
    End Sub

    Private Sub TextBox46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.TextChanged
        If nbar(1, 10) > 0 Then
            SecI(10) = Val(TextBox46.Text)
        Else
            TextBox46.Text = SecI(10)
        End If
    End Sub

    ''' <summary>
    ''' gdist(10) is in TextBox266 and is read only once slot 10 exists.
    ''' </summary>
    Private Sub TextBox266_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox266.TextChanged
        If nbar(1, 10) > 0 Then
            gdist(10) = Val(TextBox266.Text)
        Else
            TextBox266.Text = gdist(10)
        End If
    End Sub

    ''' <summary>
    ''' This is slot 11's first-node box. It is gated on slot 10 and raises nel to at least 11 on a
    ''' positive entry. When cleared as the last slot, it sets nel to 10 and nbar(1,11) to -1.
    ''' </summary>
    Private Sub TextBox55_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.TextChanged
        If nbar(1, 10) > 0 Then
            If Val(TextBox55.Text) > 0 Then
                nbar(1, 11) = Val(TextBox55.Text)
                nodewarning(nbar(1, 11), TextBox55, "1")
                If nel < 11 Then
                    nel = 11
                End If
                TextBox256.Text = nel
            Else
                If nbar(1, 12) > 0 Then
                    TextBox55.Text = CSng(nbar(1, 11))
                Else
                    nel = 10
                    TextBox55.Text = -1
                    TextBox256.Text = nel
                    nbar(1, 11) = -1
                End If
            End If
        Else
            TextBox55.Text = -1
        End If
    End Sub

    ''' <summary>
    ''' Slot 11's second node goes to nodewarning with the "0" flag once nbar(1,11) is positive.
    ''' </summary>
    Private Sub TextBox54_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.TextChanged
        If nbar(1, 11) > 0 Then
            nbar(2, 11) = Val(TextBox54.Text)
            nodewarning(nbar(2, 11), TextBox54, "0")
        Else
            TextBox54.Text = nbar(2, 11)
        End If
    End Sub

    Private Sub TextBox53_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.TextChanged
        If nbar(1, 11) > 0 Then
            Re(11) = Val(TextBox53.Text)
        Else
            TextBox53.Text = Re(11)
        End If
    End Sub

    Private Sub TextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.TextChanged
        If nbar(1, 11) > 0 Then
            Area(11) = Val(TextBox52.Text)
        Else
            TextBox52.Text = Area(11)
        End If
    End Sub

    Private Sub TextBox51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.TextChanged
        If nbar(1, 11) > 0 Then
            SecI(11) = Val(TextBox51.Text)
        Else
            TextBox51.Text = SecI(11)
        End If
    End Sub

    Private Sub TextBox267_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox267.TextChanged
        If nbar(1, 11) > 0 Then
            gdist(11) = Val(TextBox267.Text)
        Else
            TextBox267.Text = gdist(11)
        End If
    End Sub

    ''' <summary>
    ''' This is slot 12's first-node box. It opens after slot 11, can be removed only if nbar(1,13)
    ''' is not positive, and when removed leaves nel at 11.
    ''' </summary>
    Private Sub TextBox60_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox60.TextChanged
        If nbar(1, 11) > 0 Then
            If Val(TextBox60.Text) > 0 Then
                nbar(1, 12) = Val(TextBox60.Text)
                nodewarning(nbar(1, 12), TextBox60, "1")
                If nel < 12 Then
                    nel = 12
                End If
                TextBox256.Text = nel
            Else
                If nbar(1, 13) > 0 Then
                    TextBox60.Text = CSng(nbar(1, 12))
                Else
                    nel = 11
                    TextBox60.Text = -1
                    TextBox256.Text = nel
                    nbar(1, 12) = -1
                End If
            End If
        Else
            TextBox60.Text = -1
        End If
    End Sub

    ''' <summary>
    ''' Slot 12's second node stays locked to its stored value until nbar(1,12) is positive.
    ''' </summary>
    Private Sub TextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.TextChanged
        If nbar(1, 12) > 0 Then
            nbar(2, 12) = Val(TextBox59.Text)
            nodewarning(nbar(2, 12), TextBox59, "0")
        Else
            TextBox59.Text = nbar(2, 12)
        End If
    End Sub

    Private Sub TextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.TextChanged
        If nbar(1, 12) > 0 Then
            Re(12) = Val(TextBox58.Text)
        Else
            TextBox58.Text = Re(12)
        End If
    End Sub

    Private Sub TextBox57_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.TextChanged
        If nbar(1, 12) > 0 Then
            Area(12) = Val(TextBox57.Text)
        Else
            TextBox57.Text = Area(12)
        End If
    End Sub

    Private Sub TextBox56_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.TextChanged
        If nbar(1, 12) > 0 Then
            SecI(12) = Val(TextBox56.Text)
        Else
            TextBox56.Text = SecI(12)
        End If
    End Sub

    Private Sub TextBox268_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox268.TextChanged
        If nbar(1, 12) > 0 Then
            gdist(12) = Val(TextBox268.Text)
        Else
            TextBox268.Text = gdist(12)
        End If
    End Sub

    ''' <summary>
    ''' This is slot 13's first-node box. Whether it may be cleared depends on nbar(1,14), which
    ''' means the nbar array reaches index 14. A positive entry raises nel to at least 13.
    ''' </summary>
    Private Sub TextBox65_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox65.TextChanged
        If nbar(1, 12) > 0 Then
            If Val(TextBox65.Text) > 0 Then
                nbar(1, 13) = Val(TextBox65.Text)
                nodewarning(nbar(1, 13), TextBox65, "1")
                If nel < 13 Then
                    nel = 13
                End If
                TextBox256.Text = nel
            Else
                If nbar(1, 14) > 0 Then
                    TextBox65.Text = CSng(nbar(1, 13))
                Else
                    ' Clearing slot 13 as the last slot sets nel to 12, shows it in TextBox256,
                    ' and marks nbar(1,13) as -1. That locks slot 13's remaining boxes.
                    nel = 12
                    TextBox65.Text = -1
                    TextBox256.Text = nel
                    nbar(1, 13) = -1
                End If
            End If
        Else
            TextBox65.Text = -1
        End If
    End Sub

    ''' <summary>
    ''' Slot 13's second node is accepted only once nbar(1,13) is positive; otherwise the stored
    ''' nbar(2,13) is shown again.
    ''' </summary>
    Private Sub TextBox64_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox64.TextChanged
        If nbar(1, 13) > 0 Then
            nbar(2, 13) = Val(TextBox64.Text)
            nodewarning(nbar(2, 13), TextBox64, "0")
        Else
            TextBox64.Text = nbar(2, 13)
        End If
    End Sub

    Private Sub TextBox63_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63.TextChanged
        If nbar(1, 13) > 0 Then
            Re(13) = Val(TextBox63.Text)
        Else
            TextBox63.Text = Re(13)
        End If
    End Sub

    Private Sub TextBox62_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox62.TextChanged
        If nbar(1, 13) > 0 Then
            Area(13) = Val(TextBox62.Text)
        Else
            TextBox62.Text = Area(13)
        End If
    End Sub

    Private Sub TextBox61_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61.TextChanged
        If nbar(1, 13) > 0 Then
            SecI(13) = Val(TextBox61.Text)
        Else
            TextBox61.Text = SecI(13)
        End If
    End Sub

    ''' <summary>
    ''' gdist(13) sits in TextBox269, which is 256 plus 13. Like every field box here, it is
    ''' editable only while its slot's first node is positive.
    ''' </summary>
    Private Sub TextBox269_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox269.TextChanged
        If nbar(1, 13) > 0 Then
            gdist(13) = Val(TextBox269.Text)
        Else
            TextBox269.Text = gdist(13)
        End If
    End Sub

End Class
