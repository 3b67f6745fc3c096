' Binds five text boxes to the stored values at index 51: while nbar(1, 51) is above zero, each
' edit is parsed with Val and stored; otherwise the box is reset from the stored value, which
' undoes the edit.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Private Sub TextBox254_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox254.TextChanged

        If nbar(1, 51) > 0 Then
            ' Val reads only the leading number, so "12abc" stores 12 and "abc" stores 0.
            nbar(2, 51) = Val(TextBox254.Text)
            ' Called only after the new value has been stored.
            nodewarning(nbar(2, 51), TextBox254, "0")
        Else
            TextBox254.Text = CStr(nbar(2, 51))
        End If

    End Sub

    Private Sub TextBox253_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox253.TextChanged

        If nbar(1, 51) > 0 Then
            ' Unlike the nbar(2, 51) box, no nodewarning call follows the store.
            Re(51) = Val(TextBox253.Text)
        Else
            TextBox253.Text = CStr(Re(51))
        End If

    End Sub

    Private Sub TextBox252_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox252.TextChanged

        If nbar(1, 51) > 0 Then
            Area(51) = Val(TextBox252.Text)
        Else
            TextBox252.Text = CStr(Area(51))
        End If

    End Sub

    Private Sub TextBox251_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox251.TextChanged

        If nbar(1, 51) > 0 Then
            SecI(51) = Val(TextBox251.Text)
        Else
            TextBox251.Text = CStr(SecI(51))
        End If

    End Sub

    Private Sub TextBox307_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox307.TextChanged

        If nbar(1, 51) > 0 Then
            ' An empty box stores 0 here, because Val gives 0 for it.
            gdist(51) = Val(TextBox307.Text)
        Else
            TextBox307.Text = CStr(gdist(51))
        End If

    End Sub

End Class
