' Keeps per-row arrays for rows 23 to 32 in step with the form's text boxes, with one TextChanged
' handler per box. Each row has a box for nbar(1, row), one for nbar(2, row), and boxes for Re,
' Area, SecI and gdist. Every box of a row accepts input only while nbar(1, row) is positive;
' otherwise it writes the stored array value back, so an inactive row cannot be edited. The
' nbar(1, row) box is itself gated on the previous row being active, so rows are opened one after
' another and only the last active row can be switched off. The shared counter nel follows the
' highest active row and is copied to TextBox256 after each change to that chain.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Val reads only the leading number of the text, so empty or non-numeric input stores 0 and
    ''' "7x" stores 7. The stored value then goes to nodewarning with the flag "0", while the
    ''' nbar(1, …) boxes pass "1".
    ''' </summary>
    Private Sub TextBox114_TextChanged(sender As Object, e As EventArgs) Handles TextBox114.TextChanged
        If nbar(1, 23) > 0 Then
            nbar(2, 23) = Val(TextBox114.Text)
            nodewarning(nbar(2, 23), TextBox114, "0")
        Else
            ' While row 23 is inactive, the typed text is overwritten with the stored value. That
            ' assignment raises this handler again, which takes the same branch and writes the
            ' same text, so the revert settles after one extra pass.
            TextBox114.Text = nbar(2, 23)
        End If
    End Sub

    ''' <summary>
    ''' Re(23) is written only while row 23 is active; otherwise any edit is replaced by Re(23), so
    ''' the box behaves as read-only.
    ''' </summary>
    Private Sub TextBox113_TextChanged(sender As Object, e As EventArgs) Handles TextBox113.TextChanged
        If nbar(1, 23) > 0 Then
            Re(23) = Val(TextBox113.Text)
        Else
            TextBox113.Text = Re(23)
        End If
    End Sub

    ''' <summary>
    ''' Area(23) follows the same gate. Because Val turns unparsable text into 0, clearing this box
    ''' on an active row stores 0 rather than keeping the old value.
    ''' </summary>
    Private Sub TextBox112_TextChanged(sender As Object, e As EventArgs) Handles TextBox112.TextChanged
        If nbar(1, 23) > 0 Then
            Area(23) = Val(TextBox112.Text)
        Else
            TextBox112.Text = Area(23)
        End If
    End Sub

    ''' <summary>
    ''' A value typed into this box while row 23 is inactive is lost, because the box is reset
    ''' before SecI(23) is ever written.
    ''' </summary>
    Private Sub TextBox111_TextChanged(sender As Object, e As EventArgs) Handles TextBox111.TextChanged
        If nbar(1, 23) > 0 Then
            SecI(23) = Val(TextBox111.Text)
        Else
            TextBox111.Text = SecI(23)
        End If
    End Sub

    ''' <summary>
    ''' gdist(23) is the last per-row value of row 23; the next handler controls whether row 24
    ''' exists.
    ''' </summary>
    Private Sub TextBox279_TextChanged(sender As Object, e As EventArgs) Handles TextBox279.TextChanged
        If nbar(1, 23) > 0 Then
            gdist(23) = Val(TextBox279.Text)
        Else
            TextBox279.Text = gdist(23)
        End If
    End Sub

    ''' <summary>
    ''' Writes nbar(1, 24), which activates row 24, and can do so only while row 23 is active, so
    ''' rows are filled strictly in order.
    ''' </summary>
    Private Sub TextBox120_TextChanged(sender As Object, e As EventArgs) Handles TextBox120.TextChanged
        If nbar(1, 23) > 0 Then
            ' A positive value activates or renumbers row 24. nel is only ever raised here, so
            ' editing row 24 while rows up to 27 are active leaves nel at 27.
            If Val(TextBox120.Text) > 0 Then
                nbar(1, 24) = Val(TextBox120.Text)
                nodewarning(nbar(1, 24), TextBox120, "1")
                If nel < 24 Then nel = 24
                TextBox256.Text = nel
            Else
                ' Zero, a negative number or unparsable text asks to remove row 24, which is
                ' refused while row 25 is still active. The box gets its stored value back through
                ' CSng, and that rewrite passes through the positive branch again with the same
                ' value.
                If nbar(1, 25) > 0 Then
                    TextBox120.Text = CSng(nbar(1, 24))
                Else
                    ' Row 24 must be the last active row here, so nel is set to 23 outright rather
                    ' than decremented. For example, with rows up to 24 active, clearing this box
                    ' gives nel = 23 and nbar(1, 24) = -1.
                    nel = 23
                    ' The text is set to -1 before nbar(1, 24) is updated. The re-entered handler
                    ' reaches this same branch and writes identical text, and only after that is
                    ' the row marked inactive.
                    TextBox120.Text = "-1"
                    TextBox256.Text = nel
                    ' Storing -1 rather than 0 still fails the > 0 test, so every other row 24
                    ' handler starts reverting edits from this point.
                    nbar(1, 24) = -1
                End If
            End If
        Else
            ' While row 23 is inactive, this box is pinned to -1, so a row can never be opened
            ' past a gap.
            TextBox120.Text = "-1"
        End If
    End Sub

    Private Sub TextBox119_TextChanged(sender As Object, e As EventArgs) Handles TextBox119.TextChanged
        If nbar(1, 24) > 0 Then
            ' nbar(2, 24) accepts any parsed value, including zero or negatives; only the nbar(1,
            ' …) boxes treat non-positive input as removal.
            nbar(2, 24) = Val(TextBox119.Text)
            nodewarning(nbar(2, 24), TextBox119, "0")
        Else
            ' The removal branch above resets only nbar(1, 24), so this box may show a value left
            ' from when row 24 was last active.
            TextBox119.Text = nbar(2, 24)
        End If
    End Sub

    Private Sub TextBox118_TextChanged(sender As Object, e As EventArgs) Handles TextBox118.TextChanged
        If nbar(1, 24) > 0 Then
            ' Re(24) is stored as typed once row 24 is active; it is not range-checked here.
            Re(24) = Val(TextBox118.Text)

        Else
            TextBox118.Text = Re(24)
        End If
    End Sub

    Private Sub TextBox117_TextChanged(sender As Object, e As EventArgs) Handles TextBox117.TextChanged
        If nbar(1, 24) > 0 Then
            ' Area(24) is written only while row 24 is active, otherwise the stored Area(24) is
            ' written back.
            Area(24) = Val(TextBox117.Text)
        Else
            TextBox117.Text = Area(24)
        End If
    End Sub

    Private Sub TextBox116_TextChanged(sender As Object, e As EventArgs) Handles TextBox116.TextChanged
        If nbar(1, 24) > 0 Then
            ' SecI(24) follows the same gate as the other row 24 boxes.
            SecI(24) = Val(TextBox116.Text)
        Else
            TextBox116.Text = SecI(24)
        End If
    End Sub

    Private Sub TextBox280_TextChanged(sender As Object, e As EventArgs) Handles TextBox280.TextChanged
        If nbar(1, 24) > 0 Then
            ' gdist(24) is written only while nbar(1, 24) is positive.
            gdist(24) = Val(TextBox280.Text)

        Else
            TextBox280.Text = gdist(24)
        End If
    End Sub

    ''' <summary>
    ''' Opens row 25 on the same pattern as the row 24 box: it is chained to row 24 and blocked from
    ''' removal while row 26 is active.
    ''' </summary>
    Private Sub TextBox125_TextChanged(sender As Object, e As EventArgs) Handles TextBox125.TextChanged
        If nbar(1, 24) > 0 Then
            If Val(TextBox125.Text) > 0 Then
                nbar(1, 25) = Val(TextBox125.Text)
                nodewarning(nbar(1, 25), TextBox125, "1")
                If nel < 25 Then nel = 25
                TextBox256.Text = nel
            Else
                If nbar(1, 26) > 0 Then
                    TextBox125.Text = CSng(nbar(1, 25))
                Else
                    ' Example: rows up to 25 are active, nel = 25 and nbar(1, 26) = -1. Typing 0
                    ' here sets nel = 24 and nbar(1, 25) = -1, after which the row 25 boxes revert
                    ' any edits.
                    nel = 24
                    TextBox125.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 25) = -1
                End If
            End If
        Else
            TextBox125.Text = "-1"
        End If
    End Sub

    Private Sub TextBox124_TextChanged(sender As Object, e As EventArgs) Handles TextBox124.TextChanged
        If nbar(1, 25) > 0 Then
            ' Any change to nbar(2, 25) goes through nodewarning with the "0" flag; its result is
            ' not checked here.
            nbar(2, 25) = Val(TextBox124.Text)
            nodewarning(nbar(2, 25), TextBox124, "0")
        Else
            TextBox124.Text = nbar(2, 25)
        End If
    End Sub

    Private Sub TextBox123_TextChanged(sender As Object, e As EventArgs) Handles TextBox123.TextChanged
        If nbar(1, 25) > 0 Then
            Re(25) = Val(TextBox123.Text)
        Else
            ' Re(25) is shown unchanged while row 25 is inactive.
            TextBox123.Text = Re(25)
        End If
    End Sub

    Private Sub TextBox122_TextChanged(sender As Object, e As EventArgs) Handles TextBox122.TextChanged
        If nbar(1, 25) > 0 Then
            Area(25) = Val(TextBox122.Text)
        Else
            TextBox122.Text = Area(25)
        End If
    End Sub

    Private Sub TextBox121_TextChanged(sender As Object, e As EventArgs) Handles TextBox121.TextChanged
        If nbar(1, 25) > 0 Then
            SecI(25) = Val(TextBox121.Text)
        Else
            TextBox121.Text = SecI(25)
        End If
    End Sub

    Private Sub TextBox281_TextChanged(sender As Object, e As EventArgs) Handles TextBox281.TextChanged
        If nbar(1, 25) > 0 Then
            ' gdist(25) is written only while nbar(1, 25) is positive.
            gdist(25) = Val(TextBox281.Text)

        Else
            TextBox281.Text = gdist(25)
        End If
    End Sub

    ''' <summary>
    ''' Opens row 26 only while row 25 is active; a positive value such as 14 stores nbar(1, 26) =
    ''' 14 and raises nel to at least 26.
    ''' </summary>
    Private Sub TextBox130_TextChanged(sender As Object, e As EventArgs) Handles TextBox130.TextChanged
        If nbar(1, 25) > 0 Then
            If Val(TextBox130.Text) > 0 Then
                nbar(1, 26) = Val(TextBox130.Text)
                nodewarning(nbar(1, 26), TextBox130, "1")
                If nel < 26 Then nel = 26
                TextBox256.Text = nel
            Else
                ' Removal is refused while row 27 exists, which keeps the active rows contiguous
                ' with no inactive row between active ones.
                If nbar(1, 27) > 0 Then
                    TextBox130.Text = CSng(nbar(1, 26))
                Else
                    ' With row 26 the last active row, nel falls to 25 and nbar(1, 26) becomes -1.
                    nel = 25
                    TextBox130.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 26) = -1
                End If
            End If
        Else
            TextBox130.Text = "-1"
        End If
    End Sub

    Private Sub TextBox129_TextChanged(sender As Object, e As EventArgs) Handles TextBox129.TextChanged
        If nbar(1, 26) > 0 Then
            ' nbar(2, 26) is editable only after row 26 has been opened through the box above.
            nbar(2, 26) = Val(TextBox129.Text)
            nodewarning(nbar(2, 26), TextBox129, "0")
        Else
            TextBox129.Text = nbar(2, 26)
        End If
    End Sub

    Private Sub TextBox128_TextChanged(sender As Object, e As EventArgs) Handles TextBox128.TextChanged
        If nbar(1, 26) > 0 Then
            Re(26) = Val(TextBox128.Text)
        Else
            TextBox128.Text = Re(26)
        End If
    End Sub

    Private Sub TextBox127_TextChanged(sender As Object, e As EventArgs) Handles TextBox127.TextChanged
        If nbar(1, 26) > 0 Then
            Area(26) = Val(TextBox127.Text)
        Else
            TextBox127.Text = Area(26)
        End If
    End Sub

    Private Sub TextBox126_TextChanged(sender As Object, e As EventArgs) Handles TextBox126.TextChanged
        If nbar(1, 26) > 0 Then
            SecI(26) = Val(TextBox126.Text)
        Else
            TextBox126.Text = SecI(26)
        End If
    End Sub

    Private Sub TextBox282_TextChanged(sender As Object, e As EventArgs) Handles TextBox282.TextChanged
        If nbar(1, 26) > 0 Then
            gdist(26) = Val(TextBox282.Text)
        Else
            TextBox282.Text = gdist(26)
        End If
    End Sub

    ''' <summary>
    ''' Chains row 27 to row 26; nel is raised to 27 only if it was lower, so renumbering row 27
    ''' with later rows active leaves nel unchanged.
    ''' </summary>
    Private Sub TextBox135_TextChanged(sender As Object, e As EventArgs) Handles TextBox135.TextChanged
        If nbar(1, 26) > 0 Then
            If Val(TextBox135.Text) > 0 Then
                nbar(1, 27) = Val(TextBox135.Text)
                nodewarning(nbar(1, 27), TextBox135, "1")
                If nel < 27 Then nel = 27
                TextBox256.Text = nel
            Else
                ' While row 28 is active, a non-positive entry here is replaced by the stored
                ' nbar(1, 27).
                If nbar(1, 28) > 0 Then
                    TextBox135.Text = CSng(nbar(1, 27))
                Else
                    ' Reached only when row 27 is the highest active row, so nel becomes 26.
                    nel = 26
                    TextBox135.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 27) = -1
                End If
            End If
        Else
            TextBox135.Text = "-1"
        End If
    End Sub

    Private Sub TextBox134_TextChanged(sender As Object, e As EventArgs) Handles TextBox134.TextChanged
        If nbar(1, 27) > 0 Then
            ' As in every row, nbar(2, 27) is passed to nodewarning immediately after it is
            ' stored.
            nbar(2, 27) = Val(TextBox134.Text)
            nodewarning(nbar(2, 27), TextBox134, "0")
        Else
            TextBox134.Text = nbar(2, 27)
        End If
    End Sub

    Private Sub TextBox133_TextChanged(sender As Object, e As EventArgs) Handles TextBox133.TextChanged
        If nbar(1, 27) > 0 Then
            Re(27) = Val(TextBox133.Text)
        Else
            TextBox133.Text = Re(27)
        End If
    End Sub

    Private Sub TextBox132_TextChanged(sender As Object, e As EventArgs) Handles TextBox132.TextChanged
        If nbar(1, 27) > 0 Then
            Area(27) = Val(TextBox132.Text)
        Else
            TextBox132.Text = Area(27)
        End If
    End Sub

    Private Sub TextBox131_TextChanged(sender As Object, e As EventArgs) Handles TextBox131.TextChanged
        If nbar(1, 27) > 0 Then
            SecI(27) = Val(TextBox131.Text)
        Else
            TextBox131.Text = SecI(27)
        End If
    End Sub

    Private Sub TextBox283_TextChanged(sender As Object, e As EventArgs) Handles TextBox283.TextChanged
        If nbar(1, 27) > 0 Then
            gdist(27) = Val(TextBox283.Text)
        Else
            TextBox283.Text = gdist(27)
        End If
    End Sub

    ''' <summary>
    ''' Chains row 28 to row 27 on the same pattern as the earlier row boxes.
    ''' </summary>
    Private Sub TextBox140_TextChanged(sender As Object, e As EventArgs) Handles TextBox140.TextChanged
        If nbar(1, 27) > 0 Then
            If Val(TextBox140.Text) > 0 Then
                nbar(1, 28) = Val(TextBox140.Text)
                nodewarning(nbar(1, 28), TextBox140, "1")
                If nel < 28 Then nel = 28
                TextBox256.Text = nel
            Else
                If nbar(1, 29) > 0 Then
                    TextBox140.Text = CSng(nbar(1, 28))
                Else
                    ' Example: with nel = 28 and nbar(1, 29) = -1, entering -5 sets nel = 27 and
                    ' marks row 28 with -1.
                    nel = 27
                    TextBox140.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 28) = -1
                End If
            End If
        Else
            TextBox140.Text = "-1"
        End If
    End Sub

    Private Sub TextBox139_TextChanged(sender As Object, e As EventArgs) Handles TextBox139.TextChanged
        If nbar(1, 28) > 0 Then
            nbar(2, 28) = Val(TextBox139.Text)
            nodewarning(nbar(2, 28), TextBox139, "0")
        Else
            TextBox139.Text = nbar(2, 28)
        End If
    End Sub

    Private Sub TextBox138_TextChanged(sender As Object, e As EventArgs) Handles TextBox138.TextChanged
        If nbar(1, 28) > 0 Then
            Re(28) = Val(TextBox138.Text)
        Else
            TextBox138.Text = Re(28)
        End If
    End Sub

    Private Sub TextBox137_TextChanged(sender As Object, e As EventArgs) Handles TextBox137.TextChanged
        If nbar(1, 28) > 0 Then
            Area(28) = Val(TextBox137.Text)
        Else
            TextBox137.Text = Area(28)
        End If
    End Sub

    Private Sub TextBox136_TextChanged(sender As Object, e As EventArgs) Handles TextBox136.TextChanged
        If nbar(1, 28) > 0 Then
            SecI(28) = Val(TextBox136.Text)
        Else
            TextBox136.Text = SecI(28)
        End If
    End Sub

    Private Sub TextBox284_TextChanged(sender As Object, e As EventArgs) Handles TextBox284.TextChanged
        If nbar(1, 28) > 0 Then
            gdist(28) = Val(TextBox284.Text)
        Else
            TextBox284.Text = gdist(28)
        End If
    End Sub

    ''' <summary>
    ''' Opens row 29 only while nbar(1, 28) is positive; otherwise the box is forced back to -1.
    ''' </summary>
    Private Sub TextBox145_TextChanged(sender As Object, e As EventArgs) Handles TextBox145.TextChanged
        If nbar(1, 28) > 0 Then
            If Val(TextBox145.Text) > 0 Then
                nbar(1, 29) = Val(TextBox145.Text)
                nodewarning(nbar(1, 29), TextBox145, "1")
                If nel < 29 Then nel = 29
                TextBox256.Text = nel
            Else
                If nbar(1, 30) > 0 Then
                    TextBox145.Text = CSng(nbar(1, 29))
                Else
                    ' Removing row 29 as the last active row sets nel to 28.
                    nel = 28
                    TextBox145.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 29) = -1
                End If
            End If
        Else
            TextBox145.Text = "-1"
        End If
    End Sub

    Private Sub TextBox144_TextChanged(sender As Object, e As EventArgs) Handles TextBox144.TextChanged
        If nbar(1, 29) > 0 Then
            nbar(2, 29) = Val(TextBox144.Text)
            nodewarning(nbar(2, 29), TextBox144, "0")
        Else
            TextBox144.Text = nbar(2, 29)
        End If
    End Sub

    Private Sub TextBox143_TextChanged(sender As Object, e As EventArgs) Handles TextBox143.TextChanged
        If nbar(1, 29) > 0 Then
            Re(29) = Val(TextBox143.Text)
        Else
            TextBox143.Text = Re(29)
        End If
    End Sub

    Private Sub TextBox142_TextChanged(sender As Object, e As EventArgs) Handles TextBox142.TextChanged
        If nbar(1, 29) > 0 Then
            Area(29) = Val(TextBox142.Text)
        Else
            TextBox142.Text = Area(29)
        End If
    End Sub

    Private Sub TextBox141_TextChanged(sender As Object, e As EventArgs) Handles TextBox141.TextChanged
        If nbar(1, 29) > 0 Then
            SecI(29) = Val(TextBox141.Text)
        Else
            TextBox141.Text = SecI(29)
        End If
    End Sub

    Private Sub TextBox285_TextChanged(sender As Object, e As EventArgs) Handles TextBox285.TextChanged
        If nbar(1, 29) > 0 Then
            gdist(29) = Val(TextBox285.Text)
        Else
            TextBox285.Text = gdist(29)
        End If
    End Sub

    ''' <summary>
    ''' Chains row 30 to row 29; a positive entry also refreshes TextBox256 with nel.
    ''' </summary>
    Private Sub TextBox150_TextChanged(sender As Object, e As EventArgs) Handles TextBox150.TextChanged
        If nbar(1, 29) > 0 Then
            If Val(TextBox150.Text) > 0 Then
                nbar(1, 30) = Val(TextBox150.Text)
                nodewarning(nbar(1, 30), TextBox150, "1")
                If nel < 30 Then nel = 30
                TextBox256.Text = nel
            Else
                ' While row 31 is active, row 30 cannot be removed and its stored value is written
                ' back.
                If nbar(1, 31) > 0 Then
                    TextBox150.Text = CSng(nbar(1, 30))
                Else
                    nel = 29
                    TextBox150.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 30) = -1
                End If
            End If
        Else
            TextBox150.Text = "-1"
        End If
    End Sub

    Private Sub TextBox149_TextChanged(sender As Object, e As EventArgs) Handles TextBox149.TextChanged
        If nbar(1, 30) > 0 Then
            nbar(2, 30) = Val(TextBox149.Text)
            nodewarning(nbar(2, 30), TextBox149, "0")
        Else
            TextBox149.Text = nbar(2, 30)
        End If
    End Sub

    Private Sub TextBox148_TextChanged(sender As Object, e As EventArgs) Handles TextBox148.TextChanged
        If nbar(1, 30) > 0 Then
            Re(30) = Val(TextBox148.Text)
        Else
            TextBox148.Text = Re(30)
        End If
    End Sub

    Private Sub TextBox147_TextChanged(sender As Object, e As EventArgs) Handles TextBox147.TextChanged
        If nbar(1, 30) > 0 Then
            Area(30) = Val(TextBox147.Text)
        Else
            TextBox147.Text = Area(30)
        End If
    End Sub

    Private Sub TextBox146_TextChanged(sender As Object, e As EventArgs) Handles TextBox146.TextChanged
        If nbar(1, 30) > 0 Then
            SecI(30) = Val(TextBox146.Text)
        Else
            TextBox146.Text = SecI(30)
        End If
    End Sub

    Private Sub TextBox286_TextChanged(sender As Object, e As EventArgs) Handles TextBox286.TextChanged
        If nbar(1, 30) > 0 Then
            gdist(30) = Val(TextBox286.Text)
        Else
            TextBox286.Text = gdist(30)
        End If
    End Sub

    ''' <summary>
    ''' Chains row 31 to row 30 on the same pattern as the earlier row boxes.
    ''' </summary>
    Private Sub TextBox155_TextChanged(sender As Object, e As EventArgs) Handles TextBox155.TextChanged
        If nbar(1, 30) > 0 Then
            If Val(TextBox155.Text) > 0 Then
                nbar(1, 31) = Val(TextBox155.Text)
                nodewarning(nbar(1, 31), TextBox155, "1")
                If nel < 31 Then nel = 31
                TextBox256.Text = nel
            Else
                ' The removal check looks one row ahead at nbar(1, 32).
                If nbar(1, 32) > 0 Then
                    TextBox155.Text = CSng(nbar(1, 31))
                Else
                    ' Removing row 31 as the last active row sets nel to 30.
                    nel = 30
                    TextBox155.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 31) = -1
                End If
            End If
        Else
            TextBox155.Text = "-1"
        End If
    End Sub

    Private Sub TextBox154_TextChanged(sender As Object, e As EventArgs) Handles TextBox154.TextChanged
        If nbar(1, 31) > 0 Then
            nbar(2, 31) = Val(TextBox154.Text)
            nodewarning(nbar(2, 31), TextBox154, "0")
        Else
            TextBox154.Text = nbar(2, 31)
        End If
    End Sub
    Private Sub TextBox153_TextChanged(sender As Object, e As EventArgs) Handles TextBox153.TextChanged
        If nbar(1, 31) > 0 Then
            Re(31) = Val(TextBox153.Text)
        Else
            TextBox153.Text = Re(31)
        End If
    End Sub
    Private Sub TextBox152_TextChanged(sender As Object, e As EventArgs) Handles TextBox152.TextChanged
        If nbar(1, 31) > 0 Then
            Area(31) = Val(TextBox152.Text)
        Else
            TextBox152.Text = Area(31)
        End If
    End Sub
    Private Sub TextBox151_TextChanged(sender As Object, e As EventArgs) Handles TextBox151.TextChanged
        If nbar(1, 31) > 0 Then
            SecI(31) = Val(TextBox151.Text)
        Else
            TextBox151.Text = SecI(31)
        End If
    End Sub
    Private Sub TextBox287_TextChanged(sender As Object, e As EventArgs) Handles TextBox287.TextChanged
        If nbar(1, 31) > 0 Then
            gdist(31) = Val(TextBox287.Text)
        Else
            TextBox287.Text = gdist(31)
        End If
    End Sub
    ''' <summary>
    ''' Chains row 32 to row 31; the removal check looks ahead to nbar(1, 33).
    ''' </summary>
    Private Sub TextBox160_TextChanged(sender As Object, e As EventArgs) Handles TextBox160.TextChanged
        If nbar(1, 31) > 0 Then
            If Val(TextBox160.Text) > 0 Then
                nbar(1, 32) = Val(TextBox160.Text)
                nodewarning(nbar(1, 32), TextBox160, "1")
                If nel < 32 Then nel = 32
                TextBox256.Text = nel
            Else
                If nbar(1, 33) > 0 Then
                    TextBox160.Text = CSng(nbar(1, 32))
                Else
                    ' Removing row 32 as the last active row sets nel to 31 and marks row 32 with
                    ' -1.
                    nel = 31
                    TextBox160.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 32) = -1
                End If
            End If
        Else
            TextBox160.Text = "-1"
        End If
    End Sub
    Private Sub TextBox159_TextChanged(sender As Object, e As EventArgs) Handles TextBox159.TextChanged
        If nbar(1, 32) > 0 Then
            ' nbar(2, 32) is stored and checked through nodewarning only while row 32 is active.
            nbar(2, 32) = Val(TextBox159.Text)
            nodewarning(nbar(2, 32), TextBox159, "0")
        Else
            TextBox159.Text = nbar(2, 32)
        End If
    End Sub

    ''' <summary>
    ''' Re(32) follows the same gate as the Re boxes of earlier rows, reverting edits while nbar(1,
    ''' 32) is not positive.
    ''' </summary>
    Private Sub TextBox158_TextChanged(sender As Object, e As EventArgs) Handles TextBox158.TextChanged
        If nbar(1, 32) > 0 Then
            Re(32) = Val(TextBox158.Text)
        Else
            TextBox158.Text = Re(32)
        End If
    End Sub


End Class
