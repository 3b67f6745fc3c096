Public Class AnalyzeTests

    ' Cantilever of 4 m fixed at node 1, 10 kN down at its tip: PL^3/3EI and PL^2/2EI.
    <Fact>
    Public Sub AnalyzeShowsCantileverResults()
        Dim main As Form1 = Fresh()
        TypeNode(main, 1, "0", "0", fixes:="xzt")
        TypeNode(main, 2, "4", "0", pz:="10")
        TypeMember(1, "1", "2")
        main.Button1.PerformClick()
        Dim text As String = Frame_P.My.MyProject.Forms.Form2.TextBox1.Text
        Console.WriteLine(text.Trim())
        Assert.Contains(" Node# 2: x: 0, z: " & CStr(CSng(10 * 64 / 3 / 20000000 / 0.0002)) & ", θ: 0.02", text)
        Assert.Contains(" Elem# 1 (1-2): N: 0, Q: -10, M: -40 / N: 0, Q: 10, M: 0", text)
        Assert.Contains(" Node# 1: Fx: 0, Fz: -10, C: -40", text)
    End Sub

End Class
