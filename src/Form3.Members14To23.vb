' Lets the user fill rows 14 through 23 of a member table kept in shared arrays. Each text box's
' TextChanged handler writes straight into nbar, Re, Area, SecI or gdist at that member's index.
' Each row has one gatekeeper box for nbar(1, i) and six dependent boxes. A row can only be
' started once nbar(1, i - 1) is positive, and its dependent boxes take edits only while nbar(1,
' i) is positive; otherwise they are overwritten with the stored value. The count nel rises when a
' row is filled and is set one lower when the last row is cleared, and TextBox256 is rewritten to
' show it.
Imports Frame_P.Module1
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gatekeeper for member 14. A positive entry is stored in nbar(1, 14). A zero, negative or
    ''' non-numeric entry clears the row only when member 15 is not defined; otherwise the old value
    ''' is written back, so a row in the middle of the list is never removed. Example: with nel =
    ''' 13, typing 5 sets nbar(1, 14) = 5 and nel = 14. Clearing the box then gives Val("") = 0, and
    ''' with nbar(1, 15) not positive, nel drops to 13 and nbar(1, 14) becomes -1.
    ''' </summary>
    Private Sub TextBox70_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox70.TextChanged
        ' Member 13 must already be defined before member 14 can be entered, which keeps the
        ' defined members contiguous from the start of the table.
        If nbar(1, 13) > 0 Then
            ' Val reads only the leading number, so "7x" counts as 7 and "x" counts as 0, which is
            ' treated like clearing the row.
            If Val(TextBox70.Text) > 0 Then
                nbar(1, 14) = Val(TextBox70.Text)
                nodewarning(nbar(1, 14), TextBox70, "1")
                ' This only ever raises nel. Re-entering member 14 while nel is 20 leaves the
                ' count at 20.
                If nel < 14 Then nel = 14
                TextBox256.Text = nel
            Else
                If nbar(1, 15) > 0 Then
                    ' Writing the stored number back raises this handler again with a positive
                    ' value, so nbar(1, 14) is stored again unchanged and nodewarning runs once
                    ' more.
                    TextBox70.Text = CSng(nbar(1, 14))
                Else
                    ' Clearing is only reached when member 15 is undefined, so nel is set outright
                    ' to one below this member rather than recounted.
                    nel = 13
                    ' "-1" is the value shown for an undefined member. Any TextChanged raised by
                    ' this write parses to -1 and comes back to this same branch, leaving the
                    ' state as set here.
                    TextBox70.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 14) = -1
                End If
            End If
        Else
            ' When member 13 is not defined, the box is forced to "-1", but nbar(1, 14) itself is
            ' not written.
            TextBox70.Text = "-1"
        End If
    End Sub
    ''' <summary>
    ''' Second nbar value of member 14. It is passed to nodewarning with "0", where the first value
    ''' uses "1", and can be edited only while nbar(1, 14) is positive.
    ''' </summary>
    Private Sub TextBox69_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox69.TextChanged
        If nbar(1, 14) > 0 Then
            nbar(2, 14) = Val(TextBox69.Text)
            nodewarning(nbar(2, 14), TextBox69, "0")
        Else
            ' Writing the stored value back undoes the edit, so nothing is recorded for a member
            ' that does not exist yet.
            TextBox69.Text = nbar(2, 14)
        End If
    End Sub
    ''' <summary>
    ''' Re(14) takes whatever Val parses from the box. No range is checked, so 0 or a negative
    ''' number is stored as typed.
    ''' </summary>
    Private Sub TextBox68_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox68.TextChanged
        If nbar(1, 14) > 0 Then
            Re(14) = Val(TextBox68.Text)
        Else
            ' For example, typing 210000 here while nbar(1, 14) is -1 puts back whatever Re(14)
            ' already held.
            TextBox68.Text = Re(14)
        End If
    End Sub

    ''' <summary>
    ''' Val stops at the first character it cannot read, so "0.5m" stores 0.5 in Area(14) and "m"
    ''' stores 0.
    ''' </summary>
    Private Sub TextBox67_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox67.TextChanged
        If nbar(1, 14) > 0 Then
            Area(14) = Val(TextBox67.Text)
        Else
            TextBox67.Text = Area(14)
        End If
    End Sub

    ''' <summary>
    ''' SecI(14) follows the same guard as the other dependent boxes of row 14.
    ''' </summary>
    Private Sub TextBox66_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox66.TextChanged
        If nbar(1, 14) > 0 Then
            SecI(14) = Val(TextBox66.Text)
        Else
            TextBox66.Text = SecI(14)
        End If
    End Sub
    ''' <summary>
    ''' gdist(14) is the last field of row 14 and is guarded by the same nbar(1, 14) check.
    ''' </summary>
    Private Sub TextBox270_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox270.TextChanged
        If nbar(1, 14) > 0 Then
            gdist(14) = Val(TextBox270.Text)
        Else
            TextBox270.Text = gdist(14)
        End If
    End Sub

    ''' <summary>
    ''' Gatekeeper for member 15, with the same rules shifted by one. It needs nbar(1, 14) positive
    ''' before accepting a value, and checks member 16 before allowing a clear.
    ''' </summary>
    Private Sub TextBox75_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox75.TextChanged
        If nbar(1, 14) > 0 Then
            If Val(TextBox75.Text) > 0 Then
                nbar(1, 15) = Val(TextBox75.Text)
                nodewarning(nbar(1, 15), TextBox75, "1")
                ' With nel = 20, typing 3 stores nbar(1, 15) = 3 and leaves nel at 20, because the
                ' raise applies only when nel is below 15.
                If nel < 15 Then nel = 15
                TextBox256.Text = nel
            Else
                ' While member 16 exists, a 0 typed here is replaced by the stored nbar(1, 15),
                ' formatted through CSng.
                If nbar(1, 16) > 0 Then
                    TextBox75.Text = CSng(nbar(1, 15))
                Else
                    ' nel is set to 14 directly instead of being decremented.
                    nel = 14
                    TextBox75.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 15) = -1
                End If
            End If
        Else
            ' An entry typed before member 14 exists is discarded, and only the box text changes.
            TextBox75.Text = "-1"
        End If
    End Sub
    ''' <summary>
    ''' Accepts edits only after TextBox75 has stored a positive nbar(1, 15). Before that, the old
    ''' nbar(2, 15) is shown again.
    ''' </summary>
    Private Sub TextBox74_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox74.TextChanged
        If nbar(1, 15) > 0 Then
            nbar(2, 15) = Val(TextBox74.Text)
            nodewarning(nbar(2, 15), TextBox74, "0")
        Else
            TextBox74.Text = nbar(2, 15)
        End If
    End Sub

    ''' <summary>
    ''' Re(15) is written on every keystroke, so partial input such as "2" on the way to "210" is
    ''' briefly stored.
    ''' </summary>
    Private Sub TextBox73_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox73.TextChanged
        If nbar(1, 15) > 0 Then
            Re(15) = Val(TextBox73.Text)
        Else
            TextBox73.Text = Re(15)
        End If
    End Sub

    ''' <summary>
    ''' Area(15) and the boxes below for row 15 use the same nbar(1, 15) guard as the rest of the
    ''' row.
    ''' </summary>
    Private Sub TextBox72_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox72.TextChanged
        If nbar(1, 15) > 0 Then
            Area(15) = Val(TextBox72.Text)
        Else
            TextBox72.Text = Area(15)
        End If
    End Sub
    Private Sub TextBox71_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox71.TextChanged
        If nbar(1, 15) > 0 Then
            SecI(15) = Val(TextBox71.Text)
        Else
            TextBox71.Text = SecI(15)
        End If
    End Sub
    Private Sub TextBox271_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox271.TextChanged
        If nbar(1, 15) > 0 Then
            gdist(15) = Val(TextBox271.Text)
        Else
            TextBox271.Text = gdist(15)
        End If
    End Sub

    ''' <summary>
    ''' Gatekeeper for member 16. Example: with nel = 15, typing "16abc" gives Val = 16, so nbar(1,
    ''' 16) = 16 and nel = 16.
    ''' </summary>
    Private Sub TextBox80_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox80.TextChanged
        If nbar(1, 15) > 0 Then
            If Val(TextBox80.Text) > 0 Then
                nbar(1, 16) = Val(TextBox80.Text)
                nodewarning(nbar(1, 16), TextBox80, "1")
                If nel < 16 Then nel = 16
                TextBox256.Text = nel
            Else
                ' Member 17 being defined blocks the clear, and the stored nbar(1, 16) comes back
                ' into the box.
                If nbar(1, 17) > 0 Then
                    TextBox80.Text = CSng(nbar(1, 16))
                Else
                    ' Clearing member 16 leaves nel at 15 and marks nbar(1, 16) with -1, the same
                    ' marker the guards below test against.
                    nel = 15
                    TextBox80.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 16) = -1
                End If
            End If
        Else
            TextBox80.Text = "-1"
        End If
    End Sub
    ''' <summary>
    ''' Depends on TextBox80 having stored a positive member number for row 16.
    ''' </summary>
    Private Sub TextBox79_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox79.TextChanged
        If nbar(1, 16) > 0 Then
            nbar(2, 16) = Val(TextBox79.Text)
            nodewarning(nbar(2, 16), TextBox79, "0")
        Else
            TextBox79.Text = nbar(2, 16)
        End If
    End Sub
    ''' <summary>
    ''' Re(16) is stored with no unit handling; the text is taken only through Val.
    ''' </summary>
    Private Sub TextBox78_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox78.TextChanged
        If nbar(1, 16) > 0 Then
            Re(16) = Val(TextBox78.Text)
        Else
            TextBox78.Text = Re(16)
        End If
    End Sub
    Private Sub TextBox77_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox77.TextChanged
        If nbar(1, 16) > 0 Then
            Area(16) = Val(TextBox77.Text)
        Else
            TextBox77.Text = Area(16)
        End If
    End Sub
    Private Sub TextBox76_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox76.TextChanged
        If nbar(1, 16) > 0 Then
            SecI(16) = Val(TextBox76.Text)
        Else
            TextBox76.Text = SecI(16)
        End If
    End Sub
    Private Sub TextBox272_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox272.TextChanged
        If nbar(1, 16) > 0 Then
            gdist(16) = Val(TextBox272.Text)
        Else
            TextBox272.Text = gdist(16)
        End If
    End Sub

    ''' <summary>
    ''' Gatekeeper for member 17. Example: typing -2 gives a value that is not positive. If nbar(1,
    ''' 18) is positive the old value returns; otherwise nel becomes 16 and nbar(1, 17) becomes -1.
    ''' </summary>
    Private Sub TextBox85_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox85.TextChanged
        If nbar(1, 16) > 0 Then
            If Val(TextBox85.Text) > 0 Then
                nbar(1, 17) = Val(TextBox85.Text)
                nodewarning(nbar(1, 17), TextBox85, "1")
                ' nel reaches 17 only through this box, once member 16 exists.
                If nel < 17 Then nel = 17
                TextBox256.Text = nel
            Else
                If nbar(1, 18) > 0 Then
                    TextBox85.Text = CSng(nbar(1, 17))
                Else
                    nel = 16
                    TextBox85.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 17) = -1
                End If
            End If
        Else
            TextBox85.Text = "-1"
        End If
    End Sub
    ''' <summary>
    ''' nodewarning is called right after the store, so it sees the new nbar(2, 17).
    ''' </summary>
    Private Sub TextBox84_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox84.TextChanged
        If nbar(1, 17) > 0 Then
            nbar(2, 17) = Val(TextBox84.Text)
            nodewarning(nbar(2, 17), TextBox84, "0")
        Else
            TextBox84.Text = nbar(2, 17)
        End If
    End Sub
    ''' <summary>
    ''' Re, Area, SecI and gdist for member 17 are all ignored unless nbar(1, 17) is positive.
    ''' </summary>
    Private Sub TextBox83_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox83.TextChanged
        If nbar(1, 17) > 0 Then
            Re(17) = Val(TextBox83.Text)
        Else
            TextBox83.Text = Re(17)
        End If
    End Sub
    Private Sub TextBox82_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox82.TextChanged
        If nbar(1, 17) > 0 Then
            Area(17) = Val(TextBox82.Text)
        Else
            TextBox82.Text = Area(17)
        End If
    End Sub
    Private Sub TextBox81_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox81.TextChanged
        If nbar(1, 17) > 0 Then
            SecI(17) = Val(TextBox81.Text)
        Else
            TextBox81.Text = SecI(17)
        End If
    End Sub
    Private Sub TextBox273_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox273.TextChanged
        If nbar(1, 17) > 0 Then
            gdist(17) = Val(TextBox273.Text)
        Else
            TextBox273.Text = gdist(17)
        End If
    End Sub

    ''' <summary>
    ''' Gatekeeper for member 18. It needs member 17 defined, and it can only be cleared when
    ''' nbar(1, 19) is not positive.
    ''' </summary>
    Private Sub TextBox90_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox90.TextChanged
        If nbar(1, 17) > 0 Then
            If Val(TextBox90.Text) > 0 Then
                nbar(1, 18) = Val(TextBox90.Text)
                nodewarning(nbar(1, 18), TextBox90, "1")
                If nel < 18 Then nel = 18
                TextBox256.Text = nel
            Else
                If nbar(1, 19) > 0 Then
                    TextBox90.Text = CSng(nbar(1, 18))
                Else
                    ' After this, nel = 17 and TextBox256 shows 17, so the table again ends at
                    ' member 17.
                    nel = 17
                    TextBox90.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 18) = -1
                End If
            End If
        Else
            TextBox90.Text = "-1"
        End If
    End Sub
    ''' <summary>
    ''' Row 18's second nbar value is locked until the member number for row 18 is positive.
    ''' </summary>
    Private Sub TextBox89_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox89.TextChanged
        If nbar(1, 18) > 0 Then
            nbar(2, 18) = Val(TextBox89.Text)
            nodewarning(nbar(2, 18), TextBox89, "0")
        Else
            TextBox89.Text = nbar(2, 18)
        End If
    End Sub
    Private Sub TextBox88_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox88.TextChanged
        If nbar(1, 18) > 0 Then
            Re(18) = Val(TextBox88.Text)
        Else
            TextBox88.Text = Re(18)
        End If
    End Sub
    Private Sub TextBox87_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox87.TextChanged
        If nbar(1, 18) > 0 Then
            Area(18) = Val(TextBox87.Text)
        Else
            TextBox87.Text = Area(18)
        End If
    End Sub
    Private Sub TextBox86_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox86.TextChanged
        If nbar(1, 18) > 0 Then
            SecI(18) = Val(TextBox86.Text)
        Else
            TextBox86.Text = SecI(18)
        End If
    End Sub
    Private Sub TextBox274_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox274.TextChanged
        If nbar(1, 18) > 0 Then
            gdist(18) = Val(TextBox274.Text)
        Else
            TextBox274.Text = gdist(18)
        End If
    End Sub

    ''' <summary>
    ''' Gatekeeper for member 19. Example: with nel = 18, typing 4 gives nbar(1, 19) = 4 and nel =
    ''' 19, and TextBox256 is updated.
    ''' </summary>
    Private Sub TextBox95_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox95.TextChanged
        If nbar(1, 18) > 0 Then
            If Val(TextBox95.Text) > 0 Then
                nbar(1, 19) = Val(TextBox95.Text)
                nodewarning(nbar(1, 19), TextBox95, "1")
                If nel < 19 Then nel = 19
                TextBox256.Text = nel
            Else
                ' While member 20 is defined, member 19 cannot be cleared, which keeps the run of
                ' defined members unbroken.
                If nbar(1, 20) > 0 Then
                    TextBox95.Text = CSng(nbar(1, 19))
                Else
                    nel = 18
                    TextBox95.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 19) = -1
                End If
            End If
        Else
            TextBox95.Text = "-1"
        End If
    End Sub
    ''' <summary>
    ''' Second nbar value for row 19, checked by nodewarning with "0".
    ''' </summary>
    Private Sub TextBox94_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox94.TextChanged
        If nbar(1, 19) > 0 Then
            nbar(2, 19) = Val(TextBox94.Text)
            nodewarning(nbar(2, 19), TextBox94, "0")
        Else
            TextBox94.Text = nbar(2, 19)
        End If
    End Sub
    Private Sub TextBox93_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox93.TextChanged
        If nbar(1, 19) > 0 Then
            Re(19) = Val(TextBox93.Text)
        Else
            TextBox93.Text = Re(19)
        End If
    End Sub
    Private Sub TextBox92_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox92.TextChanged
        If nbar(1, 19) > 0 Then
            Area(19) = Val(TextBox92.Text)
        Else
            TextBox92.Text = Area(19)
        End If
    End Sub
    Private Sub TextBox91_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox91.TextChanged
        If nbar(1, 19) > 0 Then
            SecI(19) = Val(TextBox91.Text)
        Else
            TextBox91.Text = SecI(19)
        End If
    End Sub
    Private Sub TextBox275_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox275.TextChanged
        If nbar(1, 19) > 0 Then
            gdist(19) = Val(TextBox275.Text)
        Else
            TextBox275.Text = gdist(19)
        End If
    End Sub

    ''' <summary>
    ''' Gatekeeper for member 20. Its guard reads nbar(1, 19), which TextBox95 sets.
    ''' </summary>
    Private Sub TextBox100_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox100.TextChanged
        If nbar(1, 19) > 0 Then
            If Val(TextBox100.Text) > 0 Then
                nbar(1, 20) = Val(TextBox100.Text)
                nodewarning(nbar(1, 20), TextBox100, "1")
                If nel < 20 Then nel = 20
                TextBox256.Text = nel
            Else
                If nbar(1, 21) > 0 Then
                    TextBox100.Text = CSng(nbar(1, 20))
                Else
                    ' nel returns to 19 when the last row, 20, is cleared.
                    nel = 19
                    TextBox100.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 20) = -1
                End If
            End If
        Else
            TextBox100.Text = "-1"
        End If
    End Sub
    ''' <summary>
    ''' An edit to row 20's second nbar value made while nbar(1, 20) is -1 is replaced by the stored
    ''' value.
    ''' </summary>
    Private Sub TextBox99_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox99.TextChanged
        If nbar(1, 20) > 0 Then
            nbar(2, 20) = Val(TextBox99.Text)
            nodewarning(nbar(2, 20), TextBox99, "0")
        Else
            TextBox99.Text = nbar(2, 20)
        End If
    End Sub
    Private Sub TextBox98_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox98.TextChanged
        If nbar(1, 20) > 0 Then
            Re(20) = Val(TextBox98.Text)
        Else
            TextBox98.Text = Re(20)
        End If
    End Sub
    Private Sub TextBox97_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox97.TextChanged
        If nbar(1, 20) > 0 Then
            Area(20) = Val(TextBox97.Text)
        Else
            TextBox97.Text = Area(20)
        End If
    End Sub
    Private Sub TextBox96_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox96.TextChanged
        If nbar(1, 20) > 0 Then
            SecI(20) = Val(TextBox96.Text)
        Else
            TextBox96.Text = SecI(20)
        End If
    End Sub
    Private Sub TextBox276_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox276.TextChanged
        If nbar(1, 20) > 0 Then
            gdist(20) = Val(TextBox276.Text)
        Else
            TextBox276.Text = gdist(20)
        End If
    End Sub

    ''' <summary>
    ''' Gatekeeper for member 21. Example: with nel = 20, typing 9 sets nbar(1, 21) = 9 and nel =
    ''' 21; typing 0 afterwards with member 22 undefined sets nel back to 20.
    ''' </summary>
    Private Sub TextBox105_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox105.TextChanged
        If nbar(1, 20) > 0 Then
            If Val(TextBox105.Text) > 0 Then
                nbar(1, 21) = Val(TextBox105.Text)
                nodewarning(nbar(1, 21), TextBox105, "1")
                If nel < 21 Then nel = 21
                TextBox256.Text = nel
            Else
                If nbar(1, 22) > 0 Then
                    TextBox105.Text = CSng(nbar(1, 21))
                Else
                    nel = 20
                    TextBox105.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 21) = -1
                End If
            End If
        Else
            TextBox105.Text = "-1"
        End If
    End Sub
    ''' <summary>
    ''' Row 21's second nbar value is editable only after TextBox105 has stored a positive member
    ''' number.
    ''' </summary>
    Private Sub TextBox104_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox104.TextChanged
        If nbar(1, 21) > 0 Then
            nbar(2, 21) = Val(TextBox104.Text)
            nodewarning(nbar(2, 21), TextBox104, "0")
        Else
            TextBox104.Text = nbar(2, 21)
        End If
    End Sub
    Private Sub TextBox103_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox103.TextChanged
        If nbar(1, 21) > 0 Then
            Re(21) = Val(TextBox103.Text)
        Else
            TextBox103.Text = Re(21)
        End If
    End Sub
    Private Sub TextBox102_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox102.TextChanged
        If nbar(1, 21) > 0 Then
            Area(21) = Val(TextBox102.Text)
        Else
            TextBox102.Text = Area(21)
        End If
    End Sub
    Private Sub TextBox101_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox101.TextChanged
        If nbar(1, 21) > 0 Then
            SecI(21) = Val(TextBox101.Text)
        Else
            TextBox101.Text = SecI(21)
        End If
    End Sub
    Private Sub TextBox277_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox277.TextChanged
        If nbar(1, 21) > 0 Then
            gdist(21) = Val(TextBox277.Text)
        Else
            TextBox277.Text = gdist(21)
        End If
    End Sub

    ''' <summary>
    ''' Gatekeeper for member 22. The clear path consults nbar(1, 23), which TextBox115 writes.
    ''' </summary>
    Private Sub TextBox110_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox110.TextChanged
        If nbar(1, 21) > 0 Then
            If Val(TextBox110.Text) > 0 Then
                nbar(1, 22) = Val(TextBox110.Text)
                nodewarning(nbar(1, 22), TextBox110, "1")
                If nel < 22 Then nel = 22
                TextBox256.Text = nel
            Else
                If nbar(1, 23) > 0 Then
                    TextBox110.Text = CSng(nbar(1, 22))
                Else
                    ' nel is set to 21, so the count again ends at member 21.
                    nel = 21
                    TextBox110.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 22) = -1
                End If
            End If
        Else
            TextBox110.Text = "-1"
        End If
    End Sub
    ''' <summary>
    ''' Row 22's dependent boxes start here and follow the same guard on nbar(1, 22).
    ''' </summary>
    Private Sub TextBox109_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox109.TextChanged
        If nbar(1, 22) > 0 Then
            nbar(2, 22) = Val(TextBox109.Text)
            nodewarning(nbar(2, 22), TextBox109, "0")
        Else
            TextBox109.Text = nbar(2, 22)
        End If
    End Sub
    Private Sub TextBox108_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox108.TextChanged
        If nbar(1, 22) > 0 Then
            Re(22) = Val(TextBox108.Text)
        Else
            TextBox108.Text = Re(22)
        End If
    End Sub
    Private Sub TextBox107_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox107.TextChanged
        If nbar(1, 22) > 0 Then
            Area(22) = Val(TextBox107.Text)
        Else
            TextBox107.Text = Area(22)
        End If
    End Sub
    Private Sub TextBox106_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox106.TextChanged
        If nbar(1, 22) > 0 Then
            SecI(22) = Val(TextBox106.Text)
        Else
            TextBox106.Text = SecI(22)
        End If
    End Sub
    Private Sub TextBox278_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox278.TextChanged
        If nbar(1, 22) > 0 Then
            gdist(22) = Val(TextBox278.Text)
        Else
            TextBox278.Text = gdist(22)
        End If
    End Sub

    ''' <summary>
    ''' Gatekeeper for member 23, the last row handled here. Whether it can be cleared depends on
    ''' nbar(1, 24), which no handler in this class writes.
    ''' </summary>
    Private Sub TextBox115_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox115.TextChanged
        If nbar(1, 22) > 0 Then
            If Val(TextBox115.Text) > 0 Then
                nbar(1, 23) = Val(TextBox115.Text)
                nodewarning(nbar(1, 23), TextBox115, "1")
                If nel < 23 Then nel = 23
                TextBox256.Text = nel
            Else
                If nbar(1, 24) > 0 Then
                    TextBox115.Text = CSng(nbar(1, 23))
                Else
                    ' Clearing member 23 leaves nel at 22 and marks nbar(1, 23) with -1.
                    nel = 22
                    TextBox115.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 23) = -1
                End If
            End If
        Else
            TextBox115.Text = "-1"
        End If
    End Sub

End Class
