''' <summary>
''' Checks Form2, the results window opened by Form1's Button1. Cantilever() enters and analyzes a 4
''' m beam fixed at node 1. Lowest scans a drawing for the lowest row holding a colour, which
''' confirms what was painted.
''' </summary>
Public Class ResultsTests

    ' Shift + Analyze opens the drawing alone, its controls locked; the hint shows on hover.
    <Fact>
    Public Sub ShiftAnalyzePreviewsTheMembers()
        Dim main As Form1 = Fresh()
        TypeNode(main, 2, "4", "3")
        TypeMember(1, "1", "2")
        ' Shift is held on the real display, so the Finally releases it even when an assert fails;
        ' otherwise later tests would run with Shift down.
        Key("keydown", "shift")
        Try
            ' Raise calls the protected handler, so the hover hint appears without moving the
            ' pointer.
            Raise(main.Button1, "OnMouseEnter", EventArgs.Empty)
            Assert.True(main.Label58.Visible)
            Assert.Equal("Preview", main.Button1.Text)
            main.Button1.PerformClick()
        Finally
            Key("keyup", "shift")
        End Try
        Raise(main.Button1, "OnMouseLeave", EventArgs.Empty)
        Assert.False(main.Label58.Visible)
        Dim results As Form2 = Frame_P.My.MyProject.Forms.Form2
        Assert.True(results.Visible)
        Assert.False(results.TextBox1.Visible)
        ' With Or on Booleans, this holds only if all three controls are disabled.
        Assert.False(results.Button1.Enabled Or results.Button4.Enabled Or results.NumericUpDown1.Enabled)
        Assert.True(Lowest(results.PictureBox1, Drawing.Color.Blue) >= 0)
    End Sub

    <Fact>
    Public Sub SectionButtonsBringTheirSectionsIntoView()
        Dim results As Form2 = Cantilever()
        Assert.True(results.TextBox1.Visible)
        results.Button2.PerformClick()
        ' tposstress is the text offset where the axial-force section begins. Button2 puts the
        ' caret there.
        Assert.Equal(tposstress, results.TextBox1.SelectionStart)
        Assert.StartsWith("Axial", results.TextBox1.Text.Substring(tposstress))
        results.Button3.PerformClick()
        Assert.StartsWith("Reaction", results.TextBox1.Text.Substring(results.TextBox1.SelectionStart))
        results.Button1.PerformClick()
        Assert.Equal(0, results.TextBox1.SelectionStart)
    End Sub

    ' The tip of the cantilever goes down by its deflection times the magnification.
    <Fact>
    Public Sub DeformDrawsTheDeformedFrame()
        Dim results As Form2 = Cantilever()
        ' Before Deform is pressed, nothing red is drawn, so Lowest gives -1.
        Assert.Equal(-1, Lowest(results.PictureBox1, Drawing.Color.Red))
        results.NumericUpDown1.Value = 1
        results.Button4.PerformClick()
        Dim small As Integer = Lowest(results.PictureBox1, Drawing.Color.Red)
        results.NumericUpDown1.Value = 3
        results.Button4.PerformClick()
        Dim large As Integer = Lowest(results.PictureBox1, Drawing.Color.Red)
        ' Magnification goes from 1 to 3, so the tip drops by two more deflections. A gap of 9 to
        ' 11 rows means about 5 pixels per unit, give or take one pixel of rounding.
        Assert.InRange(large - small, 9, 11)
    End Sub

End Class
