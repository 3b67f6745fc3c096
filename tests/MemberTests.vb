''' <summary>
''' Checks Form3's member rows, driven through TypeMember and direct box edits on a freshly cleared
''' model, the way a user edits them. It checks that members are only added and removed at the end
''' of the list, and that typed values reach the module arrays nbar, Re and gdist. Each test starts
''' from Fresh() so that state left by other tests is cleared. The second test arms WhenModal before
''' the edit that opens the warning box.
''' </summary>
Public Class MemberTests

    <Fact>
    Public Sub MembersAreAddedAndRemovedInOrder()
        Dim main As Form1 = Fresh()
        Dim elements As Form3 = Frame_P.My.MyProject.Forms.Form3
        TypeNode(main, 2, "4", "0")
        TypeNode(main, 3, "8", "0")
        ' TextBox15 is member 3's start-node box (5 × 3). Typed before member 2 exists, it is
        ' reset to -1.
        elements.TextBox15.Text = "1"
        Assert.Equal("-1", elements.TextBox15.Text)
        TypeMember(1, "1", "2")
        TypeMember(2, "2", "3", load:="12", ratio:="2")
        TypeMember(3, "3", "1")
        ' TextBox256 shows the member count.
        Assert.Equal("3", elements.TextBox256.Text)
        ' nbar(1, m) and nbar(2, m) hold member m's start and end nodes; here those of member 2,
        ' which runs from 2 to 3.
        Assert.Equal({2, 3}, {nbar(1, 2), nbar(2, 2)})
        ' Re(2) and gdist(2) receive member 2's E/E0 ratio and its distributed load.
        Assert.Equal({2.0, 12.0}, {Re(2), gdist(2)})

        ' Member 2 stays while member 3 is there; then the last member goes first.
        elements.TextBox10.Text = "0"
        Assert.Equal("2", elements.TextBox10.Text)
        elements.TextBox15.Text = "0"
        elements.TextBox10.Text = "0"
        Assert.Equal("1", elements.TextBox256.Text)
        ' Once member 2 is removed, its start-node slot goes back to -1.
        Assert.Equal(-1, nbar(1, 2))
        ' TextBox8 is member 2's E/E0 box (5 × 2 − 2). An edit after removal falls back to the 2
        ' typed earlier.
        elements.TextBox8.Text = "5"
        Assert.Equal("2", elements.TextBox8.Text)
    End Sub

    <Fact>
    Public Sub NodeAboveTheCountIsWarnedAndUndone()
        Dim main As Form1 = Fresh()
        Dim caption As String = ""
        TypeNode(main, 2, "4", "0")
        ' The box opens modally inside the TextBox4 change below, so the handler must be armed
        ' first. The timer reads the caption and closes the box so the change can finish.
        WhenModal(Sub(box)
                      caption = box.Text
                      box.Close()
                  End Sub)
        ' TextBox4 is member 1's end node (5 × 1 − 1). Only nodes 1 and 2 exist, so 3 is out of
        ' range.
        Frame_P.My.MyProject.Forms.Form3.TextBox4.Text = "3"
        Assert.Equal("Error of specification of node", caption)
        Assert.Equal("0", Frame_P.My.MyProject.Forms.Form3.TextBox4.Text)
        Assert.Equal(0, nbar(2, 1))
    End Sub

End Class
