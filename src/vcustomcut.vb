''' <summary>
''' Custom video settings, opened by "Custom..." in Form1's quality list for a video format.
''' mcvCustom.myinitializeV fills the lists.
''' </summary>
Public Class vcustomcut
    ''' <summary>
    ''' Lists that myinitializeV refilled (Form1.first = 1) start at their first entries; otherwise
    ''' the user's last choices stay.
    ''' </summary>
    Private Sub vcustomcut_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible AndAlso Form1.first = 1 Then
            For Each list As ComboBox In New ComboBox() {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5}
                list.SelectedIndex = 0
            Next
            Form1.first = 0
        End If
    End Sub
End Class
