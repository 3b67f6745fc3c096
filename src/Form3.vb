' Lets the user enter data for numbered bars row by row, copying each text box into the shared
' arrays nbar, Re, Area, SecI and gdist as it changes, and keeping the count nel shown in
' TextBox256. A row i counts as present while nbar(1,i) is positive; its other boxes accept edits
' only then, and otherwise put the stored value back. The first box of row i+1 can be filled only
' once row i is present, and entering zero or less there removes the row only when the row after
' it is absent. Node numbers pass through nodewarning, which rejects any number above node by
' rewriting the box; that rewrite raises the same handler again, which then stores the replacement
' value.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox279 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox280 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox281 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox282 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox283 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox284 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox285 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox286 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox287 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox288 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox289 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox290 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox291 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox292 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox293 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox294 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox295 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox296 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox297 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox298 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox299 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox300 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox305 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox306 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox307 As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Places the form 90 pixels above and 100 pixels to the right of Form1's current position each
    ''' time it loads.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = Form1.Top - 90
        Me.Left = Form1.Left + 100
    End Sub
    ''' <summary>
    ''' Shows an error and rewrites box t with s when node number n exceeds node; values up to node,
    ''' including zero and negatives, pass without a message. Setting t.Text raises t's TextChanged
    ''' again, so the calling handler runs once more and stores Val(s) over the bad number. For
    ''' example, with node = 5, typing 7 into TextBox4 briefly sets nbar(2,1) = 7, and the reset to
    ''' "0" then leaves nbar(2,1) = 0.
    ''' </summary>
    Private Sub nodewarning(ByRef n As Integer, ByRef t As TextBox, ByVal s As String)
        If n > node Then
            MsgBox("No such a node number!" & node & ", n=" & n, MsgBoxStyle.Critical, "Error of specification of node")
            t.Text = s
        End If
    End Sub

    ''' <summary>
    ''' Row 1 edits are stored only while nbar(1,1) is positive; unlike later rows, when it is not,
    ''' the typed text stays in the box but nothing is stored.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        If nbar(1, 1) > 0 Then
            nbar(2, 1) = Val(TextBox4.Text) : Call nodewarning(nbar(2, 1), TextBox4, "0")
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If nbar(1, 1) > 0 Then
            Re(1) = Val(TextBox3.Text)
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If nbar(1, 1) > 0 Then
            Area(1) = Val(TextBox2.Text)
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If nbar(1, 1) > 0 Then
            SecI(1) = Val(TextBox1.Text)
        End If
    End Sub

    ''' <summary>
    ''' gdist(1) is stored on every edit, with no check on nbar(1,1).
    ''' </summary>
    Private Sub TextBox257_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox257.TextChanged
        gdist(1) = Val(TextBox257.Text)
    End Sub

    ''' <summary>
    ''' Adds or removes row 2 through its first node number and can be edited only once row 1 is
    ''' present.
    ''' </summary>
    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        If nbar(1, 1) > 0 Then
            If Val(TextBox10.Text) > 0 Then
                ' A positive entry makes row 2 present and raises nel to at least 2 without ever
                ' lowering it, so re-entering a value here keeps any larger count.
                nbar(1, 2) = Val(TextBox10.Text) : Call nodewarning(nbar(1, 2), TextBox10, "1")
                If nel < 2 Then nel = 2
                TextBox256.Text = nel
            Else
                ' A zero, negative or non-numeric entry (Val gives 0 for text it cannot read) is
                ' refused while row 3 exists, and the stored number is put back. This keeps a
                ' present row 3 from following an absent row 2.
                If nbar(1, 3) > 0 Then
                    TextBox10.Text = CSng(nbar(1, 2))
                Else
                    ' Otherwise row 2 is dropped: nel falls back to 1 and nbar(1,2) is marked -1.
                    ' Writing "-1" raises this handler again; it takes this same branch and writes
                    ' unchanged text, so no further event fires.
                    nel = 1 : TextBox10.Text = "-1" : TextBox256.Text = nel
                    nbar(1, 2) = -1
                End If
            End If
        Else
            ' Row 1 is absent, so the box is held at -1 and nothing is stored.
            TextBox10.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Second node number of row 2, checked against node like the first; if row 2 is absent, the
    ''' stored nbar(2,2) is written back instead.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        If nbar(1, 2) > 0 Then
            nbar(2, 2) = Val(TextBox9.Text) : Call nodewarning(nbar(2, 2), TextBox9, "0")
        Else
            TextBox9.Text = nbar(2, 2)
        End If
    End Sub

    ''' <summary>
    ''' The remaining row-2 boxes share one pattern: they store only while nbar(1,2) is positive and
    ''' otherwise reset from the array. For example, typing 5 into TextBox8 while Re(2) = 0 puts 0
    ''' back. Resetting to the same text raises no further event.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        If nbar(1, 2) > 0 Then
            Re(2) = Val(TextBox8.Text)
        Else
            TextBox8.Text = Re(2)
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        If nbar(1, 2) > 0 Then
            Area(2) = Val(TextBox7.Text)
        Else
            TextBox7.Text = Area(2)
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        If nbar(1, 2) > 0 Then
            SecI(2) = Val(TextBox6.Text)
        Else
            TextBox6.Text = SecI(2)
        End If
    End Sub

    Private Sub TextBox258_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox258.TextChanged
        If nbar(1, 2) > 0 Then
            gdist(2) = Val(TextBox258.Text)
        Else
            TextBox258.Text = gdist(2)
        End If
    End Sub

    ''' <summary>
    ''' Same add/remove logic as TextBox10, one row further: it needs row 2 present, raises nel to
    ''' 3, and refuses removal while row 4 exists.
    ''' </summary>
    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        If nbar(1, 2) > 0 Then
            If Val(TextBox15.Text) > 0 Then
                nbar(1, 3) = Val(TextBox15.Text) : Call nodewarning(nbar(1, 3), TextBox15, "1")
                If nel < 3 Then nel = 3
                TextBox256.Text = nel
            Else
                If nbar(1, 4) > 0 Then
                    TextBox15.Text = CSng(nbar(1, 3))
                Else
                    ' Dropping row 3 brings nel back to 2 and marks nbar(1,3) with -1, which also
                    ' holds row 4's first box at -1.
                    nel = 2 : TextBox15.Text = "-1" : TextBox256.Text = nel
                    nbar(1, 3) = -1
                End If
            End If
        Else
            TextBox15.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Row 3's data boxes mirror row 2's, keyed on nbar(1,3).
    ''' </summary>
    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        If nbar(1, 3) > 0 Then
            nbar(2, 3) = Val(TextBox14.Text) : Call nodewarning(nbar(2, 3), TextBox14, "0")
        Else
            TextBox14.Text = nbar(2, 3)
        End If
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        If nbar(1, 3) > 0 Then
            Re(3) = Val(TextBox13.Text)
        Else
            TextBox13.Text = Re(3)
        End If
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        If nbar(1, 3) > 0 Then
            Area(3) = Val(TextBox12.Text)
        Else
            TextBox12.Text = Area(3)
        End If
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        If nbar(1, 3) > 0 Then
            SecI(3) = Val(TextBox11.Text)
        Else
            TextBox11.Text = SecI(3)
        End If
    End Sub

    Private Sub TextBox259_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox259.TextChanged
        If nbar(1, 3) > 0 Then
            gdist(3) = Val(TextBox259.Text)
        Else
            TextBox259.Text = gdist(3)
        End If
    End Sub

    ''' <summary>
    ''' Row 4's first node box: removal is refused while nbar(1,5) is positive, and dropping the row
    ''' sets nel to 3.
    ''' </summary>
    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        If nbar(1, 3) > 0 Then
            If Val(TextBox20.Text) > 0 Then
                nbar(1, 4) = Val(TextBox20.Text) : Call nodewarning(nbar(1, 4), TextBox20, "1")
                If nel < 4 Then nel = 4
                TextBox256.Text = nel
            Else
                If nbar(1, 5) > 0 Then
                    TextBox20.Text = CSng(nbar(1, 4))
                Else
                    nel = 3 : TextBox20.Text = "-1" : TextBox256.Text = nel
                    nbar(1, 4) = -1
                End If
            End If
        Else
            TextBox20.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Row 4's second node number, kept only while row 4 is present and checked against node.
    ''' </summary>
    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        If nbar(1, 4) > 0 Then
            nbar(2, 4) = Val(TextBox19.Text) : Call nodewarning(nbar(2, 4), TextBox19, "0")
        Else
            TextBox19.Text = nbar(2, 4)
        End If
    End Sub

    ''' <summary>
    ''' Re(4) follows row 4's presence the same way; an edit made while row 4 is absent is replaced
    ''' by the stored value.
    ''' </summary>
    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        If nbar(1, 4) > 0 Then
            Re(4) = Val(TextBox18.Text)
        Else
            TextBox18.Text = Re(4)
        End If
    End Sub

End Class
