Public Class AnalyzeTests

    ' The cantilever's tip: PL^3/3EI and PL^2/2EI; its foot: the load and PL.
    <Fact>
    Public Sub AnalyzeShowsCantileverResults()
        Dim text As String = Cantilever().TextBox1.Text
        Assert.Contains(" Node# 2: x: 0, z: " & CStr(CSng(10 * 64 / 3 / 20000000 / 0.0002)) & ", θ: 0.02", text)
        Assert.Contains(" Elem# 1 (1-2): N: 0, Q: -10, M: -40 / N: 0, Q: 10, M: 0", text)
        Assert.Contains(" Node# 1: Fx: 0, Fz: -10, C: -40", text)
    End Sub

    ' Two members over (0, 0), (3, 0), (6, 0), fixed at both ends, 12 kN/m on both: wL/2,
    ' wL^2/12 and wL^4/384EI at midspan.
    <Fact>
    Public Sub DistributedLoadGoesToTheEndsOfAFixedBeam()
        Dim main As Form1 = Fresh()
        TypeNode(main, 1, "0", "0", fixes:="xzt")
        TypeNode(main, 2, "3", "0")
        TypeNode(main, 3, "6", "0", fixes:="xzt")
        TypeMember(1, "1", "2", load:="12")
        TypeMember(2, "2", "3", load:="12")
        main.Button1.PerformClick()
        Assert.Equal({-36.0, -36.0}, {fr(2), fr(8)})
        Assert.Equal({-36.0, 36.0}, {fr(3), fr(9)})
        Assert.Equal(12 * 6 ^ 4 / 384 / 20000000 / 0.0002, f(5) / ee, 9)
        Assert.Equal({-36.0, 0.0, 36.0}, {Math.Round(Res(3, 1), 6), Math.Round(Res(6, 1) + Res(3, 2), 6), Math.Round(Res(6, 2), 6)})
    End Sub

    ' A pin (x, z) and a roller (z) under 12 kN/m over 6 m and 5 kN along x at the roller: the
    ' restrained degrees stay at 0, the pin takes the x load, the free end rotations are wL^3/24EI.
    <Fact>
    Public Sub RestrainedDegreesHoldAndFreeOnesTurn()
        Dim main As Form1 = Fresh()
        TypeNode(main, 1, "0", "0", fixes:="xz")
        TypeNode(main, 2, "6", "0", px:="5", fixes:="z")
        TypeMember(1, "1", "2", load:="12")
        main.Button1.PerformClick()
        Assert.Equal({0.0, 0.0, 0.0}, {f(1), f(2), f(5)})
        Assert.Equal(12 * 6 ^ 3 / 24 / 20000000 / 0.0002, f(3) / ee, 9)
        Assert.Equal(-f(3), f(6), 9)
        Assert.Equal(5 * 6 / 0.001 / 20000000, f(4) / ee, 9)
        Assert.Equal({-5.0, -36.0, 0.0, 5.0, -36.0, 0.0}, {fr(1), fr(2), fr(3), fr(4), fr(5), fr(6)})
    End Sub

    ' A cantilever from (0, 0) to (3, 4) with 10 kN in +Z at its tip: axial 10 s, shear 10 c in
    ' its own axes, turned back to x and z.
    <Fact>
    Public Sub InclinedMemberIsTurnedIntoItsAxes()
        Dim main As Form1 = Fresh()
        TypeNode(main, 1, "0", "0", fixes:="xzt")
        TypeNode(main, 2, "3", "4", pz:="10")
        TypeMember(1, "1", "2")
        main.Button1.PerformClick()
        Dim along As Double = 8 * 5 / 0.001 / 20000000
        Dim across As Double = 6 * 5 ^ 3 / 3 / 0.0002 / 20000000
        Assert.Equal(0.6 * along - 0.8 * across, f(4) / ee, 9)
        Assert.Equal(0.8 * along + 0.6 * across, f(5) / ee, 9)
        Assert.Equal({-8.0, -6.0, -30.0}, {Math.Round(Res(1, 1), 6), Math.Round(Res(2, 1), 6), Math.Round(Res(3, 1), 6)})
        Assert.Equal(8.0, Tension(1), 6)
    End Sub

    ' Two columns and a beam, fixed at the feet, 10 kN sway at the top: the reactions balance
    ' the load in x, z and moment.
    <Fact>
    Public Sub PortalFrameReactionsBalanceTheLoad()
        Dim main As Form1 = Fresh()
        TypeNode(main, 1, "0", "4", fixes:="xzt")
        TypeNode(main, 2, "0", "0", px:="10")
        TypeNode(main, 3, "6", "0")
        TypeNode(main, 4, "6", "4", fixes:="xzt")
        TypeMember(1, "1", "2")
        TypeMember(2, "2", "3")
        TypeMember(3, "3", "4")
        main.Button1.PerformClick()
        Assert.Equal(-10.0, fr(1) + fr(10), 4)
        Assert.Equal(0.0, fr(2) + fr(11), 4)
        Assert.Equal(0.0, fr(3) + fr(12) - 4 * fr(1) + 6 * fr(11) - 4 * fr(10), 3)
        Assert.True(fr(1) < 0 And fr(10) < 0)
    End Sub

End Class
