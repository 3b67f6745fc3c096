Imports System.Reflection

' The tests share the program's default forms and its module state, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's own default forms, driven as a user drives them.
''' </summary>
Module Ui

    ' Form1 shown as the program shows it, emptied through Data Clear.
    Function Fresh() As Form1
        Dim main As Form1 = Frame_P.My.MyProject.Forms.Form1
        If Not main.Visible Then main.Show()
        main.Button3.PerformClick()
        Application.DoEvents()
        Return main
    End Function

    ' Analyzes a cantilever of 4 m fixed at node 1 with 10 kN down at its tip; returns Form2.
    Function Cantilever() As Form2
        Dim main As Form1 = Fresh()
        TypeNode(main, 1, "0", "0", fixes:="xzt")
        TypeNode(main, 2, "4", "0", pz:="10")
        TypeMember(1, "1", "2")
        main.Button1.PerformClick()
        Return Frame_P.My.MyProject.Forms.Form2
    End Function

    ' Hands the next modal window (a file dialog or a message box) to answer once it is open.
    Sub WhenModal(answer As Action(Of Form))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then
                                       t.Stop()
                                       answer(f)
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ' Types path into the next file dialog's name box and presses its Open or Save button.
    Sub ChooseFile(path As String)
        WhenModal(Sub(dialog)
                      For Each c As Control In dialog.Controls
                          If c.GetType() Is GetType(ComboBox) AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = path
                      Next
                      CType(dialog.AcceptButton, Button).PerformClick()
                  End Sub)
    End Sub

    ' Raises one of a control's events as the user's action does, e.g. Raise(label, "OnClick", EventArgs.Empty).
    Sub Raise(c As Control, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ' Presses or releases a key on the display (xdotool keydown/keyup shift).
    Sub Key(action As String, name As String)
        Diagnostics.Process.Start("xdotool", action & " " & name).WaitForExit()
        For i As Integer = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
    End Sub

    ' The lowest row of what control draws that holds a colour (-1 for none), e.g. Lowest(picture, Color.Blue).
    Function Lowest(c As Control, colour As Drawing.Color) As Integer
        Using image As Drawing.Bitmap = Drawn(c)
            For pz As Integer = c.Height - 1 To 0 Step -1
                For px As Integer = 0 To c.Width - 1
                    If image.GetPixel(px, pz).ToArgb() = colour.ToArgb() Then Return pz
                Next
            Next
        End Using
        Return -1
    End Function

    ' Whether a button paints its caption: it draws otherwise than with no caption.
    Function ShowsCaption(b As Button) As Boolean
        Dim caption As String = b.Text
        Using shown As Drawing.Bitmap = Drawn(b)
            b.Text = ""
            Using blank As Drawing.Bitmap = Drawn(b)
                b.Text = caption
                For px As Integer = 0 To b.Width - 1
                    For pz As Integer = 0 To b.Height - 1
                        If shown.GetPixel(px, pz) <> blank.GetPixel(px, pz) Then Return True
                    Next
                Next
            End Using
        End Using
        Return False
    End Function

    ' What control c draws, as a bitmap of its size.
    Function Drawn(c As Control) As Drawing.Bitmap
        Drawn = New Drawing.Bitmap(c.Width, c.Height)
        c.DrawToBitmap(Drawn, New Drawing.Rectangle(0, 0, c.Width, c.Height))
    End Function

    ' Types a node row of Form1: X, Z, x-load, z-load and the x, z and theta restraints.
    Sub TypeNode(main As Form1, n As Integer, xs As String, zs As String, Optional px As String = "0", Optional pz As String = "0",
                 Optional fixes As String = "")
        main.Controls("TextBox" & (4 * n + 1)).Text = xs
        main.Controls("TextBox" & (4 * n)).Text = zs
        main.Controls("TextBox" & (4 * n - 1)).Text = px
        main.Controls("TextBox" & (4 * n - 2)).Text = pz
        CType(main.Controls("CheckBox" & (2 * n)), CheckBox).Checked = fixes.Contains("x")
        CType(main.Controls("CheckBox" & (2 * n - 1)), CheckBox).Checked = fixes.Contains("z")
        CType(main.Controls("CheckBox" & If(n > 12, 97 - n, 69 - n)), CheckBox).Checked = fixes.Contains("t")
    End Sub

    ' Types a member row of Form3: start and end node, E/E0, area, inertia and distributed load.
    Sub TypeMember(m As Integer, n1 As String, n2 As String, Optional load As String = "0", Optional ratio As String = "1",
                   Optional area As String = "0.001", Optional inertia As String = "0.0002")
        Dim elements As Form3 = Frame_P.My.MyProject.Forms.Form3
        If m > 1 Then elements.Controls("TextBox" & (5 * m)).Text = n1
        elements.Controls("TextBox" & (5 * m - 1)).Text = n2
        elements.Controls("TextBox" & (5 * m - 2)).Text = ratio
        elements.Controls("TextBox" & (5 * m - 3)).Text = area
        elements.Controls("TextBox" & (5 * m - 4)).Text = inertia
        elements.Controls("TextBox" & (256 + m)).Text = load
    End Sub

End Module
