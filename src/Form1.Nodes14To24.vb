' Keeps per-node arrays in step with the form's text boxes and check boxes for nodes 14 through
' 24, and each control refuses input while its node is undefined. Node n counts as defined when
' x(1, n) is zero or more, and -10 marks it undefined. The x(1, n) box only accepts a value once
' node n-1 is defined, so nodes are entered in order, and a negative entry removes node n only
' while node n+1 is undefined, so removal runs from the end back. The shared counter node, shown
' in TextBox114, rises to the highest node entered and drops by one on each removal. Node n owns
' force(3n-2), force(3n-1) and mfixed(3n-2) to mfixed(3n); node 15, for example, maps to
' force(43), force(44) and mfixed(43) to mfixed(45).
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores 1 or 0 in mfixed(41), the second of node 14's three flags (3*14-1). While x(1, 14) is
    ''' negative the box is forced unchecked and mfixed(41) is left as it was. Unchecking from
    ''' inside the handler raises CheckedChanged again, and that call takes the same branch with
    ''' nothing left to change.
    ''' </summary>
    Private Sub CheckBox27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged
        If x(1, 14) >= 0 Then
            If CheckBox27.Checked Then
                mfixed(41) = 1
            Else
                mfixed(41) = 0
            End If
        Else
            CheckBox27.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' mfixed(42) is node 14's third flag (3*14), gated on x(1, 14) in the same way as CheckBox27.
    ''' </summary>
    Private Sub CheckBox83_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox83.CheckedChanged
        If x(1, 14) >= 0 Then
            If CheckBox83.Checked Then
                mfixed(42) = 1
            Else
                mfixed(42) = 0
            End If
        Else
            CheckBox83.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Sets x(1, 15), which defines node 15, but only once node 14 is defined. Val reads the
    ''' leading number and returns 0 for empty or non-numeric text, so clearing the box stores 0 and
    ''' defines the node rather than removing it.
    ''' </summary>
    Private Sub TextBox61_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61.TextChanged
        If x(1, 14) >= 0 Then
            If Val(TextBox61.Text) >= 0 Then
                x(1, 15) = Val(TextBox61.Text)
                ' The counter only grows on this path: entering node 15 while node is 20 leaves it
                ' at 20, while entering it while node is 14 raises it to 15.
                If node < 15 Then node = 15
                TextBox114.Text = node
            Else
                ' A negative entry removes node 15 only if node 16 is undefined; otherwise the
                ' stored value is written back, so no gap opens in the chain. Example: with x(1,
                ' 16) = 2 and "-3" typed, the box returns to the old x(1, 15), formatted through
                ' CSng.
                If x(1, 16) >= 0 Then
                    TextBox61.Text = CSng(x(1, 15))
                Else
                    ' Removing the last node drops the counter to 14. The Text assignment raises
                    ' TextChanged again before x(1, 15) is written; that call takes this same
                    ' branch and stores the same values, so the outcome is the same.
                    node = 14
                    TextBox61.Text = "-10"
                    TextBox114.Text = node
                    x(1, 15) = -10
                End If
            End If
        Else
            ' Without node 14 the box is pinned to "-10", and x(1, 15) is not touched.
            TextBox61.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' x(2, 15) can only be edited while node 15 is defined. Otherwise the stored value is written
    ''' back over the typed text, so the edit is discarded.
    ''' </summary>
    Private Sub TextBox60_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox60.TextChanged
        If x(1, 15) >= 0 Then
            x(2, 15) = Val(TextBox60.Text)
        Else
            TextBox60.Text = x(2, 15)
        End If
    End Sub

    ''' <summary>
    ''' force(43) is node 15's first force slot (3*15-2). The same rule applies: text typed while
    ''' the node is undefined is replaced by the stored number.
    ''' </summary>
    Private Sub TextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.TextChanged
        If x(1, 15) >= 0 Then
            force(43) = Val(TextBox59.Text)
        Else
            TextBox59.Text = force(43)
        End If

    End Sub

    ''' <summary>
    ''' force(44) is node 15's second force slot (3*15-1). Val turns an empty box into 0 here.
    ''' </summary>
    Private Sub TextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.TextChanged
        If x(1, 15) >= 0 Then
            force(44) = Val(TextBox58.Text)
        Else
            TextBox58.Text = force(44)
        End If

    End Sub

    ''' <summary>
    ''' mfixed(43) to mfixed(45) are node 15's three flags. Each check box is gated on x(1, 15), so
    ''' none can be ticked before the node exists.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        If x(1, 15) >= 0 Then
            If CheckBox30.Checked Then
                mfixed(43) = 1
            Else
                mfixed(43) = 0
            End If
        Else
            CheckBox30.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' mfixed(44), node 15's second flag (3*15-1).
    ''' </summary>
    Private Sub CheckBox29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox29.CheckedChanged
        If x(1, 15) >= 0 Then
            If CheckBox29.Checked Then
                mfixed(44) = 1
            Else
                mfixed(44) = 0
            End If
        Else
            CheckBox29.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' mfixed(45), node 15's third flag (3*15).
    ''' </summary>
    Private Sub CheckBox82_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox82.CheckedChanged
        If x(1, 15) >= 0 Then
            If CheckBox82.Checked Then
                mfixed(45) = 1
            Else
                mfixed(45) = 0
            End If
        Else
            CheckBox82.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Sets x(1, 16) once node 15 exists. Example: with node = 15, typing "4" stores 4 and raises
    ''' node to 16; typing "-1" afterwards, while x(1, 17) is still -10, resets x(1, 16) to -10 and
    ''' node to 15.
    ''' </summary>
    Private Sub TextBox65_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox65.TextChanged
        If x(1, 15) >= 0 Then
            If Val(TextBox65.Text) >= 0 Then
                x(1, 16) = Val(TextBox65.Text)
                If node < 16 Then node = 16
                TextBox114.Text = node
            Else
                ' Node 17 being defined blocks removal of node 16, and the previous value is
                ' restored instead.
                If x(1, 17) >= 0 Then
                    TextBox65.Text = CSng(x(1, 16))
                Else
                    node = 15
                    TextBox65.Text = "-10"
                    TextBox114.Text = node
                    x(1, 16) = -10
                End If
            End If
        Else
            ' Also runs when node 15 is removed, if this box is edited afterwards: the typed text
            ' is overwritten with "-10".
            TextBox65.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' x(2, 16) mirrors the stored value back whenever x(1, 16) is negative.
    ''' </summary>
    Private Sub TextBox64_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox64.TextChanged
        If x(1, 16) >= 0 Then
            x(2, 16) = Val(TextBox64.Text)
        Else
            TextBox64.Text = x(2, 16)
        End If
    End Sub

    ''' <summary>
    ''' force(46) = 3*16-2, node 16's first force slot.
    ''' </summary>
    Private Sub TextBox63_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63.TextChanged
        If x(1, 16) >= 0 Then
            force(46) = Val(TextBox63.Text)
        Else
            TextBox63.Text = force(46)
        End If

    End Sub

    ''' <summary>
    ''' force(47) = 3*16-1, node 16's second force slot.
    ''' </summary>
    Private Sub TextBox62_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox62.TextChanged
        If x(1, 16) >= 0 Then
            force(47) = Val(TextBox62.Text)
        Else
            TextBox62.Text = force(47)
        End If

    End Sub

    ''' <summary>
    ''' mfixed(46) to mfixed(48) belong to node 16; ticks are refused while x(1, 16) is negative.
    ''' </summary>
    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        If x(1, 16) >= 0 Then
            If CheckBox32.Checked Then
                mfixed(46) = 1
            Else
                mfixed(46) = 0
            End If
        Else
            CheckBox32.Checked = False
        End If

    End Sub

    Private Sub CheckBox31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        If x(1, 16) >= 0 Then
            If CheckBox31.Checked Then
                mfixed(47) = 1
            Else
                mfixed(47) = 0
            End If
        Else
            CheckBox31.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' mfixed(48) = 3*16, the last of node 16's flags.
    ''' </summary>
    Private Sub CheckBox81_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox81.CheckedChanged
        If x(1, 16) >= 0 Then
            If CheckBox81.Checked Then
                mfixed(48) = 1
            Else
                mfixed(48) = 0
            End If
        Else
            CheckBox81.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Sets x(1, 17) once node 16 is defined. Example: with node = 18, typing "5" stores 5 and
    ''' leaves node at 18, because the counter never goes down on this path.
    ''' </summary>
    Private Sub TextBox69_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox69.TextChanged
        If x(1, 16) >= 0 Then
            If Val(TextBox69.Text) >= 0 Then
                x(1, 17) = Val(TextBox69.Text)
                If node < 17 Then node = 17
                TextBox114.Text = node
            Else
                ' A negative entry removes node 17 only when x(1, 18) is negative, which keeps
                ' node equal to the highest defined node.
                If x(1, 18) >= 0 Then
                    TextBox69.Text = CSng(x(1, 17))
                Else
                    ' The counter drops to 16, one below the node being removed.
                    node = 16
                    TextBox69.Text = "-10"
                    TextBox114.Text = node
                    x(1, 17) = -10
                End If
            End If
        Else
            TextBox69.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' x(2, 17) is stored only while node 17 is defined; otherwise the old number is put back into
    ''' the box.
    ''' </summary>
    Private Sub TextBox68_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox68.TextChanged
        If x(1, 17) >= 0 Then
            x(2, 17) = Val(TextBox68.Text)
        Else
            TextBox68.Text = x(2, 17)
        End If
    End Sub

    ''' <summary>
    ''' force(49) = 3*17-2.
    ''' </summary>
    Private Sub TextBox67_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox67.TextChanged
        If x(1, 17) >= 0 Then
            force(49) = Val(TextBox67.Text)
        Else
            TextBox67.Text = force(49)
        End If

    End Sub

    ''' <summary>
    ''' force(50) = 3*17-1.
    ''' </summary>
    Private Sub TextBox66_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox66.TextChanged
        If x(1, 17) >= 0 Then
            force(50) = Val(TextBox66.Text)
        Else
            TextBox66.Text = force(50)
        End If

    End Sub

    ''' <summary>
    ''' mfixed(49), mfixed(50) and mfixed(51) are node 17's flags, written as 1 or 0 from the check
    ''' state.
    ''' </summary>
    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged
        If x(1, 17) >= 0 Then
            If CheckBox34.Checked Then
                mfixed(49) = 1
            Else
                mfixed(49) = 0
            End If
        Else
            CheckBox34.Checked = False
        End If

    End Sub

    Private Sub CheckBox33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.CheckedChanged
        If x(1, 17) >= 0 Then
            If CheckBox33.Checked Then
                mfixed(50) = 1
            Else
                mfixed(50) = 0
            End If
        Else
            CheckBox33.Checked = False
        End If

    End Sub

    Private Sub CheckBox80_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox80.CheckedChanged
        If x(1, 17) >= 0 Then
            If CheckBox80.Checked Then
                mfixed(51) = 1
            Else
                mfixed(51) = 0
            End If
        Else
            CheckBox80.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Sets x(1, 18) once node 17 exists; any value of 0 or more is accepted, including the 0 that
    ''' Val returns for text such as "abc".
    ''' </summary>
    Private Sub TextBox73_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox73.TextChanged
        If x(1, 17) >= 0 Then
            If Val(TextBox73.Text) >= 0 Then
                x(1, 18) = Val(TextBox73.Text)
                If node < 18 Then node = 18
                TextBox114.Text = node
            Else
                ' With node 19 defined, "-2" typed here is replaced by CSng(x(1, 18)), so the
                ' middle of the chain cannot be removed.
                If x(1, 19) >= 0 Then
                    TextBox73.Text = CSng(x(1, 18))
                Else
                    ' Only reached when node 18 is the last one, so the counter falls back to 17.
                    node = 17
                    TextBox73.Text = "-10"
                    TextBox114.Text = node
                    x(1, 18) = -10
                End If
            End If
        Else
            TextBox73.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' x(2, 18) follows the same gate on x(1, 18), the value set through TextBox73.
    ''' </summary>
    Private Sub TextBox72_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox72.TextChanged
        If x(1, 18) >= 0 Then
            x(2, 18) = Val(TextBox72.Text)
        Else
            TextBox72.Text = x(2, 18)
        End If
    End Sub

    ''' <summary>
    ''' force(52) = 3*18-2.
    ''' </summary>
    Private Sub TextBox71_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox71.TextChanged
        If x(1, 18) >= 0 Then
            force(52) = Val(TextBox71.Text)
        Else
            TextBox71.Text = force(52)
        End If
    End Sub

    ''' <summary>
    ''' force(53) = 3*18-1.
    ''' </summary>
    Private Sub TextBox70_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox70.TextChanged
        If x(1, 18) >= 0 Then
            force(53) = Val(TextBox70.Text)
        Else
            TextBox70.Text = force(53)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(52) to mfixed(54) are node 18's flags; a tick made before node 18 exists is undone at
    ''' once.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        If x(1, 18) >= 0 Then
            If CheckBox36.Checked Then
                mfixed(52) = 1
            Else
                mfixed(52) = 0
            End If
        Else
            CheckBox36.Checked = False
        End If

    End Sub

    Private Sub CheckBox35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox35.CheckedChanged
        If x(1, 18) >= 0 Then
            If CheckBox35.Checked Then
                mfixed(53) = 1
            Else
                mfixed(53) = 0
            End If
        Else
            CheckBox35.Checked = False
        End If

    End Sub

    Private Sub CheckBox79_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox79.CheckedChanged
        If x(1, 18) >= 0 Then
            If CheckBox79.Checked Then
                mfixed(54) = 1
            Else
                mfixed(54) = 0
            End If
        Else
            CheckBox79.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Sets x(1, 19) once node 18 is defined, and raises node to at least 19.
    ''' </summary>
    Private Sub TextBox77_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox77.TextChanged
        If x(1, 18) >= 0 Then
            If Val(TextBox77.Text) >= 0 Then
                x(1, 19) = Val(TextBox77.Text)
                If node < 19 Then node = 19
                TextBox114.Text = node
            Else
                ' Removal of node 19 depends on x(1, 20) being negative; otherwise the box snaps
                ' back to the stored value.
                If x(1, 20) >= 0 Then
                    TextBox77.Text = CSng(x(1, 19))
                Else
                    ' Example: node = 19 and x(1, 20) = -10; typing "-1" sets node to 18, shows
                    ' "-10" and stores -10 in x(1, 19).
                    node = 18
                    TextBox77.Text = "-10"
                    TextBox114.Text = node
                    x(1, 19) = -10
                End If
            End If
        Else
            TextBox77.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' x(2, 19) is editable only after TextBox77 has defined node 19.
    ''' </summary>
    Private Sub TextBox76_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox76.TextChanged
        If x(1, 19) >= 0 Then
            x(2, 19) = Val(TextBox76.Text)
        Else
            TextBox76.Text = x(2, 19)
        End If
    End Sub

    ''' <summary>
    ''' force(55) = 3*19-2.
    ''' </summary>
    Private Sub TextBox75_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox75.TextChanged
        If x(1, 19) >= 0 Then
            force(55) = Val(TextBox75.Text)
        Else
            TextBox75.Text = force(55)
        End If
    End Sub

    ''' <summary>
    ''' force(56) = 3*19-1.
    ''' </summary>
    Private Sub TextBox74_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox74.TextChanged
        If x(1, 19) >= 0 Then
            force(56) = Val(TextBox74.Text)
        Else
            TextBox74.Text = force(56)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(55) to mfixed(57) are node 19's flags, gated on x(1, 19).
    ''' </summary>
    Private Sub CheckBox38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox38.CheckedChanged
        If x(1, 19) >= 0 Then
            If CheckBox38.Checked Then
                mfixed(55) = 1
            Else
                mfixed(55) = 0
            End If
        Else
            CheckBox38.Checked = False
        End If

    End Sub

    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged
        If x(1, 19) >= 0 Then
            If CheckBox37.Checked Then
                mfixed(56) = 1
            Else
                mfixed(56) = 0
            End If
        Else
            CheckBox37.Checked = False
        End If

    End Sub

    Private Sub CheckBox78_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox78.CheckedChanged
        If x(1, 19) >= 0 Then
            If CheckBox78.Checked Then
                mfixed(57) = 1
            Else
                mfixed(57) = 0
            End If
        Else
            CheckBox78.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Sets x(1, 20) once node 19 is defined; the counter rises to at least 20.
    ''' </summary>
    Private Sub TextBox81_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox81.TextChanged
        If x(1, 19) >= 0 Then
            If Val(TextBox81.Text) >= 0 Then
                x(1, 20) = Val(TextBox81.Text)
                If node < 20 Then node = 20
                TextBox114.Text = node
            Else
                ' If node 21 is defined, a negative entry here restores the stored value and
                ' changes nothing.
                If x(1, 21) >= 0 Then
                    TextBox81.Text = CSng(x(1, 20))
                Else
                    ' Node 20 was the last node, so the counter falls to 19 and x(1, 20) is marked
                    ' -10.
                    node = 19
                    TextBox81.Text = "-10"
                    TextBox114.Text = node
                    x(1, 20) = -10
                End If
            End If
        Else
            TextBox81.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' x(2, 20) reverts to its stored value while node 20 is undefined.
    ''' </summary>
    Private Sub TextBox80_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox80.TextChanged
        If x(1, 20) >= 0 Then
            x(2, 20) = Val(TextBox80.Text)
        Else
            TextBox80.Text = x(2, 20)
        End If
    End Sub

    ''' <summary>
    ''' force(58) = 3*20-2.
    ''' </summary>
    Private Sub TextBox79_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox79.TextChanged
        If x(1, 20) >= 0 Then
            force(58) = Val(TextBox79.Text)
        Else
            TextBox79.Text = force(58)
        End If
    End Sub

    ''' <summary>
    ''' force(59) = 3*20-1.
    ''' </summary>
    Private Sub TextBox78_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox78.TextChanged
        If x(1, 20) >= 0 Then
            force(59) = Val(TextBox78.Text)
        Else
            TextBox78.Text = force(59)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(58) to mfixed(60) are node 20's flags.
    ''' </summary>
    Private Sub CheckBox40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox40.CheckedChanged
        If x(1, 20) >= 0 Then
            If CheckBox40.Checked Then
                mfixed(58) = 1
            Else
                mfixed(58) = 0
            End If
        Else
            CheckBox40.Checked = False
        End If

    End Sub

    Private Sub CheckBox39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox39.CheckedChanged
        If x(1, 20) >= 0 Then
            If CheckBox39.Checked Then
                mfixed(59) = 1
            Else
                mfixed(59) = 0
            End If
        Else
            CheckBox39.Checked = False
        End If

    End Sub

    Private Sub CheckBox77_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox77.CheckedChanged
        If x(1, 20) >= 0 Then
            If CheckBox77.Checked Then
                mfixed(60) = 1
            Else
                mfixed(60) = 0
            End If
        Else
            CheckBox77.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Sets x(1, 21) once node 20 exists. Example: typing "7" with node = 20 stores 7 and shows 21
    ''' in TextBox114.
    ''' </summary>
    Private Sub TextBox85_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox85.TextChanged
        If x(1, 20) >= 0 Then
            If Val(TextBox85.Text) >= 0 Then
                x(1, 21) = Val(TextBox85.Text)
                If node < 21 Then node = 21
                TextBox114.Text = node
            Else
                ' Node 22 being defined keeps node 21 in place, and its old value is written back.
                If x(1, 22) >= 0 Then
                    TextBox85.Text = CSng(x(1, 21))
                Else
                    ' The counter drops to 20 only when node 21 is the last defined node.
                    node = 20
                    TextBox85.Text = "-10"
                    TextBox114.Text = node
                    x(1, 21) = -10
                End If
            End If
        Else
            TextBox85.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' x(2, 21) is gated on x(1, 21), so edits made before node 21 exists are overwritten.
    ''' </summary>
    Private Sub TextBox84_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox84.TextChanged
        If x(1, 21) >= 0 Then
            x(2, 21) = Val(TextBox84.Text)
        Else
            TextBox84.Text = x(2, 21)
        End If
    End Sub

    ''' <summary>
    ''' force(61) = 3*21-2.
    ''' </summary>
    Private Sub TextBox83_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox83.TextChanged
        If x(1, 21) >= 0 Then
            force(61) = Val(TextBox83.Text)
        Else
            TextBox83.Text = force(61)
        End If
    End Sub

    ''' <summary>
    ''' force(62) = 3*21-1.
    ''' </summary>
    Private Sub TextBox82_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox82.TextChanged
        If x(1, 21) >= 0 Then
            force(62) = Val(TextBox82.Text)
        Else
            TextBox82.Text = force(62)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(61) to mfixed(63) are node 21's flags.
    ''' </summary>
    Private Sub CheckBox42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox42.CheckedChanged
        If x(1, 21) >= 0 Then
            If CheckBox42.Checked Then
                mfixed(61) = 1
            Else
                mfixed(61) = 0
            End If
        Else
            CheckBox42.Checked = False
        End If

    End Sub

    Private Sub CheckBox41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox41.CheckedChanged
        If x(1, 21) >= 0 Then
            If CheckBox41.Checked Then
                mfixed(62) = 1
            Else
                mfixed(62) = 0
            End If
        Else
            CheckBox41.Checked = False
        End If

    End Sub

    Private Sub CheckBox76_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox76.CheckedChanged
        If x(1, 21) >= 0 Then
            If CheckBox76.Checked Then
                mfixed(63) = 1
            Else
                mfixed(63) = 0
            End If
        Else
            CheckBox76.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Sets x(1, 22) once node 21 is defined, and raises node to at least 22.
    ''' </summary>
    Private Sub TextBox89_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox89.TextChanged
        If x(1, 21) >= 0 Then
            If Val(TextBox89.Text) >= 0 Then
                x(1, 22) = Val(TextBox89.Text)
                If node < 22 Then node = 22
                TextBox114.Text = node
            Else
                ' A negative entry while node 23 is defined restores the stored x(1, 22).
                If x(1, 23) >= 0 Then
                    TextBox89.Text = CSng(x(1, 22))
                Else
                    ' Removing node 22 as the last node sets the counter to 21.
                    node = 21
                    TextBox89.Text = "-10"
                    TextBox114.Text = node
                    x(1, 22) = -10
                End If
            End If
        Else
            TextBox89.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' x(2, 22) is stored only while node 22 is defined.
    ''' </summary>
    Private Sub TextBox88_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox88.TextChanged
        If x(1, 22) >= 0 Then
            x(2, 22) = Val(TextBox88.Text)
        Else
            TextBox88.Text = x(2, 22)
        End If
    End Sub

    ''' <summary>
    ''' force(64) = 3*22-2.
    ''' </summary>
    Private Sub TextBox87_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox87.TextChanged
        If x(1, 22) >= 0 Then
            force(64) = Val(TextBox87.Text)
        Else
            TextBox87.Text = force(64)
        End If
    End Sub

    ''' <summary>
    ''' force(65) = 3*22-1.
    ''' </summary>
    Private Sub TextBox86_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox86.TextChanged
        If x(1, 22) >= 0 Then
            force(65) = Val(TextBox86.Text)
        Else
            TextBox86.Text = force(65)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(64) to mfixed(66) are node 22's flags.
    ''' </summary>
    Private Sub CheckBox44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox44.CheckedChanged
        If x(1, 22) >= 0 Then
            If CheckBox44.Checked Then
                mfixed(64) = 1
            Else
                mfixed(64) = 0
            End If
        Else
            CheckBox44.Checked = False
        End If

    End Sub

    Private Sub CheckBox43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox43.CheckedChanged
        If x(1, 22) >= 0 Then
            If CheckBox43.Checked Then
                mfixed(65) = 1
            Else
                mfixed(65) = 0
            End If
        Else
            CheckBox43.Checked = False
        End If

    End Sub

    Private Sub CheckBox75_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox75.CheckedChanged
        If x(1, 22) >= 0 Then
            If CheckBox75.Checked Then
                mfixed(66) = 1
            Else
                mfixed(66) = 0
            End If
        Else
            CheckBox75.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Sets x(1, 23) once node 22 is defined. Example: typing "0" defines node 23 with value 0,
    ''' since only negative values are refused.
    ''' </summary>
    Private Sub TextBox93_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox93.TextChanged
        If x(1, 22) >= 0 Then
            If Val(TextBox93.Text) >= 0 Then
                x(1, 23) = Val(TextBox93.Text)
                If node < 23 Then node = 23
                TextBox114.Text = node
            Else
                ' Node 24 being defined blocks removal, and the box shows the stored value again.
                If x(1, 24) >= 0 Then
                    TextBox93.Text = CSng(x(1, 23))
                Else
                    ' Node 23 was last, so the counter falls to 22.
                    node = 22
                    TextBox93.Text = "-10"
                    TextBox114.Text = node
                    x(1, 23) = -10
                End If
            End If
        Else
            TextBox93.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' x(2, 23) is written from the box only while x(1, 23) is zero or more.
    ''' </summary>
    Private Sub TextBox92_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox92.TextChanged
        If x(1, 23) >= 0 Then
            x(2, 23) = Val(TextBox92.Text)
        Else
            TextBox92.Text = x(2, 23)
        End If
    End Sub

    ''' <summary>
    ''' force(67) = 3*23-2.
    ''' </summary>
    Private Sub TextBox91_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox91.TextChanged
        If x(1, 23) >= 0 Then
            force(67) = Val(TextBox91.Text)
        Else
            TextBox91.Text = force(67)
        End If
    End Sub

    ''' <summary>
    ''' force(68) = 3*23-1.
    ''' </summary>
    Private Sub TextBox90_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox90.TextChanged
        If x(1, 23) >= 0 Then
            force(68) = Val(TextBox90.Text)
        Else
            TextBox90.Text = force(68)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(67) to mfixed(69) are node 23's flags.
    ''' </summary>
    Private Sub CheckBox46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox46.CheckedChanged
        If x(1, 23) >= 0 Then
            If CheckBox46.Checked Then
                mfixed(67) = 1
            Else
                mfixed(67) = 0
            End If
        Else
            CheckBox46.Checked = False
        End If

    End Sub

    Private Sub CheckBox45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox45.CheckedChanged
        If x(1, 23) >= 0 Then
            If CheckBox45.Checked Then
                mfixed(68) = 1
            Else
                mfixed(68) = 0
            End If
        Else
            CheckBox45.Checked = False
        End If

    End Sub

    Private Sub CheckBox74_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox74.CheckedChanged
        If x(1, 23) >= 0 Then
            If CheckBox74.Checked Then
                mfixed(69) = 1
            Else
                mfixed(69) = 0
            End If
        Else
            CheckBox74.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Sets x(1, 24) once node 23 is defined, raising node to at least 24.
    ''' </summary>
    Private Sub TextBox97_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox97.TextChanged
        If x(1, 23) >= 0 Then
            If Val(TextBox97.Text) >= 0 Then
                x(1, 24) = Val(TextBox97.Text)
                If node < 24 Then node = 24
                TextBox114.Text = node
            Else
                ' Removal of node 24 depends on x(1, 25) being negative; otherwise the stored x(1,
                ' 24) is written back.
                If x(1, 25) >= 0 Then
                    TextBox97.Text = CSng(x(1, 24))
                Else
                    ' The counter drops to 23 when node 24 is removed as the last node.
                    node = 23
                    TextBox97.Text = "-10"
                    TextBox114.Text = node
                    x(1, 24) = -10
                End If
            End If
        Else
            TextBox97.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' x(2, 24) is gated on x(1, 24) in the same way as the earlier nodes.
    ''' </summary>
    Private Sub TextBox96_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox96.TextChanged
        If x(1, 24) >= 0 Then
            x(2, 24) = Val(TextBox96.Text)
        Else
            TextBox96.Text = x(2, 24)
        End If
    End Sub

    ''' <summary>
    ''' force(70) = 3*24-2, node 24's first force slot.
    ''' </summary>
    Private Sub TextBox95_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox95.TextChanged
        If x(1, 24) >= 0 Then
            force(70) = Val(TextBox95.Text)
        Else
            TextBox95.Text = force(70)
        End If
    End Sub

    ''' <summary>
    ''' force(71) = 3*24-1, node 24's second force slot.
    ''' </summary>
    Private Sub TextBox94_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox94.TextChanged
        If x(1, 24) >= 0 Then
            force(71) = Val(TextBox94.Text)
        Else
            TextBox94.Text = force(71)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(70) = 3*24-2 is node 24's first flag; the box is forced unchecked while x(1, 24) is
    ''' negative.
    ''' </summary>
    Private Sub CheckBox48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox48.CheckedChanged
        If x(1, 24) >= 0 Then
            If CheckBox48.Checked Then
                mfixed(70) = 1
            Else
                mfixed(70) = 0
            End If
        Else
            CheckBox48.Checked = False
        End If

    End Sub

End Class
