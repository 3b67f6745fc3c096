' Collects a plane frame model (node coordinates, restraints, nodal loads, member connectivity and
' properties), reads and writes it as a comma-separated text file, and runs the analysis whose
' displacements, member forces and reactions are listed in Form2. All model data lives in shared
' variables outside the form (node, nel, ee, x, mfixed, force, nbar, Re, Area, SecI, gdist, plus
' the solver's f, sr, fdist). The loader, both writers and the report all use that one state. The
' file layout written by the save handlers is the exact order the loader reads back. The per-node
' input handlers form a chain: node k's fields are accepted only while node k−1 has a non-negative
' X, and an X of -10 marks a node as unused.
Option Explicit On
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Places the form, shows Form3 and resets the model before showing the resulting node and
    ''' member counts, so the boxes reflect the cleared state. The working directory becomes the
    ''' default folder for the open and save dialogs and for the quick-save file.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Left = 10
        Me.Top = 100

        ' Form3 is shown here because one of its boxes receives the member count just below.
        Form3.Show()
        ToolTip1.ToolTipTitle = "Hint from Frame-P:"
        Label51.Text = version
        ToolTip1.SetToolTip(Label51, stardate)
        ' The reset must come before node and nel are copied into the boxes, or stale counts would
        ' be shown.
        zapvariables()
        TextBox114.Text = CStr(node)
        Form3.TextBox256.Text = CStr(nel)

        PI = Math.PI
        Programpath = System.IO.Directory.GetCurrentDirectory() 'settings of End() and OK!
        LastFile = "frame-p.dat"

    End Sub

    ''' <summary>
    ''' With Shift held, opens Form2 in preview mode with its controls disabled and returns without
    ''' solving. Otherwise solveit fills the global displacement vector f, and three sections are
    ''' written to Form2.TextBox1. The text offsets where each section starts are recorded in
    ''' tposdisp, tposstress and tposforce.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim loop1, j4, j5, j2 As Integer
        Dim x0(2), y0(2), Q(6), Qe(6) As Double

        ' Cleared on every click so a previous preview does not carry over into a normal analysis.
        Dpreview = False
        If My.Computer.Keyboard.ShiftKeyDown Then
            Dpreview = True
            Form2.Close() 'Close the previous form2 to avoid the inadvertent value assignment to Form2.TextBox1
            Form2.Show()
            Form2.Button1.Enabled = False
            Form2.Button2.Enabled = False
            Form2.Button3.Enabled = False
            Form2.Button4.Enabled = False
            Form2.NumericUpDown1.Enabled = False
            Exit Sub
        End If

        solveit() 'Solve all the unknown displacements

        'display displacements
        Form2.Close() 'Close the previous form2 to avoid the inadvertent value assignment to Form2.TextBox1
        Form2.Show()
        Form2.Button1.Enabled = True
        Form2.Button2.Enabled = True
        Form2.Button3.Enabled = True
        Form2.Button4.Enabled = True
        Form2.NumericUpDown1.Enabled = True
        Form2.TextBox1.Clear()
        tposdisp = 0 'disp output position stay (line 1, row 1)
        Form2.TextBox1.AppendText("Displacements (m):")
        For loop1 = 1 To node
            ' Each node owns three consecutive degrees of freedom. For node 2, j5 = 4, so x, z and
            ' θ are f(4), f(5) and f(6). Displacements are shown as f divided by ee, while the
            ' reaction sum below uses f undivided.
            j5 = 3 * loop1 - 2 'the values of x,z,theta are saved in node sequent
            Form2.TextBox1.AppendText(vbCrLf + " Node# " + CStr(loop1) + ": x: " + CStr(ccsng(f(j5) / ee)) + _
            ", z: " + CStr(ccsng(f(j5 + 1) / ee)) + ", θ: " + CStr(ccsng(f(j5 + 2) / ee)))
        Next loop1

        'displace internal frames
        tposstress = Form2.TextBox1.Text.Length + 4 'set stress positon end

        Form2.TextBox1.AppendText(vbCrLf + vbCrLf + "Axial and Shear Forces (kN) and Bending Moments (kN m):")
        For loop1 = 1 To nel
            ' Qe takes its first three entries from the member's start node and its last three
            ' from its end node. A member from node 2 to node 5 uses f(4..6) and f(13..15).
            j5 = 3 * nbar(1, loop1) - 2 'assemble the member displacements as 6x1 matrix
            Qe(1) = f(j5) : Qe(2) = f(j5 + 1) : Qe(3) = f(j5 + 2) ' the values of x,z,theta are saved in node sequent
            j2 = 3 * nbar(2, loop1) - 2
            Qe(4) = f(j2) : Qe(5) = f(j2 + 1) : Qe(6) = f(j2 + 2)
            ' x0 holds the (X, Z) pair of the start node and y0 the pair of the end node; y0 is
            ' not a set of Z values.
            x0(1) = x(1, nbar(1, loop1)) 'distribute X and Z coordinates of the first node to 2x1 matrix
            x0(2) = x(2, nbar(1, loop1))
            y0(1) = x(1, nbar(2, loop1)) 'distribute X and Z coordinates of the second node to 2x1 matrix
            y0(2) = x(2, nbar(2, loop1))
            ' memberforces returns the six end forces in Q, using the member's own Re, Area, SecI
            ' and gdist. Each result is copied into column loop1 of Res.
            Call memberforces(x0, y0, Re(loop1), Area(loop1), SecI(loop1), Qe, loop1, nbar(1, loop1), nbar(2, loop1), Q, gdist(loop1)) 'calculate the Axical force, shear and bending moment for each member
            For j4 = 1 To 6
                Res(j4, loop1) = Q(j4) 'set internal frames
            Next j4
            ' Tension keeps the first axial end force with its sign flipped.
            Tension(loop1) = -Q(1) 'set internal frames
        Next loop1

        ' Same +4 offset as above, pointing at where the reaction header will begin.
        tposforce = Form2.TextBox1.Text.Length + 4 'set force positon end

        'displace reactions
        Form2.TextBox1.AppendText(vbCrLf + vbCrLf + "Reaction (Applied) Forces (kN) and Moments (kN m):") 'set stress positon
        ' Each reaction is row loop1 of sr times f, minus fdist. For nn = 6, fr(1) = sr(1,1)·f(1)
        ' + … + sr(1,6)·f(6) − fdist(1). The printout below reads only the first 3·node entries.
        For loop1 = 1 To nn
            fr(loop1) = -fdist(loop1)
            For j5 = 1 To nn
                fr(loop1) = fr(loop1) + sr(loop1, j5) * f(j5)
            Next j5
            fr(loop1) = ccsng(fr(loop1))
        Next loop1

        For loop1 = 1 To node
            j5 = 3 * loop1 - 2
            Form2.TextBox1.AppendText(vbCrLf + " Node# " + CStr(loop1) + ": Fx: " + CStr(ccsng(fr(j5))) + _
              ", Fz: " + CStr(ccsng(fr(j5 + 1))) + ", C: " + CStr(ccsng(fr(j5 + 2))))
        Next loop1

        For loop1 = 1 To 50
            Form2.TextBox1.AppendText(vbCrLf)
        Next loop1

        ' AppendText leaves the caret at the end. Moving it back to 0 and scrolling makes the box
        ' open on the displacement section.
        Form2.TextBox1.Focus()
        Form2.TextBox1.SelectionStart = 0
        Form2.TextBox1.ScrollToCaret()

    End Sub
    ''' <summary>
    ''' Label58 appears while the pointer is over the button. The caption switches to Preview if
    ''' Shift is already down on entry.
    ''' </summary>
    Private Sub Button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter

        Label58.Visible = True
        If My.Computer.Keyboard.ShiftKeyDown Then Button1.Text = "Preview"

    End Sub
    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave

        Label58.Visible = False
        Button1.Text = "Analyze"

    End Sub
    ''' <summary>
    ''' Re-reads the Shift state on every mouse move, so the caption follows the key while the
    ''' pointer moves over the button.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove

        If My.Computer.Keyboard.ShiftKeyDown Then
            Button1.Text = "Preview"
        Else
            Button1.Text = "Analyze"
        End If

    End Sub

    ''' <summary>
    ''' Writes the current model without any dialog to last-$$$.dat in Programpath, then ends the
    ''' application. SaveFileDialog1.FileName is used only to hold the path. The layout matches the
    ''' one the loader reads: node count, member count, ee, one "X, Z" line per node, 3·node "flag,
    ''' force" lines, nel member lines and nel gdist lines.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        SaveFileDialog1.FileName = Programpath + "\last-$$$.dat"

        ' Create a StreamWriter to write a text file.
        Dim objWriter As TextWriter = My.Computer.FileSystem.OpenTextFileWriter(SaveFileDialog1.FileName, False, System.Text.Encoding.Default)
        Dim loop1 As Integer

        ' Write text to the file. 
        objWriter.WriteLine(node)
        objWriter.WriteLine(nel)
        objWriter.WriteLine(ee)
        For loop1 = 1 To node
            objWriter.WriteLine(CStr(x(1, loop1)) + ", " + CStr(x(2, loop1)))
        Next loop1
        For loop1 = 1 To 3 * node
            objWriter.WriteLine(CStr(mfixed(loop1)) + ", " + CStr(force(loop1)))
        Next loop1
        For loop1 = 1 To nel
            objWriter.WriteLine(CStr(nbar(1, loop1)) + ", " + CStr(nbar(2, loop1)) + ", " + CStr(Re(loop1)) + ", " + CStr(Area(loop1)) + ", " + CStr(SecI(loop1)))
        Next loop1
        For loop1 = 1 To nel
            objWriter.WriteLine(gdist(loop1))
        Next loop1

        ' Close the file. 
        objWriter.Close()

        End

    End Sub

    ''' <summary>
    ''' Draws a fixed legend each paint: the X axis pointing right, the Z axis pointing down the
    ''' screen, each with an arrowhead, and a small frame sketch in a 3-pixel blue pen. Pen1 is
    ''' created on every paint, so it is disposed here. The shared Pens.Black must not be disposed.
    ''' </summary>
    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        ' Create pen. 
        Dim Pen1 As New System.Drawing.Pen(Color.Blue, 3)
        e.Graphics.DrawLine(System.Drawing.Pens.Black, 30, 40, 160, 40) 'draw X axis line
        e.Graphics.DrawLine(System.Drawing.Pens.Black, 150, 37, 160, 40) 'X arrow
        e.Graphics.DrawLine(System.Drawing.Pens.Black, 150, 43, 160, 40) 'X arrow
        ' Screen Y grows downward, so the Z axis and its arrowhead at (30,100) point down.
        e.Graphics.DrawLine(System.Drawing.Pens.Black, 30, 40, 30, 100) 'draw Z axis line
        e.Graphics.DrawLine(System.Drawing.Pens.Black, 33, 90, 30, 100) 'Z arrow
        e.Graphics.DrawLine(System.Drawing.Pens.Black, 27, 90, 30, 100) 'Z arrow
        e.Graphics.DrawLine(Pen1, 30, 80, 30, 20)    ' Draw column
        e.Graphics.DrawLine(Pen1, 30, 80, 90, 20)    ' Draw beam
        e.Graphics.DrawLine(Pen1, 90, 80, 90, 20)    ' Draw column
        e.Graphics.DrawLine(Pen1, 30, 20, 150, 20)    ' Draw beam
        Pen1.Dispose()

    End Sub

    ''' <summary>
    ''' Only the first dropped path is checked. Copy is the effect that allows the drop to go ahead;
    ''' None shows the no-drop cursor.
    ''' </summary>
    Private Sub Form1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragEnter

        'accept only dropped files with the .dat extension
        'this extension restriction doesn't work if the drop object is folder.
        If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
            ' FileDrop data is a string array, and (0) takes the first path. LCase lets ".DAT"
            ' pass as well.
            If LCase(System.IO.Path.GetExtension(CStr(e.Data.GetData(DataFormats.FileDrop)(0)))) = ".dat" Then
                e.Effect = DragDropEffects.Copy
            Else
                e.Effect = DragDropEffects.None
            End If
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    ''' <summary>
    ''' Repeats the extension check on the dropped path, then records its folder and name so later
    ''' dialogs open there. The file is then loaded the same way as from Button4.
    ''' </summary>
    Private Sub Form1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragDrop

        Dim location As String = CStr(e.Data.GetData(DataFormats.FileDrop)(0))
        If LCase(System.IO.Path.GetExtension(location)) = ".dat" Then
            Programpath = System.IO.Path.GetDirectoryName(location)
            LastFile = System.IO.Path.GetFileName(location)
            Label59.Text = "[" + LastFile + "]"
            ' datainput opens rfilename, so this must be set before the call.
            rfilename = location
            datainput()
        End If

    End Sub

    ''' <summary>
    ''' Opens the dialog at the last folder and file name. Cancelling returns before any shared
    ''' state changes, so the loaded model is kept.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click 'input data

        OpenFileDialog1.InitialDirectory = Programpath
        OpenFileDialog1.FileName = LastFile
        OpenFileDialog1.Filter = "Data files (*.dat) | *.dat"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.Title = "Enter or choose data file of Frame-P!"

        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then 'OK means result ready is after opendialog1.showdialog(), not OKs are done
            Exit Sub
        End If

        rfilename = OpenFileDialog1.FileName
        Programpath = System.IO.Path.GetDirectoryName(rfilename)
        LastFile = System.IO.Path.GetFileName(OpenFileDialog1.FileName)
        Label59.Text = "[" + LastFile + "]"
        datainput()  'Input the data of bar connection, nodal force and displacement from the data file

    End Sub

    ''' <summary>
    ''' Reads the model in the fixed order the save handlers write. The reset runs right after the
    ''' file opens and before any value is read, so a load starts from the same state as the Reset
    ''' button. Val turns any non-numeric field into 0, and extra fields after the expected ones are
    ''' ignored.
    ''' </summary>
    Private Sub datainput()

        Dim loopa2, intloc As Integer
        Dim bartext As String

        ' Create a StreamReader to read a text file.
        Dim objReader As TextReader = My.Computer.FileSystem.OpenTextFileReader(rfilename, System.Text.Encoding.Default)
        zapvariables()

        ' CInt rounds instead of truncating, with halves going to the even number: a count line of
        ' 2.5 gives 2 and 3.5 gives 4.
        node = CInt(Val(objReader.ReadLine))
        nel = CInt(Val(objReader.ReadLine))
        ee = Val(objReader.ReadLine)

        For loopa2 = 1 To node
            bartext = objReader.ReadLine
            ' Val skips the blank after each comma and always reads '.' as the decimal point. The
            ' comma added to each search lets a line with no comma, or a missing line, read as its
            ' first value with 0 for the rest.
            intloc = InStr(bartext & ",", ",")
            ' For the line "2.5, -1", the comma is at position 4. Left takes "2.5", and Mid from
            ' position 5 gives " -1", which reads as -1.
            x(1, loopa2) = Val(Strings.Left(bartext, intloc - 1))
            x(2, loopa2) = Val(Mid(bartext, intloc + 1))
        Next loopa2

        For loopa2 = 1 To 3 * node
            bartext = objReader.ReadLine
            intloc = InStr(bartext & ",", ",")
            ' Flags are stored per degree of freedom: node k uses indexes 3k−2, 3k−1 and 3k for x,
            ' z and rotation. The check boxes below set 1 for restrained and 0 for free.
            mfixed(loopa2) = CInt(Val(Strings.Left(bartext, intloc - 1)))
            force(loopa2) = Val(Mid(bartext, intloc + 1))
        Next loopa2

        For loopa2 = 1 To nel
            ' The five member fields are peeled off one at a time, and each pass cuts the text
            ' after the comma just used. "1, 2, 0, 0.01, 0.0001" gives start node 1, end node 2,
            ' Re 0, Area 0.01 and SecI 0.0001. The last field is read whole because no comma
            ' follows it.
            bartext = objReader.ReadLine
            intloc = InStr(bartext & ",", ",")
            nbar(1, loopa2) = CInt(Val(Strings.Left(bartext, intloc - 1)))
            bartext = Mid(bartext, intloc + 1)
            intloc = InStr(bartext & ",", ",")
            nbar(2, loopa2) = CInt(Val(Strings.Left(bartext, intloc - 1)))
            bartext = Mid(bartext, intloc + 1)
            intloc = InStr(bartext & ",", ",")
            Re(loopa2) = Val(Strings.Left(bartext, intloc - 1))
            bartext = Mid(bartext, intloc + 1)
            intloc = InStr(bartext & ",", ",")
            Area(loopa2) = Val(Strings.Left(bartext, intloc - 1))
            bartext = Mid(bartext, intloc + 1)
            SecI(loopa2) = Val(bartext)
        Next loopa2

        For loopa2 = 1 To nel
            gdist(loopa2) = Val(objReader.ReadLine)
        Next loopa2

        ' Close the file. 
        objReader.Close()

        ' These run only after every field has been read and the file closed, so they see the
        ' complete new model.
        setvariables() 'set the variables not input but needed
        setf3variables()

    End Sub 'finished input data

    ''' <summary>
    ''' Saves in the layout the loader reads, so a saved file reloads unchanged. The folder, name
    ''' and label are updated only after the writer opens. If the open throws, they keep their old
    ''' values.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click  'save displacements, reaction forces and moments

        Dim j As Integer

        SaveFileDialog1.InitialDirectory = Programpath
        SaveFileDialog1.FileName = LastFile
        SaveFileDialog1.Filter = "Data files (*.dat) | *.dat"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.Title = "Choose one data file for Frame-P!"

        If SaveFileDialog1.ShowDialog <> System.Windows.Forms.DialogResult.OK Then 'OK means result ready is after opendialog1.showdialog(), not OKs is done
            Exit Sub
        End If

        ' Create a StreamWriter to write a text file.
        Dim objWriter As TextWriter = My.Computer.FileSystem.OpenTextFileWriter(SaveFileDialog1.FileName, False, System.Text.Encoding.Default)

        Programpath = System.IO.Path.GetDirectoryName(SaveFileDialog1.FileName)
        LastFile = System.IO.Path.GetFileName(SaveFileDialog1.FileName)
        Label59.Text = "[" + LastFile + "]"

        ' Write text to the file. 
        objWriter.WriteLine(node)
        objWriter.WriteLine(nel)
        objWriter.WriteLine(ee)
        For j = 1 To node
            objWriter.WriteLine(CStr(x(1, j)) + ", " + CStr(x(2, j)))
        Next j
        For j = 1 To 3 * node
            objWriter.WriteLine(CStr(mfixed(j)) + ", " + CStr(force(j)))
        Next j
        For j = 1 To nel
            objWriter.WriteLine(CStr(nbar(1, j)) + ", " + CStr(nbar(2, j)) + ", " + CStr(Re(j)) + ", " + CStr(Area(j)) + ", " + CStr(SecI(j)))
        Next j
        For j = 1 To nel
            objWriter.WriteLine(gdist(j))
        Next j

        ' Close the file. 
        objWriter.Close()

    End Sub

    ''' <summary>
    ''' Clears the model and restores the default file name. Programpath is kept, so the next dialog
    ''' still opens in the same folder.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click  'reset all the variables
        zapvariables()
        LastFile = "frame-p.dat"
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click  'About screen
        Form4.Show()
    End Sub

    ''' <summary>
    ''' Only a positive Val is stored. Any other text, including an empty box or a text that reads
    ''' as 0, is replaced by the current ee. Writing that text back raises this event again, and
    ''' with a positive ee that second pass only stores the same value.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged 'input Young's Modulus E (modulus of elasticity) for the frame

        If Val(TextBox1.Text) > 0.0 Then
            ee = Val(TextBox1.Text)
        Else
            TextBox1.Text = CStr(ee)
        End If
        Exit Sub

    End Sub

    ''' <summary>
    ''' A negative X for node 1 is refused and the box is reset to the stored value. This keeps
    ''' x(1,1) non-negative, which every node-1 handler below relies on.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged ' input node X coord. (NO.1)

        If Val(TextBox5.Text) >= 0.0 Then
            x(1, 1) = Val(TextBox5.Text)
        Else
            TextBox5.Text = CStr(CSng(x(1, 1)))
        End If
        Exit Sub

    End Sub

    ''' <summary>
    ''' Z is the vertical coordinate and may be negative. It is stored only while node 1 has a valid
    ''' X.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged 'input node Z coord. (NO.1)

        If x(1, 1) >= 0.0 Then
            x(2, 1) = Val(TextBox4.Text)
        End If

    End Sub

    ''' <summary>
    ''' Node k's x-force is force(3k−2), so node 1 uses force(1) and its z-force below uses
    ''' force(2).
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged 'input x-direction force (NO.1)

        If x(1, 1) >= 0.0 Then
            force(1) = Val(TextBox3.Text)
        End If

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged 'input z-direction force (NO.1)

        If x(1, 1) >= 0.0 Then
            force(2) = Val(TextBox2.Text)
        End If

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged 'x-direction restrained? (NO.1)

        If x(1, 1) >= 0.0 Then
            If CheckBox2.Checked Then
                mfixed(1) = 1
            Else
                mfixed(1) = 0
            End If

        End If

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged 'z-direction restrained? (NO.1)

        If x(1, 1) >= 0.0 Then
            If CheckBox1.Checked Then
                mfixed(2) = 1
            Else
                mfixed(2) = 0
            End If
        End If

    End Sub

    Private Sub CheckBox68_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox68.CheckedChanged 'rotation restrained? (NO.1)

        If x(1, 1) >= 0.0 Then
            If CheckBox68.Checked Then
                mfixed(3) = 1
            Else
                mfixed(3) = 0
            End If
        End If

    End Sub

    ''' <summary>
    ''' Accepted only while node 1 is in use. A non-negative X stores the value and raises the node
    ''' count to 2 if it was lower. A negative entry is refused while node 3 is still in use, so a
    ''' node cannot drop out of the middle of the chain. Otherwise node 2 is removed: the count
    ''' falls to 1 and both its X and the box become -10. With nodes 1–3 in use, typing -1 here just
    ''' restores node 2's old X.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged 'input node X coord. (NO.2)

        If x(1, 1) >= 0.0 Then
            If Val(TextBox9.Text) >= 0.0 Then
                x(1, 2) = Val(TextBox9.Text)
                If node < 2 Then
                    node = 2
                End If
                TextBox114.Text = CStr(node)
            ElseIf x(1, 3) >= 0 Then
                TextBox9.Text = CStr(CSng(x(1, 2)))
            Else
                node = 1
                TextBox9.Text = "-10"
                TextBox114.Text = CStr(node)
                x(1, 2) = -10
            End If
        Else
            TextBox9.Text = "-10"
        End If

    End Sub

    ''' <summary>
    ''' Node 2 fields are stored only while node 2 has a valid X. Otherwise the box is reset to the
    ''' stored value, so input to an unused node is discarded.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged 'input node Z coord. (NO.2)

        If x(1, 2) >= 0.0 Then
            x(2, 2) = Val(TextBox8.Text)
        Else
            TextBox8.Text = CStr(x(2, 2))
        End If

    End Sub

    ''' <summary>
    ''' Node 2's forces sit at indexes 4 and 5, that is 3·2−2 and 3·2−1.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged 'input x-direction force (NO.2)

        If x(1, 2) >= 0.0 Then
            force(4) = Val(TextBox7.Text)
        Else
            TextBox7.Text = CStr(force(4))
        End If

    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged 'input z-direction force (NO.2)

        If x(1, 2) >= 0.0 Then
            force(5) = Val(TextBox6.Text)
        Else
            TextBox6.Text = CStr(force(5))
        End If

    End Sub

    ''' <summary>
    ''' For an unused node the box is forced back to unchecked. That re-raises this event, which
    ''' reaches the same branch with the box already clear.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged ' x-direction restrained? (NO.2)

        If x(1, 2) >= 0.0 Then
            If CheckBox4.Checked Then
                mfixed(4) = 1
            Else
                mfixed(4) = 0
            End If
        Else
            CheckBox4.Checked = False
        End If

    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged 'z-direction restrained? (NO.2)

        If x(1, 2) >= 0.0 Then
            If CheckBox3.Checked Then
                mfixed(5) = 1
            Else
                mfixed(5) = 0
            End If
        Else
            CheckBox3.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' The rotation flag for node k is mfixed(3k), which is 6 for node 2.
    ''' </summary>
    Private Sub CheckBox67_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox67.CheckedChanged  'rotation restrained? (NO.2)

        If x(1, 2) >= 0.0 Then
            If CheckBox67.Checked Then
                mfixed(6) = 1
            Else
                mfixed(6) = 0
            End If
        Else
            CheckBox67.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Same chain rule one step further: gated on node 2 being in use, and refused while node 4 is
    ''' in use. Removing node 3 sets the count to 2.
    ''' </summary>
    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged 'input node X coord. (NO.3)

        If x(1, 2) >= 0.0 Then
            If Val(TextBox13.Text) >= 0.0 Then
                x(1, 3) = Val(TextBox13.Text)
                If node < 3 Then
                    node = 3
                End If
                TextBox114.Text = CStr(node)
            ElseIf x(1, 4) >= 0 Then
                TextBox13.Text = CStr(CSng(x(1, 3)))
            Else
                node = 2
                TextBox13.Text = "-10"
                TextBox114.Text = CStr(node)
                x(1, 3) = -10
            End If
        Else
            TextBox13.Text = "-10"
        End If

    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged 'input node Z coord. (NO.3)

        If x(1, 3) >= 0.0 Then
            x(2, 3) = Val(TextBox12.Text)
        Else
            TextBox12.Text = CStr(x(2, 3))
        End If

    End Sub

    ''' <summary>
    ''' Node 3's forces sit at indexes 7 and 8.
    ''' </summary>
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged 'input x-direction force (NO.3)

        If x(1, 3) >= 0.0 Then
            force(7) = Val(TextBox11.Text)
        Else
            TextBox11.Text = CStr(force(7))
        End If

    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged 'input z-direction force (NO.3)

        If x(1, 3) >= 0.0 Then
            force(8) = Val(TextBox10.Text)
        Else
            TextBox10.Text = CStr(force(8))
        End If

    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged 'x-direction restrained? (NO.3)

        If x(1, 3) >= 0.0 Then
            If CheckBox6.Checked Then
                mfixed(7) = 1
            Else
                mfixed(7) = 0
            End If
        Else
            CheckBox6.Checked = False
        End If

    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged  'z-direction restrained? (NO.3)

        If x(1, 3) >= 0.0 Then
            If CheckBox5.Checked Then
                mfixed(8) = 1
            Else
                mfixed(8) = 0
            End If
        Else
            CheckBox5.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' The rotation flag for node 3 is mfixed(9).
    ''' </summary>
    Private Sub CheckBox66_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox66.CheckedChanged  'rotation restrained? (NO.3)

        If x(1, 3) >= 0.0 Then
            If CheckBox66.Checked Then
                mfixed(9) = 1
            Else
                mfixed(9) = 0
            End If
        Else
            CheckBox66.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Gated on node 3 and checked against node 5. A non-negative X raises the count to at least 4,
    ''' and removing node 4 leaves 3.
    ''' </summary>
    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged 'input node X coord. (NO.4)

        If x(1, 3) >= 0.0 Then
            If Val(TextBox17.Text) >= 0.0 Then
                x(1, 4) = Val(TextBox17.Text)
                If node < 4 Then
                    node = 4
                End If
                TextBox114.Text = CStr(node)
            ElseIf x(1, 5) >= 0 Then
                TextBox17.Text = CStr(CSng(x(1, 4)))
            Else
                node = 3
                TextBox17.Text = "-10"
                TextBox114.Text = CStr(node)
                x(1, 4) = -10
            End If
        Else
            TextBox17.Text = "-10"
        End If

    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged 'input node Z coord. (NO.4)

        If x(1, 4) >= 0.0 Then
            x(2, 4) = Val(TextBox16.Text)
        Else
            TextBox16.Text = CStr(x(2, 4))
        End If

    End Sub

    ''' <summary>
    ''' Node 4's forces sit at indexes 10 and 11.
    ''' </summary>
    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged 'input x-direction force (NO.4)

        If x(1, 4) >= 0.0 Then
            force(10) = Val(TextBox15.Text)
        Else
            TextBox15.Text = CStr(force(10))
        End If

    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged 'input z-direction force (NO.4)

        If x(1, 4) >= 0.0 Then
            force(11) = Val(TextBox14.Text)
        Else
            TextBox14.Text = CStr(force(11))
        End If

    End Sub

    ''' <summary>
    ''' The x restraint for node 4 is mfixed(3·4−2) = mfixed(10).
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged   'x-direction restrained? (NO.4)

        If x(1, 4) >= 0.0 Then
            If CheckBox8.Checked Then
                mfixed(10) = 1
            Else
                mfixed(10) = 0
            End If
        Else
            CheckBox8.Checked = False
        End If

    End Sub

End Class
