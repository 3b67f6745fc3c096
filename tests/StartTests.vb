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

    ' Under the README's font setting the windows keep their designed sizes and every button
    ' of Form1 and of the results window shows its caption.
    <Fact>
    Public Sub WindowsKeepTheirLayoutAndCaptions()
        Dim results As Form2 = Cantilever()
        Dim main As Form1 = Frame_P.My.MyProject.Forms.Form1
        Assert.Equal(New Drawing.Size(945, 523), main.ClientSize)
        Assert.Equal(New Drawing.Size(910, 495), results.ClientSize)
        For Each b As Button In main.Controls.OfType(Of Button)().Concat(main.GroupBox1.Controls.OfType(Of Button)()).Concat(results.Controls.OfType(Of Button)())
            Assert.True(ShowsCaption(b), b.Text)
        Next
        results.Close()
    End Sub

End Class
