''' <summary>
''' On load, fills Label1 with Form1's title, the version and stardate strings, and a fixed guide to
''' entering nodes and members, analysing, file handling and quitting.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form1 here is its default instance, so the title shown is whatever that window carries
        ' when this form loads; vbCrLf breaks the lines.
        Label1.Text = Form1.Text + vbCrLf + version + "  " + stardate + vbCrLf + vbCrLf +
            "Nodes are entered on the main window, in order: X, Z, the x and z loads (kN) and the x, z" + vbCrLf +
            "and rotation restraints. A negative X removes the last node." + vbCrLf +
            "Members are entered on the element window, in order: start and end node, E/E0, area," + vbCrLf +
            "moment of inertia and distributed load (kN/m). A start node of 0 or less removes the last." + vbCrLf + vbCrLf +
            "Analyze solves the frame and shows displacements, member forces and reactions." + vbCrLf +
            "Shift + Analyze previews the members." + vbCrLf +
            "Load and Save read and write a .dat file; a .dat file can also be dropped on the main" + vbCrLf +
            "window. Data Clear empties both windows." + vbCrLf +
            "Quit writes the model to last-$$$.dat in the last folder used and ends."
    End Sub

End Class
