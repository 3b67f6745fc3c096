Public Class Form2

    ' Deform sets this: the frame is then drawn again with each node moved by its displacement
    ' (f / ee) times NumericUpDown1's value.
    Private deformed As Boolean
    ' The drawing's origin (X and Z of its upper left corner) and its pixels per metre.
    Private xmin, zmin, zoom As Double

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The elements preview shows the drawing alone.
        TextBox1.Visible = Not Dpreview
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        showsection(tposdisp)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        showsection(tposstress)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        showsection(tposforce)
    End Sub

    ' Puts the caret at pos and scrolls TextBox1 there, as Form1.Button1_Click does for the top.
    Private Sub showsection(ByVal pos As Integer)
        TextBox1.Focus()
        TextBox1.SelectionStart = pos
        TextBox1.ScrollToCaret()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        deformed = True
        PictureBox1.Invalidate()
    End Sub

    ''' <summary>
    ''' Draws members 1 to nel as lines between their nodes, scaled to fit with Z downward and
    ''' numbered, and after Deform the deformed frame over them.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        Dim loop1 As Integer
        Dim xmax, zmax As Double
        Dim p1, p2 As PointF

        xmin = x(1, 1) : xmax = xmin : zmin = x(2, 1) : zmax = zmin
        For loop1 = 2 To node
            xmin = Math.Min(xmin, x(1, loop1)) : xmax = Math.Max(xmax, x(1, loop1))
            zmin = Math.Min(zmin, x(2, loop1)) : zmax = Math.Max(zmax, x(2, loop1))
        Next loop1
        zoom = Math.Min((PictureBox1.Width - 60) / Math.Max(xmax - xmin, 0.000001), (PictureBox1.Height - 60) / Math.Max(zmax - zmin, 0.000001))

        For loop1 = 1 To nel
            p1 = place(nbar(1, loop1), 0) : p2 = place(nbar(2, loop1), 0)
            e.Graphics.DrawLine(Pens.Blue, p1, p2)
            e.Graphics.DrawString(CStr(loop1), Me.Font, Brushes.Green, (p1.X + p2.X) / 2, (p1.Y + p2.Y) / 2)
            If deformed Then
                e.Graphics.DrawLine(Pens.Red, place(nbar(1, loop1), NumericUpDown1.Value), place(nbar(2, loop1), NumericUpDown1.Value))
            End If
        Next loop1
        For loop1 = 1 To node
            e.Graphics.DrawString(CStr(loop1), Me.Font, Brushes.Black, place(loop1, 0))
        Next loop1
    End Sub

    ' Where node n stands in the drawing, moved by its displacement times mag.
    Private Function place(ByVal n As Integer, ByVal mag As Double) As PointF
        Dim px As Double = x(1, n) - xmin
        Dim pz As Double = x(2, n) - zmin

        If mag > 0 Then px = px + mag * f(3 * n - 2) / ee : pz = pz + mag * f(3 * n - 1) / ee
        Return New PointF(CSng(30 + px * zoom), CSng(30 + pz * zoom))
    End Function

End Class
