''' <summary>
''' Checks Form1's node rows, filled by TypeNode. It checks that nodes are added and removed only at
''' the end, and that coordinates, loads and restraints reach the arrays x, force and mfixed. Node n
''' owns degrees 3n − 2 to 3n, so its theta restraint sits at index 3n.
''' </summary>
Public Class NodeTests

    <Fact>
    Public Sub NodesAreAddedAndRemovedInOrder()
        Dim main As Form1 = Fresh()
        ' TextBox13 is node 3's X box (4 × 3 + 1). With only node 1 present, the entry is reset to
        ' -10.
        main.TextBox13.Text = "8"
        Assert.Equal("-10", main.TextBox13.Text)
        TypeNode(main, 2, "4", "1", "5", "6", "xzt")
        Assert.Equal("2", main.TextBox114.Text)
        Assert.Equal({4.0, 1.0}, {x(1, 2), x(2, 2)})
        ' Node 2 owns degrees 4, 5 and 6, so its loads land in force(4) and force(5).
        Assert.Equal({5.0, 6.0}, {force(4), force(5)})
        Assert.Equal({1, 1, 1}, {mfixed(4), mfixed(5), mfixed(6)})
        TypeNode(main, 3, "8", "0")
        Assert.Equal(3, node)

        ' Node 2 stays while node 3 is there; then the last node goes first.
        main.TextBox9.Text = "-1"
        Assert.Equal("4", main.TextBox9.Text)
        main.TextBox13.Text = "-1"
        main.TextBox9.Text = "-1"
        Assert.Equal("1", main.TextBox114.Text)
        Assert.Equal(-10.0, x(1, 2))
        ' TextBox8 is node 2's Z box (4 × 2). Edited after removal, it returns to the 1 typed
        ' earlier.
        main.TextBox8.Text = "7"
        Assert.Equal("1", main.TextBox8.Text)
    End Sub

    ' The rotation boxes of node 1 and of nodes 13-28 restrain their own degrees.
    <Fact>
    Public Sub RotationBoxesRestrainTheirNodes()
        Dim main As Form1 = Fresh()
        ' CheckBox68 is node 1's theta box (69 − 1), degree 3.
        main.CheckBox68.Checked = True
        Assert.Equal(1, mfixed(3))
        ' Node 13 must exist first. Its theta box is CheckBox84 (97 − 13), its degree 39 = 3 × 13.
        For n As Integer = 2 To 13
            TypeNode(main, n, CStr(n), "0")
        Next
        main.CheckBox84.Checked = True
        Assert.Equal(1, mfixed(39))
        main.CheckBox84.Checked = False
        Assert.Equal(0, mfixed(39))
    End Sub

End Class
