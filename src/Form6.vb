''' <summary>
''' Constants of the calculation. Each preset box fills its field with the constant and locks it,
''' as Form4's preset boxes do; unchecking blanks the field and unlocks it.
''' </summary>
Public Class Form6

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            ce1.Text = 0.08206
            ce1.Enabled = False
        End If
        If CheckBox3.Checked = False Then
            ce1.Text = ""
            ce1.Enabled = True
        End If
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            ce2.Text = 64
            ce2.Enabled = False
        End If
        If CheckBox4.Checked = False Then
            ce2.Text = ""
            ce2.Enabled = True
        End If
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            ce3.Text = 0.667
            ce3.Enabled = False
        End If
        If CheckBox5.Checked = False Then
            ce3.Text = ""
            ce3.Enabled = True
        End If
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            ce4.Text = 9.97
            ce4.Enabled = False
        End If
        If CheckBox7.Checked = False Then
            ce4.Text = ""
            ce4.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Form4.Button4 shows this same default instance again, so closing the window only hides it
    ''' and the constants stay for the results.
    ''' </summary>
    Private Sub Form6_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

End Class
