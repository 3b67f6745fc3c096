Imports System.IO

''' <summary>
''' Drives the real forms as a user would, checking the Form1 and Form3 boxes and the Module1 arrays
''' behind them.
''' </summary>
Public Class FileTests

    ''' <summary>
    ''' xUnit builds a new instance per test, so the constructor makes sure this folder exists
    ''' before each.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "frame-p-tests")

    Public Sub New()
        Directory.CreateDirectory(folder)
    End Sub

    ' Types a two-node, one-member model with every kind of value in it.
    Private Function TypeModel() As Form1
        Dim main As Form1 = Fresh()
        main.TextBox1.Text = "30000000"
        TypeNode(main, 1, "0", "0", fixes:="xzt")
        ' Node 2 at (4.5, -1.25), loads 2 and 10, restrained in z and theta only, so mfixed(4)
        ' stays 0.
        TypeNode(main, 2, "4.5", "-1.25", "2", "10", "zt")
        ' Arguments run start, end, distributed load, E/E0, area, inertia, as AssertModelShown
        ' reads back 3.5, 2, 0.002 and 0.0003.
        TypeMember(1, "1", "2", "3.5", "2", "0.002", "0.0003")
        Return main
    End Function

    ''' <summary>
    ''' Node 2's row is TextBox9 to TextBox6, CheckBox4, CheckBox3 and theta CheckBox67; CheckBox68
    ''' is node 1's theta.
    ''' </summary>
    Private Sub AssertModelShown(main As Form1)
        Dim elements As Form3 = Frame_P.My.MyProject.Forms.Form3
        Assert.Equal({"2", "1", "30000000"}, {main.TextBox114.Text, elements.TextBox256.Text, main.TextBox1.Text})
        Assert.Equal({"4.5", "-1.25", "2", "10"}, {main.TextBox9.Text, main.TextBox8.Text, main.TextBox7.Text, main.TextBox6.Text})
        Assert.Equal({False, True, True, True}, {main.CheckBox4.Checked, main.CheckBox3.Checked, main.CheckBox67.Checked, main.CheckBox68.Checked})
        Assert.Equal({"2", "2", "0.002", "0.0003", "3.5"}, {elements.TextBox4.Text, elements.TextBox3.Text, elements.TextBox2.Text, elements.TextBox1.Text, elements.TextBox257.Text})
        Assert.Equal({4.5, -1.25, 2.0, 10.0, 3.5, 0.0003}, {x(1, 2), x(2, 2), force(4), force(5), gdist(1), SecI(1)})
        Assert.Equal({1, 1, 1, 0, 1, 1}, {mfixed(1), mfixed(2), mfixed(3), mfixed(4), mfixed(5), mfixed(6)})
    End Sub

    <Fact>
    Public Sub DataClearEmptiesBothWindows()
        Dim main As Form1 = TypeModel()
        TypeNode(main, 3, "9", "0")
        TypeMember(2, "2", "3")
        main.Button3.PerformClick()
        Dim elements As Form3 = Frame_P.My.MyProject.Forms.Form3
        Assert.Equal({"1", "1", "20000000"}, {main.TextBox114.Text, elements.TextBox256.Text, main.TextBox1.Text})
        ' X of -10 marks an absent node, so nodes 2 and 3 (TextBox9, TextBox13) read -10.
        Assert.Equal({"-10", "0", "-10", "0"}, {main.TextBox9.Text, main.TextBox6.Text, main.TextBox13.Text, main.TextBox3.Text})
        Assert.False(main.CheckBox68.Checked Or main.CheckBox2.Checked)
        ' Member 2's start box, TextBox10, shows the absent mark -1; member 1 returns to 1-1 with
        ' area 0.001.
        Assert.Equal({"1", "1", "0.001", "-1", "0"}, {elements.TextBox4.Text, elements.TextBox3.Text, elements.TextBox2.Text, elements.TextBox10.Text, elements.TextBox257.Text})
        Assert.Equal({1, 1, 0, -1}, {node, nel, mfixed(3), nbar(1, 2)})
        Assert.Equal({-10.0, 0.0, 1.0}, {x(1, 2), gdist(1), Re(1)})
    End Sub

    ' Save through the save dialog, Data Clear, then Load through the open dialog.
    <Fact>
    Public Sub SaveThenLoadBringsTheModelBack()
        Dim main As Form1 = TypeModel()
        Dim file As String = Path.Combine(folder, "round.dat")
        IO.File.Delete(file)
        ChooseFile(file)
        main.Button5.PerformClick()
        Assert.Equal("[round.dat]", main.Label59.Text)
        ' The file opens with node count, member count and E0, then X, Z per node.
        Assert.Equal({"2", "1", "30000000", "0, 0", "4.5, -1.25"}, IO.File.ReadAllLines(file).Take(5).ToArray())
        main.Button3.PerformClick()
        Assert.Equal("-10", main.TextBox9.Text)
        ChooseFile(file)
        main.Button4.PerformClick()
        AssertModelShown(main)
    End Sub

    <Fact>
    Public Sub DroppedDatFileIsLoaded()
        Dim file As String = Path.Combine(folder, "dropped.dat")
        ' Nodes list X, Z, then a "restraint, load" pair per degree x, z, theta; members list
        ' start, end, E/E0, area, inertia, then their load.
        IO.File.WriteAllLines(file, {"2", "1", "30000000", "0, 0", "4.5, -1.25", "1, 0", "1, 0", "1, 0", "0, 2", "1, 10", "1, 0",
                                     "1, 2, 2, 0.002, 0.0003", "3.5"})
        Dim main As Form1 = Fresh()
        Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, {file}), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
        Raise(main, "OnDragEnter", drop)
        ' Effect starts at None, so Copy here shows the drag-enter handling accepted the file.
        Assert.Equal(DragDropEffects.Copy, drop.Effect)
        Raise(main, "OnDragDrop", drop)
        Assert.Equal("[dropped.dat]", main.Label59.Text)
        AssertModelShown(main)
    End Sub

    ' The program run on its own, Quit pressed: last-$$$.dat in its folder, then it ends.
    <Fact>
    Public Sub QuitWritesTheLastFileAndEnds()
        Dim last As String = Path.Combine(folder, "last-$$$.dat")
        IO.File.Delete(last)
        Dim program As New Diagnostics.ProcessStartInfo("mono", """" & New Uri(GetType(Form1).Assembly.CodeBase).LocalPath & """") With {.WorkingDirectory = folder, .UseShellExecute = False}
        ' Quit is where it stands in this process's own Form1, on the same display; that one is
        ' hidden while the program runs.
        Dim quit As Drawing.Rectangle = Fresh().Button2.Bounds
        ' Hidden so the child's window is the only visible title match; DoEvents applies the hide
        ' first.
        Frame_P.My.MyProject.Forms.Form1.Hide()
        Application.DoEvents()
        Using running As Diagnostics.Process = Diagnostics.Process.Start(program)
            Try
                ' Raises the found window and clicks the centre of Quit, from this Form1's button
                ' bounds relative to it.
                Diagnostics.Process.Start("xdotool", "search --sync --onlyvisible --name ""^Plane Frame"" sleep 2 windowraise mousemove --sync --window %1 " &
                                          (quit.X + quit.Width \ 2) & " " & (quit.Y + quit.Height \ 2) & " sleep 1 click 1").WaitForExit()
                Assert.True(running.WaitForExit(30000))
            Finally
                If Not running.HasExited Then running.Kill()
            End Try
        End Using
        ' zapvariables' empty model: node 1 free and unloaded at (0, 0), member 1-1 with E/E0 1,
        ' area 0.001, inertia 0.0002, load 0.
        Assert.Equal({"1", "1", "20000000", "0, 0", "0, 0", "0, 0", "0, 0", "1, 1, 1, 0.001, 0.0002", "0"}, IO.File.ReadAllLines(last))
    End Sub

End Class
