''' <summary>
''' Checks that Form1's Button6 opens the help window Form4 and a click on Label51 opens the version
''' window Form5, each with the expected label text. Each window is closed at the end so that the
''' next access creates a new default instance.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub HelpOpensFromForm1AndAgainAfterClosing()
        Dim main As Form1 = Fresh()
        main.Button6.PerformClick()
        Assert.StartsWith(main.Text, Frame_P.My.MyProject.Forms.Form4.Label1.Text)
        Assert.Contains("last-$$$.dat", Frame_P.My.MyProject.Forms.Form4.Label1.Text)
        ' The whole label lies within the client area, so no help text is cut off at the window's
        ' edge.
        Assert.True(Frame_P.My.MyProject.Forms.Form4.ClientRectangle.Contains(Frame_P.My.MyProject.Forms.Form4.Label1.Bounds))
        ' Closing disposes the default Form4. The next click must create and show a new one.
        Frame_P.My.MyProject.Forms.Form4.Close()
        main.Button6.PerformClick()
        Assert.True(Frame_P.My.MyProject.Forms.Form4.Visible)
        Frame_P.My.MyProject.Forms.Form4.Close()
    End Sub

    <Fact>
    Public Sub VersionLabelOpensTheVersionWindow()
        Dim main As Form1 = Fresh()
        Raise(main.Label51, "OnClick", EventArgs.Empty)
        Assert.True(Frame_P.My.MyProject.Forms.Form5.Visible)
        Assert.Equal(Module1.version & vbCrLf & stardate, Frame_P.My.MyProject.Forms.Form5.Label1.Text)
        Frame_P.My.MyProject.Forms.Form5.Close()
    End Sub

End Class
