Public Class StartTests

    ' Form1 opened as the program opens it: the element window beside it, the empty model in
    ' both, the version on Label51 and the axes sketch painted.
    <Fact>
    Public Sub StartShowsNodeOneAndMemberOne()
        Frame_P.My.MyProject.Forms.Form3.Close()
        Frame_P.My.MyProject.Forms.Form1.Close()
        node = 5 : nel = 7
        Dim main As Form1 = Frame_P.My.MyProject.Forms.Form1
        main.Show()
        Application.DoEvents()
        Dim elements As Form3 = Frame_P.My.MyProject.Forms.Form3
        Assert.True(elements.Visible)
        Assert.Equal(main.Left + 100, elements.Left)
        Assert.Equal(main.Top - 90, elements.Top)
        Assert.Equal("1", main.TextBox114.Text)
        Assert.Equal("1", elements.TextBox256.Text)
        Assert.Equal("-10", main.TextBox9.Text)
        Assert.Equal("-1", elements.TextBox10.Text)
        Assert.Equal(Module1.version, main.Label51.Text)
        Assert.Equal(stardate, main.ToolTip1.GetToolTip(main.Label51))
        Assert.True(Lowest(main, Drawing.Color.Blue) >= 0)
    End Sub

End Class
