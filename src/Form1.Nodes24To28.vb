' Handles input for nodes 24 to 28: text boxes fill x(1,n), x(2,n) and two force entries per node,
' and check boxes set mfixed flags to 1 or 0. Node n owns slots 3n-2, 3n-1 and 3n in force and
' mfixed, so node 25 uses 73 to 75. Every handler for node n acts only while x(1,n) >= 0. The box
' that sets x(1,n) also needs x(1,n-1) >= 0, so nodes are entered in order. A negative x(1,n)
' removes node n by storing -10 and lowering node to n-1, unless a later node is still set.
' TextBox114 shows node after each change to x(1,n).
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these controls; TextBox114 is
    ''' only written here, as the display of node.
    ''' </summary>
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox70 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox71 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox72 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox73 As System.Windows.Forms.CheckBox

#Region "Nodes 24 to 28"

    ''' <summary>
    ''' Sets mfixed(71) (3*24-1) only while x(1,24) &gt;= 0; otherwise the box is forced back to
    ''' unchecked, which raises this handler again, and that second pass finds the box already
    ''' unchecked and changes nothing.
    ''' </summary>
    Private Sub CheckBox47_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox47.CheckedChanged
        If x(1, 24) >= 0 Then
            If CheckBox47.Checked = True Then
                mfixed(71) = 1
            Else
                mfixed(71) = 0
            End If
        Else
            CheckBox47.Checked = False
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Third slot of node 24: 3*24 = 72.
    ''' </summary>
    Private Sub CheckBox73_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox73.CheckedChanged
        If x(1, 24) >= 0 Then
            If CheckBox73.Checked = True Then
                mfixed(72) = 1
            Else
                mfixed(72) = 0
            End If
        Else
            CheckBox73.Checked = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Sets x(1,25), which brings node 25 into being; it is allowed only after x(1,24) &gt;= 0. A
    ''' nonnegative entry raises node to 25 but never lowers it, e.g. typing 4 while node is 27
    ''' stores 4 and leaves node at 27. Val reads the leading number and returns 0 for empty or
    ''' non-numeric text, so clearing the box stores 0 and counts as a present node.
    ''' </summary>
    Private Sub TextBox101_TextChanged(sender As Object, e As EventArgs) Handles TextBox101.TextChanged
        If x(1, 24) >= 0 Then
            If Val(TextBox101.Text) >= 0 Then
                x(1, 25) = Val(TextBox101.Text)
                If node < 25 Then
                    node = 25
                End If
                TextBox114.Text = node
            ElseIf x(1, 26) >= 0 Then
                ' A negative entry cannot remove node 25 while x(1,26) >= 0, so the stored value
                ' is written back, and that assignment runs this handler again with the old value.
                TextBox101.Text = CSng(x(1, 25))
                Exit Sub
            Else
                ' With no node 26, a negative entry drops node 25: node falls back to 24 and
                ' x(1,25) becomes -10, which every guard here reads as absent. The Text assignment
                ' re-enters this handler first, so x(1,25) is written last.
                node = 24
                TextBox101.Text = "-10"
                TextBox114.Text = node
                x(1, 25) = -10
            End If
        Else
            ' Node 24 is absent, so the box is held at -10 whatever is typed.
            TextBox101.Text = "-10"
        End If
    End Sub
    ''' <summary>
    ''' x(2,25) is kept only while x(1,25) &gt;= 0; otherwise the box is refilled from the stored
    ''' value, and that assignment raises this handler once more.
    ''' </summary>
    Private Sub TextBox100_TextChanged(sender As Object, e As EventArgs) Handles TextBox100.TextChanged
        If x(1, 25) >= 0 Then
            x(2, 25) = Val(TextBox100.Text)
        Else
            TextBox100.Text = x(2, 25)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' First force slot of node 25 is 3*25-2 = 73; edits are kept only while x(1,25) &gt;= 0, else
    ''' the stored force is shown again.
    ''' </summary>
    Private Sub TextBox99_TextChanged(sender As Object, e As EventArgs) Handles TextBox99.TextChanged
        If x(1, 25) >= 0 Then
            force(73) = Val(TextBox99.Text)
        Else
            TextBox99.Text = force(73)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Second force slot of node 25, 3*25-1 = 74.
    ''' </summary>
    Private Sub TextBox98_TextChanged(sender As Object, e As EventArgs) Handles TextBox98.TextChanged
        If x(1, 25) >= 0 Then
            force(74) = Val(TextBox98.Text)
        Else
            TextBox98.Text = force(74)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' mfixed(73) to mfixed(75) hold 1 or 0 for the three slots of node 25; an absent node leaves
    ''' the flag unchanged and unchecks the box.
    ''' </summary>
    Private Sub CheckBox50_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox50.CheckedChanged
        If x(1, 25) >= 0 Then
            If CheckBox50.Checked = True Then
                mfixed(73) = 1
            Else
                mfixed(73) = 0
            End If
        Else
            CheckBox50.Checked = False
            Exit Sub
        End If
    End Sub
    Private Sub CheckBox49_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox49.CheckedChanged
        If x(1, 25) >= 0 Then
            If CheckBox49.Checked = True Then
                mfixed(74) = 1
            Else
                mfixed(74) = 0
            End If
        Else
            CheckBox49.Checked = False
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Third slot of node 25, 3*25 = 75, which has a flag but no force entry here.
    ''' </summary>
    Private Sub CheckBox72_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox72.CheckedChanged
        If x(1, 25) >= 0 Then
            If CheckBox72.Checked = True Then
                mfixed(75) = 1
            Else
                mfixed(75) = 0
            End If
        Else
            CheckBox72.Checked = False
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Same rules as TextBox101, shifted one node: needs x(1,25) &gt;= 0, raises node to at least
    ''' 26, and refuses removal while x(1,27) &gt;= 0.
    ''' </summary>
    Private Sub TextBox105_TextChanged(sender As Object, e As EventArgs) Handles TextBox105.TextChanged
        If x(1, 25) >= 0 Then
            If Val(TextBox105.Text) >= 0 Then
                x(1, 26) = Val(TextBox105.Text)
                If node < 26 Then
                    node = 26
                End If
                TextBox114.Text = node
            ElseIf x(1, 27) >= 0 Then
                TextBox105.Text = CSng(x(1, 26))
                Exit Sub
            Else
                ' Node 26 is removed: node returns to 25 and x(1,26) is set to -10 after the text
                ' change.
                node = 25
                TextBox105.Text = "-10"
                TextBox114.Text = node
                x(1, 26) = -10
            End If
        Else
            TextBox105.Text = "-10"
        End If
    End Sub
    ''' <summary>
    ''' x(2,26) is accepted only while x(1,26) &gt;= 0.
    ''' </summary>
    Private Sub TextBox104_TextChanged(sender As Object, e As EventArgs) Handles TextBox104.TextChanged
        If x(1, 26) >= 0 Then
            x(2, 26) = Val(TextBox104.Text)
        Else
            TextBox104.Text = x(2, 26)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Force slots of node 26 are 3*26-2 = 76 and 77.
    ''' </summary>
    Private Sub TextBox103_TextChanged(sender As Object, e As EventArgs) Handles TextBox103.TextChanged
        If x(1, 26) >= 0 Then
            force(76) = Val(TextBox103.Text)
        Else
            TextBox103.Text = force(76)
            Exit Sub
        End If
    End Sub
    Private Sub TextBox102_TextChanged(sender As Object, e As EventArgs) Handles TextBox102.TextChanged
        If x(1, 26) >= 0 Then
            force(77) = Val(TextBox102.Text)
        Else
            TextBox102.Text = force(77)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Flags for node 26 are mfixed(76) to mfixed(78).
    ''' </summary>
    Private Sub CheckBox52_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox52.CheckedChanged
        If x(1, 26) >= 0 Then
            If CheckBox52.Checked = True Then
                mfixed(76) = 1
            Else
                mfixed(76) = 0
            End If
        Else
            CheckBox52.Checked = False
            Exit Sub
        End If
    End Sub
    Private Sub CheckBox51_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox51.CheckedChanged
        If x(1, 26) >= 0 Then
            If CheckBox51.Checked = True Then
                mfixed(77) = 1
            Else
                mfixed(77) = 0
            End If
        Else
            CheckBox51.Checked = False
            Exit Sub
        End If
    End Sub
    Private Sub CheckBox71_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox71.CheckedChanged
        If x(1, 26) >= 0 Then
            If CheckBox71.Checked = True Then
                mfixed(78) = 1
            Else
                mfixed(78) = 0
            End If
        Else
            CheckBox71.Checked = False
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Node 27 version of the same handler: needs x(1,26) &gt;= 0 and blocks removal while x(1,28)
    ''' &gt;= 0.
    ''' </summary>
    Private Sub TextBox109_TextChanged(sender As Object, e As EventArgs) Handles TextBox109.TextChanged
        If x(1, 26) >= 0 Then
            If Val(TextBox109.Text) >= 0 Then
                x(1, 27) = Val(TextBox109.Text)
                If node < 27 Then
                    node = 27
                End If
                TextBox114.Text = node
            ElseIf x(1, 28) >= 0 Then
                TextBox109.Text = CSng(x(1, 27))
                Exit Sub
            Else
                ' Node 27 is removed: node returns to 26 and x(1,27) becomes -10.
                node = 26
                TextBox109.Text = "-10"
                TextBox114.Text = node
                x(1, 27) = -10
            End If
        Else
            TextBox109.Text = "-10"
        End If
    End Sub
    ''' <summary>
    ''' x(2,27) is accepted only while x(1,27) &gt;= 0.
    ''' </summary>
    Private Sub TextBox108_TextChanged(sender As Object, e As EventArgs) Handles TextBox108.TextChanged
        If x(1, 27) >= 0 Then
            x(2, 27) = Val(TextBox108.Text)
        Else
            TextBox108.Text = x(2, 27)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Force slots of node 27 are 3*27-2 = 79 and 80.
    ''' </summary>
    Private Sub TextBox107_TextChanged(sender As Object, e As EventArgs) Handles TextBox107.TextChanged
        If x(1, 27) >= 0 Then
            force(79) = Val(TextBox107.Text)
        Else
            TextBox107.Text = force(79)
            Exit Sub
        End If
    End Sub
    Private Sub TextBox106_TextChanged(sender As Object, e As EventArgs) Handles TextBox106.TextChanged
        If x(1, 27) >= 0 Then
            force(80) = Val(TextBox106.Text)
        Else
            TextBox106.Text = force(80)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Flags for node 27 are mfixed(79) to mfixed(81).
    ''' </summary>
    Private Sub CheckBox54_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox54.CheckedChanged
        If x(1, 27) >= 0 Then
            If CheckBox54.Checked = True Then
                mfixed(79) = 1
            Else
                mfixed(79) = 0
            End If
        Else
            CheckBox54.Checked = False
            Exit Sub
        End If
    End Sub
    Private Sub CheckBox53_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox53.CheckedChanged
        If x(1, 27) >= 0 Then
            If CheckBox53.Checked = True Then
                mfixed(80) = 1
            Else
                mfixed(80) = 0
            End If
        Else
            CheckBox53.Checked = False
            Exit Sub
        End If
    End Sub
    Private Sub CheckBox70_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox70.CheckedChanged
        If x(1, 27) >= 0 Then
            If CheckBox70.Checked = True Then
                mfixed(81) = 1
            Else
                mfixed(81) = 0
            End If
        Else
            CheckBox70.Checked = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Last node of this group: unlike the earlier handlers, no later node is checked, so any
    ''' negative entry removes node 28 at once.
    ''' </summary>
    Private Sub TextBox113_TextChanged(sender As Object, e As EventArgs) Handles TextBox113.TextChanged
        If x(1, 27) >= 0 Then
            If Val(TextBox113.Text) >= 0 Then
                x(1, 28) = Val(TextBox113.Text)
                If node < 28 Then
                    node = 28
                End If
                TextBox114.Text = node
            Else
                ' node returns to 27 and x(1,28) becomes -10 once the re-entrant text change has
                ' run.
                node = 27
                TextBox113.Text = "-10"
                TextBox114.Text = node
                x(1, 28) = -10
            End If
        Else
            TextBox113.Text = "-10"
        End If
    End Sub
    ''' <summary>
    ''' x(2,28) is accepted only while x(1,28) &gt;= 0.
    ''' </summary>
    Private Sub TextBox112_TextChanged(sender As Object, e As EventArgs) Handles TextBox112.TextChanged
        If x(1, 28) >= 0 Then
            x(2, 28) = Val(TextBox112.Text)
        Else
            TextBox112.Text = x(2, 28)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Force slots of node 28 are 3*28-2 = 82 and 83.
    ''' </summary>
    Private Sub TextBox111_TextChanged(sender As Object, e As EventArgs) Handles TextBox111.TextChanged
        If x(1, 28) >= 0 Then
            force(82) = Val(TextBox111.Text)
        Else
            TextBox111.Text = force(82)
            Exit Sub
        End If
    End Sub
    Private Sub TextBox110_TextChanged(sender As Object, e As EventArgs) Handles TextBox110.TextChanged
        If x(1, 28) >= 0 Then
            force(83) = Val(TextBox110.Text)
        Else
            TextBox110.Text = force(83)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Flags for node 28 are mfixed(82) to mfixed(84), 3*28 = 84 being the last slot.
    ''' </summary>
    Private Sub CheckBox56_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox56.CheckedChanged
        If x(1, 28) >= 0 Then
            If CheckBox56.Checked = True Then
                mfixed(82) = 1
            Else
                mfixed(82) = 0
            End If
        Else
            CheckBox56.Checked = False
            Exit Sub
        End If
    End Sub
    Private Sub CheckBox55_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox55.CheckedChanged
        If x(1, 28) >= 0 Then
            If CheckBox55.Checked = True Then
                mfixed(83) = 1
            Else
                mfixed(83) = 0
            End If
        Else
            CheckBox55.Checked = False
            Exit Sub
        End If
    End Sub
    Private Sub CheckBox69_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox69.CheckedChanged
        If x(1, 28) >= 0 Then
            If CheckBox69.Checked = True Then
                mfixed(84) = 1
            Else
                mfixed(84) = 0
            End If
        Else
            CheckBox69.Checked = False
            Exit Sub
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Form5 here is the Visual Basic default instance of that form, so clicks while it is open
    ''' reuse the same window.
    ''' </summary>
    Private Sub Label51_Click(sender As Object, e As EventArgs) Handles Label51.Click
        Form5.Show()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit dispose; the Finally makes the base
        ' Form dispose run even if that throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
