' Keeps the values for members 32 to 41 in step with their text boxes, using arrays shared across
' the class. Each handler either copies the parsed box text into its array slot or, when the
' member is undefined, writes the stored value back into the box. Member k counts as defined when
' nbar(1, k) is positive, and that test gates every other field of member k. The first-node box of
' member k also depends on member k-1, so members are added in order, and clearing it removes
' member k only when member k+1 is undefined. These first-node handlers also keep the member count
' nel up to date and show it in TextBox256.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores member 32's Area only while member 32 is defined. Val reads only the leading number,
    ''' so "2.5cm" gives 2.5, and empty or non-numeric text gives 0.
    ''' </summary>
    Private Sub TextBox157_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox157.TextChanged
        If nbar(1, 32) > 0 Then
            Area(32) = Val(TextBox157.Text)
        Else
            ' For an undefined member 32, the box is overwritten with the stored Area, so typing
            ' has no lasting effect. The assignment raises TextChanged again, and that nested call
            ' takes this same branch because nbar is unchanged.
            TextBox157.Text = Area(32)
        End If
    End Sub

    ''' <summary>
    ''' Same gate and write-back as the Area box, applied to SecI(32).
    ''' </summary>
    Private Sub TextBox156_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox156.TextChanged
        If nbar(1, 32) > 0 Then
            SecI(32) = Val(TextBox156.Text)
        Else
            TextBox156.Text = SecI(32)
        End If
    End Sub

    ''' <summary>
    ''' Same gate and write-back, applied to gdist(32).
    ''' </summary>
    Private Sub TextBox288_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox288.TextChanged
        If nbar(1, 32) > 0 Then
            gdist(32) = Val(TextBox288.Text)
        Else
            TextBox288.Text = gdist(32)
        End If
    End Sub

    ''' <summary>
    ''' First-node box of member 33. It defines, redefines or removes member 33, and it keeps nel
    ''' equal to the highest member set through these boxes.
    ''' </summary>
    Private Sub TextBox165_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox165.TextChanged
        ' Member 33 can be given a node only after member 32 exists; otherwise the box is forced
        ' back to -1 below.
        If nbar(1, 32) > 0 Then
            ' Any positive value defines or redefines member 33. For example, "12" stores 12 in
            ' nbar(1, 33) and unlocks the member's other boxes.
            If Val(TextBox165.Text) > 0 Then
                nbar(1, 33) = Val(TextBox165.Text)
                nodewarning(nbar(1, 33), TextBox165, "1")
                ' nel only grows here. If nel is 38 and member 33's node is edited, nel stays 38;
                ' if nel is 32, it becomes 33.
                If nel < 33 Then nel = 33
                TextBox256.Text = nel
            Else
                ' Zero, negative or non-numeric input is a request to drop member 33. It is
                ' refused while member 34 exists, so members can be removed only from the end of
                ' the list.
                If nbar(1, 34) > 0 Then
                    ' Restores the stored node. For example, a stored 7 puts "7" back into the
                    ' box, and the nested TextChanged stores 7 again.
                    TextBox165.Text = CSng(nbar(1, 33))
                Else
                    ' Worked case: nbar(1, 33) is 7, nbar(1, 34) is -1, and the user clears the
                    ' box. Val("") is 0, so nel drops to 32, the box shows "-1" and nbar(1, 33)
                    ' becomes -1.
                    nel = 32
                    ' Setting the text raises TextChanged again before nbar(1, 33) is reset. That
                    ' nested call reaches this same branch, because Val("-1") is not positive.
                    TextBox165.Text = "-1"
                    TextBox256.Text = nel
                    ' Written last, after the box and the count. The -1 then fails every nbar(1,
                    ' 33) > 0 test, which locks member 33's other boxes and lets member 33 be
                    ' removed.
                    nbar(1, 33) = -1
                End If
            End If
        Else
            ' Member 32 is undefined, so no node can be entered for member 33. nbar(1, 33) itself
            ' is left unchanged.
            TextBox165.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Second node of member 33. Unlike the first node, it depends only on member 33 being defined,
    ''' and it passes "0" rather than "1" as the last argument to nodewarning.
    ''' </summary>
    Private Sub TextBox164_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox164.TextChanged
        If nbar(1, 33) > 0 Then
            nbar(2, 33) = Val(TextBox164.Text)
            nodewarning(nbar(2, 33), TextBox164, "0")
        Else
            ' While member 33 is undefined, the box shows whatever second node is stored, even a
            ' leftover from before removal.
            TextBox164.Text = nbar(2, 33)
        End If
    End Sub


    ''' <summary>
    ''' Re, Area, SecI and gdist for member 33 follow the member-32 pattern, but they are gated by
    ''' nbar(1, 33).
    ''' </summary>
    Private Sub TextBox163_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox163.TextChanged
        If nbar(1, 33) > 0 Then
            Re(33) = Val(TextBox163.Text)
        Else
            TextBox163.Text = Re(33)
        End If
    End Sub

    Private Sub TextBox162_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox162.TextChanged
        If nbar(1, 33) > 0 Then
            Area(33) = Val(TextBox162.Text)
        Else
            TextBox162.Text = Area(33)
        End If
    End Sub

    Private Sub TextBox161_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox161.TextChanged
        If nbar(1, 33) > 0 Then
            SecI(33) = Val(TextBox161.Text)
        Else
            TextBox161.Text = SecI(33)
        End If
    End Sub

    Private Sub TextBox289_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox289.TextChanged
        If nbar(1, 33) > 0 Then
            gdist(33) = Val(TextBox289.Text)
        Else
            TextBox289.Text = gdist(33)
        End If
    End Sub

    ''' <summary>
    ''' First-node box of member 34. It follows the member-33 rules shifted by one: it needs member
    ''' 33 to exist, and removal is blocked while member 35 exists.
    ''' </summary>
    Private Sub TextBox170_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox170.TextChanged
        If nbar(1, 33) > 0 Then
            If Val(TextBox170.Text) > 0 Then
                nbar(1, 34) = Val(TextBox170.Text)
                nodewarning(nbar(1, 34), TextBox170, "1")
                ' Raises nel to 34 only if it is lower, so adding members out of order never
                ' shrinks the count.
                If nel < 34 Then nel = 34
                TextBox256.Text = nel
            Else
                ' A non-positive entry with member 35 present reverts the box to the stored node
                ' instead of removing member 34.
                If nbar(1, 35) > 0 Then
                    TextBox170.Text = CSng(nbar(1, 34))
                Else
                    ' Removing the last member sets nel to one less than its index. Here, removing
                    ' member 34 leaves 33.
                    nel = 33
                    TextBox170.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 34) = -1
                End If
            End If
        Else
            TextBox170.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Accepts member 34's second node only while nbar(1, 34) is positive.
    ''' </summary>
    Private Sub TextBox169_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox169.TextChanged
        If nbar(1, 34) > 0 Then
            nbar(2, 34) = Val(TextBox169.Text)
            nodewarning(nbar(2, 34), TextBox169, "0")
        Else
            TextBox169.Text = nbar(2, 34)
        End If
    End Sub

    ''' <summary>
    ''' Box-to-array copies for member 34's Re, Area, SecI and gdist; each of them is reverted while
    ''' member 34 is undefined.
    ''' </summary>
    Private Sub TextBox168_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox168.TextChanged
        If nbar(1, 34) > 0 Then
            Re(34) = Val(TextBox168.Text)
        Else
            TextBox168.Text = Re(34)
        End If
    End Sub

    Private Sub TextBox167_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox167.TextChanged
        If nbar(1, 34) > 0 Then
            Area(34) = Val(TextBox167.Text)
        Else
            TextBox167.Text = Area(34)
        End If
    End Sub

    Private Sub TextBox166_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox166.TextChanged
        If nbar(1, 34) > 0 Then
            SecI(34) = Val(TextBox166.Text)
        Else
            TextBox166.Text = SecI(34)
        End If
    End Sub

    Private Sub TextBox290_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox290.TextChanged
        If nbar(1, 34) > 0 Then
            gdist(34) = Val(TextBox290.Text)
        Else
            TextBox290.Text = gdist(34)
        End If
    End Sub

    ''' <summary>
    ''' Member 35's first node. It needs member 34 and can be cleared only when nbar(1, 36) is not
    ''' positive.
    ''' </summary>
    Private Sub TextBox175_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox175.TextChanged
        If nbar(1, 34) > 0 Then
            If Val(TextBox175.Text) > 0 Then
                nbar(1, 35) = Val(TextBox175.Text)
                nodewarning(nbar(1, 35), TextBox175, "1")
                ' With nel at 34, a valid node for member 35 makes nel 35 and TextBox256 shows
                ' "35".
                If nel < 35 Then nel = 35
                TextBox256.Text = nel
            Else
                ' If member 36 holds, say, node 9, clearing this box just restores member 35's
                ' stored node.
                If nbar(1, 36) > 0 Then
                    TextBox175.Text = CSng(nbar(1, 35))
                Else
                    ' If member 36 is undefined, member 35 is dropped: nel becomes 34 and nbar(1,
                    ' 35) becomes -1.
                    nel = 34
                    TextBox175.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 35) = -1
                End If
            End If
        Else
            TextBox175.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Second node of member 35, checked through nodewarning with the "0" argument.
    ''' </summary>
    Private Sub TextBox174_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox174.TextChanged
        If nbar(1, 35) > 0 Then
            nbar(2, 35) = Val(TextBox174.Text)
            nodewarning(nbar(2, 35), TextBox174, "0")
        Else
            TextBox174.Text = nbar(2, 35)
        End If
    End Sub

    ''' <summary>
    ''' Member 35's remaining fields use the same defined-or-revert gate on nbar(1, 35).
    ''' </summary>
    Private Sub TextBox173_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox173.TextChanged
        If nbar(1, 35) > 0 Then
            Re(35) = Val(TextBox173.Text)
        Else
            TextBox173.Text = Re(35)
        End If
    End Sub

    Private Sub TextBox172_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox172.TextChanged
        If nbar(1, 35) > 0 Then
            Area(35) = Val(TextBox172.Text)
        Else
            TextBox172.Text = Area(35)
        End If
    End Sub

    Private Sub TextBox171_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox171.TextChanged
        If nbar(1, 35) > 0 Then
            SecI(35) = Val(TextBox171.Text)
        Else
            TextBox171.Text = SecI(35)
        End If
    End Sub

    Private Sub TextBox291_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox291.TextChanged
        If nbar(1, 35) > 0 Then
            gdist(35) = Val(TextBox291.Text)
        Else
            TextBox291.Text = gdist(35)
        End If
    End Sub

    ''' <summary>
    ''' Member 36's first node. The neighbours it checks are 35, to allow entry, and 37, to allow
    ''' removal.
    ''' </summary>
    Private Sub TextBox180_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox180.TextChanged
        If nbar(1, 35) > 0 Then
            If Val(TextBox180.Text) > 0 Then
                nbar(1, 36) = Val(TextBox180.Text)
                nodewarning(nbar(1, 36), TextBox180, "1")
                ' nel can reach 36 from any smaller value in one step. For example, 34 becomes 36
                ' if member 36 is filled while nel is 34.
                If nel < 36 Then nel = 36
                TextBox256.Text = nel
            Else
                If nbar(1, 37) > 0 Then
                    TextBox180.Text = CSng(nbar(1, 36))
                Else
                    ' After removing member 36, nel becomes 35 whatever its earlier value was.
                    nel = 35
                    TextBox180.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 36) = -1
                End If
            End If
        Else
            TextBox180.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Member 36's second node and its other values are stored only while nbar(1, 36) is positive.
    ''' </summary>
    Private Sub TextBox179_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox179.TextChanged
        If nbar(1, 36) > 0 Then
            nbar(2, 36) = Val(TextBox179.Text)
            nodewarning(nbar(2, 36), TextBox179, "0")
        Else
            TextBox179.Text = nbar(2, 36)
        End If
    End Sub

    Private Sub TextBox178_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox178.TextChanged
        If nbar(1, 36) > 0 Then
            Re(36) = Val(TextBox178.Text)
        Else
            TextBox178.Text = Re(36)
        End If
    End Sub

    Private Sub TextBox177_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox177.TextChanged
        If nbar(1, 36) > 0 Then
            Area(36) = Val(TextBox177.Text)
        Else
            TextBox177.Text = Area(36)
        End If
    End Sub

    Private Sub TextBox176_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox176.TextChanged
        If nbar(1, 36) > 0 Then
            SecI(36) = Val(TextBox176.Text)
        Else
            TextBox176.Text = SecI(36)
        End If
    End Sub

    Private Sub TextBox292_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox292.TextChanged
        If nbar(1, 36) > 0 Then
            gdist(36) = Val(TextBox292.Text)
        Else
            TextBox292.Text = gdist(36)
        End If
    End Sub

    ''' <summary>
    ''' Member 37's first node, gated by nbar(1, 36). Removal is blocked by a positive nbar(1, 38).
    ''' </summary>
    Private Sub TextBox185_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox185.TextChanged
        If nbar(1, 36) > 0 Then
            If Val(TextBox185.Text) > 0 Then
                nbar(1, 37) = Val(TextBox185.Text)
                nodewarning(nbar(1, 37), TextBox185, "1")
                If nel < 37 Then nel = 37
                TextBox256.Text = nel
            Else
                If nbar(1, 38) > 0 Then
                    TextBox185.Text = CSng(nbar(1, 37))
                Else
                    ' Clearing the last member, 37, gives nel 36 and marks nbar(1, 37) as -1.
                    nel = 36
                    TextBox185.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 37) = -1
                End If
            End If
        Else
            ' A text edit while member 36 is undefined is overwritten with "-1". This nested
            ' TextChanged leaves nbar unchanged.
            TextBox185.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Member 37's second node and other fields are locked while nbar(1, 37) is not positive.
    ''' </summary>
    Private Sub TextBox184_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox184.TextChanged
        If nbar(1, 37) > 0 Then
            nbar(2, 37) = Val(TextBox184.Text)
            nodewarning(nbar(2, 37), TextBox184, "0")
        Else
            TextBox184.Text = nbar(2, 37)
        End If
    End Sub

    Private Sub TextBox183_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox183.TextChanged
        If nbar(1, 37) > 0 Then
            Re(37) = Val(TextBox183.Text)
        Else
            TextBox183.Text = Re(37)
        End If
    End Sub

    Private Sub TextBox182_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox182.TextChanged
        If nbar(1, 37) > 0 Then
            Area(37) = Val(TextBox182.Text)
        Else
            TextBox182.Text = Area(37)
        End If
    End Sub

    Private Sub TextBox181_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox181.TextChanged
        If nbar(1, 37) > 0 Then
            SecI(37) = Val(TextBox181.Text)
        Else
            TextBox181.Text = SecI(37)
        End If
    End Sub

    Private Sub TextBox293_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox293.TextChanged
        If nbar(1, 37) > 0 Then
            gdist(37) = Val(TextBox293.Text)
        Else
            TextBox293.Text = gdist(37)
        End If
    End Sub


    ''' <summary>
    ''' Member 38's first node. It needs member 37 and is protected from removal by member 39.
    ''' </summary>
    Private Sub TextBox190_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox190.TextChanged
        If nbar(1, 37) > 0 Then
            If Val(TextBox190.Text) > 0 Then
                nbar(1, 38) = Val(TextBox190.Text)
                nodewarning(nbar(1, 38), TextBox190, "1")
                ' Entering "5" gives nbar(1, 38) = 5 and raises nel to at least 38.
                If nel < 38 Then nel = 38
                TextBox256.Text = nel
            Else
                If nbar(1, 39) > 0 Then
                    TextBox190.Text = CSng(nbar(1, 38))
                Else
                    ' Removing member 38 sets nel to 37.
                    nel = 37
                    TextBox190.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 38) = -1
                End If
            End If
        Else
            TextBox190.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' The second node and section values of member 38 depend on nbar(1, 38) being positive.
    ''' </summary>
    Private Sub TextBox189_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox189.TextChanged
        If nbar(1, 38) > 0 Then
            nbar(2, 38) = Val(TextBox189.Text)
            nodewarning(nbar(2, 38), TextBox189, "0")
        Else
            TextBox189.Text = nbar(2, 38)
        End If
    End Sub

    Private Sub TextBox188_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox188.TextChanged
        If nbar(1, 38) > 0 Then
            Re(38) = Val(TextBox188.Text)
        Else
            TextBox188.Text = Re(38)
        End If
    End Sub

    Private Sub TextBox187_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox187.TextChanged
        If nbar(1, 38) > 0 Then
            Area(38) = Val(TextBox187.Text)
        Else
            TextBox187.Text = Area(38)
        End If
    End Sub

    Private Sub TextBox186_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox186.TextChanged
        If nbar(1, 38) > 0 Then
            SecI(38) = Val(TextBox186.Text)
        Else
            TextBox186.Text = SecI(38)
        End If
    End Sub

    Private Sub TextBox294_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox294.TextChanged
        If nbar(1, 38) > 0 Then
            gdist(38) = Val(TextBox294.Text)
        Else
            TextBox294.Text = gdist(38)
        End If
    End Sub


    ''' <summary>
    ''' Member 39's first node, with the same rules. Its neighbours are 38, for entry, and 40, for
    ''' removal.
    ''' </summary>
    Private Sub TextBox195_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox195.TextChanged
        If nbar(1, 38) > 0 Then
            If Val(TextBox195.Text) > 0 Then
                nbar(1, 39) = Val(TextBox195.Text)
                nodewarning(nbar(1, 39), TextBox195, "1")
                If nel < 39 Then nel = 39
                TextBox256.Text = nel
            Else
                If nbar(1, 40) > 0 Then
                    TextBox195.Text = CSng(nbar(1, 39))
                Else
                    ' When member 40 is undefined, a non-positive entry removes member 39 and
                    ' leaves nel at 38.
                    nel = 38
                    TextBox195.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 39) = -1
                End If
            End If
        Else
            TextBox195.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Member 39's dependent boxes store values only while nbar(1, 39) is positive.
    ''' </summary>
    Private Sub TextBox194_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox194.TextChanged
        If nbar(1, 39) > 0 Then
            nbar(2, 39) = Val(TextBox194.Text)
            nodewarning(nbar(2, 39), TextBox194, "0")
        Else
            TextBox194.Text = nbar(2, 39)
        End If
    End Sub

    Private Sub TextBox193_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox193.TextChanged
        If nbar(1, 39) > 0 Then
            Re(39) = Val(TextBox193.Text)
        Else
            TextBox193.Text = Re(39)
        End If
    End Sub

    Private Sub TextBox192_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox192.TextChanged
        If nbar(1, 39) > 0 Then
            Area(39) = Val(TextBox192.Text)
        Else
            TextBox192.Text = Area(39)
        End If
    End Sub

    Private Sub TextBox191_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox191.TextChanged
        If nbar(1, 39) > 0 Then
            SecI(39) = Val(TextBox191.Text)
        Else
            TextBox191.Text = SecI(39)
        End If
    End Sub

    Private Sub TextBox295_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox295.TextChanged
        If nbar(1, 39) > 0 Then
            gdist(39) = Val(TextBox295.Text)
        Else
            TextBox295.Text = gdist(39)
        End If
    End Sub

    ''' <summary>
    ''' Member 40's first node. Entry needs nbar(1, 39) &gt; 0, and removal needs nbar(1, 41) not to
    ''' be positive.
    ''' </summary>
    Private Sub TextBox200_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox200.TextChanged
        If nbar(1, 39) > 0 Then
            If Val(TextBox200.Text) > 0 Then
                nbar(1, 40) = Val(TextBox200.Text)
                nodewarning(nbar(1, 40), TextBox200, "1")
                If nel < 40 Then nel = 40
                TextBox256.Text = nel
            Else
                If nbar(1, 41) > 0 Then
                    TextBox200.Text = CSng(nbar(1, 40))
                Else
                    ' Removing member 40 gives nel 39 and writes "39" to TextBox256.
                    nel = 39
                    TextBox200.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 40) = -1
                End If
            End If
        Else
            TextBox200.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Member 40's second node and section values use the nbar(1, 40) gate.
    ''' </summary>
    Private Sub TextBox199_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox199.TextChanged
        If nbar(1, 40) > 0 Then
            nbar(2, 40) = Val(TextBox199.Text)
            nodewarning(nbar(2, 40), TextBox199, "0")
        Else
            TextBox199.Text = nbar(2, 40)
        End If
    End Sub

    Private Sub TextBox198_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox198.TextChanged
        If nbar(1, 40) > 0 Then
            Re(40) = Val(TextBox198.Text)
        Else
            TextBox198.Text = Re(40)
        End If
    End Sub

    Private Sub TextBox197_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox197.TextChanged
        If nbar(1, 40) > 0 Then
            Area(40) = Val(TextBox197.Text)
        Else
            TextBox197.Text = Area(40)
        End If
    End Sub

    Private Sub TextBox196_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox196.TextChanged
        If nbar(1, 40) > 0 Then
            SecI(40) = Val(TextBox196.Text)
        Else
            TextBox196.Text = SecI(40)
        End If
    End Sub

    Private Sub TextBox296_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox296.TextChanged
        If nbar(1, 40) > 0 Then
            gdist(40) = Val(TextBox296.Text)
        Else
            TextBox296.Text = gdist(40)
        End If
    End Sub

    ''' <summary>
    ''' Member 41's first node. Its removal check reads nbar(1, 42), a slot that no handler in this
    ''' set writes.
    ''' </summary>
    Private Sub TextBox205_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox205.TextChanged
        If nbar(1, 40) > 0 Then
            If Val(TextBox205.Text) > 0 Then
                nbar(1, 41) = Val(TextBox205.Text)
                nodewarning(nbar(1, 41), TextBox205, "1")
                ' A valid node for member 41 raises nel to 41 if it was lower.
                If nel < 41 Then nel = 41
                TextBox256.Text = nel
            Else
                ' If nbar(1, 42) is positive, member 41 cannot be cleared, and its stored node is
                ' written back.
                If nbar(1, 42) > 0 Then
                    TextBox205.Text = CSng(nbar(1, 41))
                Else
                    ' Otherwise, clearing member 41 sets nel to 40 and marks nbar(1, 41) as -1.
                    nel = 40
                    TextBox205.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 41) = -1
                End If
            End If
        Else
            TextBox205.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Member 41's second node, accepted only while member 41 is defined.
    ''' </summary>
    Private Sub TextBox204_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox204.TextChanged
        If nbar(1, 41) > 0 Then
            nbar(2, 41) = Val(TextBox204.Text)
            nodewarning(nbar(2, 41), TextBox204, "0")
        Else
            TextBox204.Text = nbar(2, 41)
        End If
    End Sub


    ''' <summary>
    ''' Re(41) follows the box only while nbar(1, 41) is positive; otherwise the stored value is
    ''' written back.
    ''' </summary>
    Private Sub TextBox203_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox203.TextChanged
        If nbar(1, 41) > 0 Then
            Re(41) = Val(TextBox203.Text)
        Else
            TextBox203.Text = Re(41)
        End If
    End Sub


    ''' <summary>
    ''' Area(41) follows the same gate.
    ''' </summary>
    Private Sub TextBox202_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox202.TextChanged
        If nbar(1, 41) > 0 Then
            Area(41) = Val(TextBox202.Text)
        Else
            TextBox202.Text = Area(41)
        End If
    End Sub

    ''' <summary>
    ''' SecI(41) uses the same defined-or-revert rule.
    ''' </summary>
    Private Sub TextBox201_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox201.TextChanged
        If nbar(1, 41) > 0 Then
            SecI(41) = Val(TextBox201.Text)
        Else
            TextBox201.Text = SecI(41)
        End If
    End Sub


    ''' <summary>
    ''' gdist(41) is copied from the box only for a defined member 41, so clearing member 41 locks
    ''' this box as well.
    ''' </summary>
    Private Sub TextBox297_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox297.TextChanged
        If nbar(1, 41) > 0 Then
            gdist(41) = Val(TextBox297.Text)
        Else
            TextBox297.Text = gdist(41)
        End If
    End Sub


End Class
