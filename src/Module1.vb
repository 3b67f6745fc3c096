Module Module1

    ' The model, 1-based: node nodes and nel members; ee is E0 (kN/m2).
    ' x(1, n) and x(2, n) are X and Z of node n, and x(1, n) = -10 marks node n absent.
    ' force, mfixed (1 restrained, 0 free) and the results f, fdist, fr hold node n's x, z and
    ' theta at 3n-2, 3n-1 and 3n. nbar(1, m) and nbar(2, m) are the start and end node of member
    ' m, and nbar(1, m) = -1 marks member m absent.
    Public node, nel, nn As Integer
    Public ee, PI As Double
    Public x(2, 28) As Double
    Public force(84), f(84), fdist(84), fr(84), sr(84, 84) As Double
    Public mfixed(84) As Integer
    Public nbar(2, 51) As Integer
    Public Re(51), Area(51), SecI(51), gdist(51), Tension(51), Res(6, 51) As Double
    Public Programpath, LastFile, rfilename As String
    Public Dpreview As Boolean
    Public tposdisp, tposstress, tposforce As Integer
    Public version As String = "Version 1.0.0"
    Public stardate As String = "Stardate 2026.12.15"

    ''' <summary>
    ''' The empty model as the designers show it, written into every row of Form1 and Form3.
    ''' </summary>
    Public Sub zapvariables()
        Dim loop1 As Integer

        ee = 20000000
        For loop1 = 1 To 28
            x(1, loop1) = -10 : x(2, loop1) = 0
        Next loop1
        x(1, 1) = 0
        For loop1 = 1 To 84
            force(loop1) = 0 : mfixed(loop1) = 0
        Next loop1
        For loop1 = 1 To 51
            nbar(1, loop1) = -1 : nbar(2, loop1) = 0
            Re(loop1) = 1 : Area(loop1) = 0.001 : SecI(loop1) = 0.0002 : gdist(loop1) = 0
        Next loop1
        nbar(1, 1) = 1 : nbar(2, 1) = 1
        node = 1 : nel = 1

        Form1.TextBox1.Text = CStr(ee)
        For loop1 = 1 To 28
            shownode(loop1)
        Next loop1
        For loop1 = 1 To 51
            showmember(loop1)
        Next loop1
        Form1.TextBox114.Text = CStr(node)
        Form3.TextBox256.Text = CStr(nel)
    End Sub

    ''' <summary>
    ''' Shows on Form1 the nodes that datainput has read.
    ''' </summary>
    Public Sub setvariables()
        Dim loop1 As Integer

        Form1.TextBox1.Text = CStr(ee)
        For loop1 = 1 To node
            shownode(loop1)
        Next loop1
        Form1.TextBox114.Text = CStr(node)
    End Sub

    ''' <summary>
    ''' Shows on Form3 the members that datainput has read.
    ''' </summary>
    Public Sub setf3variables()
        Dim loop1 As Integer

        For loop1 = 1 To nel
            showmember(loop1)
        Next loop1
        Form3.TextBox256.Text = CStr(nel)
    End Sub

    ' Writes node n into its row of Form1, X first, so that the boxes' own handlers take it.
    ' Its theta box is CheckBox68 down to CheckBox57 for nodes 1-12 and CheckBox84 down to
    ' CheckBox69 for nodes 13-28.
    Private Sub shownode(ByVal n As Integer)
        Dim theta As Integer = 69 - n

        If n > 12 Then theta = 97 - n
        With Form1.Controls
            .Item("TextBox" & (4 * n + 1)).Text = CStr(x(1, n))
            .Item("TextBox" & (4 * n)).Text = CStr(x(2, n))
            .Item("TextBox" & (4 * n - 1)).Text = CStr(force(3 * n - 2))
            .Item("TextBox" & (4 * n - 2)).Text = CStr(force(3 * n - 1))
            CType(.Item("CheckBox" & (2 * n)), CheckBox).Checked = (mfixed(3 * n - 2) = 1)
            CType(.Item("CheckBox" & (2 * n - 1)), CheckBox).Checked = (mfixed(3 * n - 1) = 1)
            CType(.Item("CheckBox" & theta), CheckBox).Checked = (mfixed(3 * n) = 1)
        End With
    End Sub

    ' Writes member m into its row of Form3, start node first. Member 1 starts at node 1 in a
    ' box of its own that takes no input.
    Private Sub showmember(ByVal m As Integer)
        With Form3.Controls
            .Item("TextBox" & (5 * m)).Text = CStr(nbar(1, m))
            .Item("TextBox" & (5 * m - 1)).Text = CStr(nbar(2, m))
            .Item("TextBox" & (5 * m - 2)).Text = CStr(Re(m))
            .Item("TextBox" & (5 * m - 3)).Text = CStr(Area(m))
            .Item("TextBox" & (5 * m - 4)).Text = CStr(SecI(m))
            .Item("TextBox" & (256 + m)).Text = CStr(gdist(m))
        End With
    End Sub

    ''' <summary>
    ''' Plane-frame stiffness method. Assembles sr, the global stiffness of members 1 to nel
    ''' without E0, and fdist, the equivalent nodal loads of their distributed loads, then solves
    ''' sr f = force + fdist with every restrained degree held at 0. f is E0 times the
    ''' displacement, and sr is left as assembled for the reactions.
    ''' </summary>
    Public Sub solveit()
        Dim loop1, i, j, k, piv As Integer
        Dim dof(6) As Integer
        Dim kg(6, 6), fg(6) As Double
        Dim a(,), b() As Double
        Dim t As Double

        nn = 3 * node
        Array.Clear(sr, 0, sr.Length)
        Array.Clear(fdist, 0, fdist.Length)
        Array.Clear(f, 0, f.Length)
        For loop1 = 1 To nel
            memberglobal(loop1, kg, fg)
            For i = 1 To 3
                dof(i) = 3 * nbar(1, loop1) - 3 + i
                dof(i + 3) = 3 * nbar(2, loop1) - 3 + i
            Next i
            For i = 1 To 6
                fdist(dof(i)) = fdist(dof(i)) + fg(i)
                For j = 1 To 6
                    sr(dof(i), dof(j)) = sr(dof(i), dof(j)) + kg(i, j)
                Next j
            Next i
        Next loop1

        ' A restrained degree keeps only a unit diagonal and a zero right-hand side.
        ReDim a(nn, nn), b(nn)
        For i = 1 To nn
            b(i) = force(i) + fdist(i)
            For j = 1 To nn
                a(i, j) = sr(i, j)
                If mfixed(i) = 1 Or mfixed(j) = 1 Then a(i, j) = 0
            Next j
            If mfixed(i) = 1 Then a(i, i) = 1 : b(i) = 0
        Next i

        ' Gaussian elimination with partial pivoting, then back substitution.
        For k = 1 To nn
            piv = k
            For i = k + 1 To nn
                If Math.Abs(a(i, k)) > Math.Abs(a(piv, k)) Then piv = i
            Next i
            For j = 1 To nn
                t = a(k, j) : a(k, j) = a(piv, j) : a(piv, j) = t
            Next j
            t = b(k) : b(k) = b(piv) : b(piv) = t
            For i = k + 1 To nn
                t = a(i, k) / a(k, k)
                For j = k To nn
                    a(i, j) = a(i, j) - t * a(k, j)
                Next j
                b(i) = b(i) - t * b(k)
            Next i
        Next k
        For i = nn To 1 Step -1
            t = b(i)
            For j = i + 1 To nn
                t = t - a(i, j) * f(j)
            Next j
            f(i) = t / a(i, i)
        Next i
    End Sub

    ' Member m in its own axes: u along it from the start node, w across it (Z for a member
    ' along +X) and theta = dw/du, with c and s its direction cosines to X and Z.
    ' kl is its stiffness without E0, fl the equivalent nodal loads of its distributed load gd,
    ' which acts in global +Z per metre of its length, and tr turns global (x, z, theta) at both
    ' ends into its (u, w, theta).
    Private Sub memberlocal(ByVal x0() As Double, ByVal y0() As Double, ByVal Re As Double, ByVal Area As Double, ByVal SecI As Double, ByVal gd As Double,
                            ByVal kl(,) As Double, ByVal fl() As Double, ByVal tr(,) As Double)
        Dim L, c, s, ea, ei As Double
        Dim i, j As Integer

        L = Math.Sqrt((y0(1) - x0(1)) ^ 2 + (y0(2) - x0(2)) ^ 2)
        c = (y0(1) - x0(1)) / L
        s = (y0(2) - x0(2)) / L
        ea = Re * Area / L
        ei = Re * SecI / L ^ 3
        Array.Clear(kl, 0, kl.Length)
        kl(1, 1) = ea : kl(1, 4) = -ea : kl(4, 1) = -ea : kl(4, 4) = ea
        kl(2, 2) = 12 * ei : kl(2, 3) = 6 * L * ei : kl(2, 5) = -12 * ei : kl(2, 6) = 6 * L * ei
        kl(3, 3) = 4 * L * L * ei : kl(3, 5) = -6 * L * ei : kl(3, 6) = 2 * L * L * ei
        kl(5, 5) = 12 * ei : kl(5, 6) = -6 * L * ei : kl(6, 6) = 4 * L * L * ei
        For i = 2 To 6
            For j = 1 To i - 1
                kl(i, j) = kl(j, i)
            Next j
        Next i
        fl(1) = gd * s * L / 2 : fl(2) = gd * c * L / 2 : fl(3) = gd * c * L * L / 12
        fl(4) = fl(1) : fl(5) = fl(2) : fl(6) = -fl(3)
        Array.Clear(tr, 0, tr.Length)
        For i = 0 To 3 Step 3
            tr(i + 1, i + 1) = c : tr(i + 1, i + 2) = s
            tr(i + 2, i + 1) = -s : tr(i + 2, i + 2) = c
            tr(i + 3, i + 3) = 1
        Next i
    End Sub

    ' Member m's stiffness kg and equivalent nodal loads fg in global x, z and theta.
    Private Sub memberglobal(ByVal m As Integer, ByVal kg(,) As Double, ByVal fg() As Double)
        Dim x0(2), y0(2), kl(6, 6), fl(6), tr(6, 6) As Double
        Dim i, j, k, l As Integer

        x0(1) = x(1, nbar(1, m)) : x0(2) = x(2, nbar(1, m))
        y0(1) = x(1, nbar(2, m)) : y0(2) = x(2, nbar(2, m))
        memberlocal(x0, y0, Re(m), Area(m), SecI(m), gdist(m), kl, fl, tr)
        For i = 1 To 6
            fg(i) = 0
            For j = 1 To 6
                fg(i) = fg(i) + tr(j, i) * fl(j)
                kg(i, j) = 0
                For k = 1 To 6
                    For l = 1 To 6
                        kg(i, j) = kg(i, j) + tr(k, i) * kl(k, l) * tr(l, j)
                    Next l
                Next k
            Next j
        Next i
    End Sub

    ''' <summary>
    ''' Member m's end forces in its own axes: Q(1) to Q(3) axial force, shear force and bending
    ''' moment at its start node n1, Q(4) to Q(6) at its end node n2. They are its stiffness times
    ''' its end displacements Qe (global, as f holds them) less the equivalent nodal loads of gd.
    ''' The member's line is appended to Form2.TextBox1.
    ''' </summary>
    Public Sub memberforces(ByVal x0() As Double, ByVal y0() As Double, ByVal Re As Double, ByVal Area As Double, ByVal SecI As Double,
                      ByVal Qe() As Double, ByVal m As Integer, ByVal n1 As Integer, ByVal n2 As Integer, ByVal Q() As Double, ByVal gd As Double)
        Dim kl(6, 6), fl(6), tr(6, 6), d(6) As Double
        Dim i, j As Integer

        memberlocal(x0, y0, Re, Area, SecI, gd, kl, fl, tr)
        For i = 1 To 6
            d(i) = 0
            For j = 1 To 6
                d(i) = d(i) + tr(i, j) * Qe(j)
            Next j
        Next i
        For i = 1 To 6
            Q(i) = -fl(i)
            For j = 1 To 6
                Q(i) = Q(i) + kl(i, j) * d(j)
            Next j
        Next i
        Form2.TextBox1.AppendText(vbCrLf + " Elem# " + CStr(m) + " (" + CStr(n1) + "-" + CStr(n2) + "): N: " + CStr(ccsng(Q(1))) +
            ", Q: " + CStr(ccsng(Q(2))) + ", M: " + CStr(ccsng(Q(3))) + " / N: " + CStr(ccsng(Q(4))) + ", Q: " + CStr(ccsng(Q(5))) + ", M: " + CStr(ccsng(Q(6))))
    End Sub

    ''' <summary>
    ''' v as a Single for output, with round-off below 1E-6 shown as 0.
    ''' </summary>
    Public Function ccsng(ByVal v As Double) As Single
        If Math.Abs(v) < 0.000001 Then Return 0
        Return CSng(v)
    End Function

End Module
