Public Class Form4

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = Form1.Text + Chr(13) + Chr(10) + version + "  " + stardate + Chr(13) + Chr(10) + Chr(13) + Chr(10) +
            "Nodes are entered on the main window, in order: X, Z, the x and z loads (kN) and the x, z" + Chr(13) + Chr(10) +
            "and rotation restraints. A negative X removes the last node." + Chr(13) + Chr(10) +
            "Members are entered on the element window, in order: start and end node, E/E0, area," + Chr(13) + Chr(10) +
            "moment of inertia and distributed load (kN/m). A start node of 0 or less removes the last." + Chr(13) + Chr(10) + Chr(13) + Chr(10) +
            "Analyze solves the frame and shows displacements, member forces and reactions." + Chr(13) + Chr(10) +
            "Shift + Analyze previews the members." + Chr(13) + Chr(10) +
            "Load and Save read and write a .dat file; a .dat file can also be dropped on the main" + Chr(13) + Chr(10) +
            "window. Data Clear empties both windows." + Chr(13) + Chr(10) +
            "Quit writes the model to last-$$$.dat in the last folder used and ends."
    End Sub

End Class
