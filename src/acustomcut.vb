''' <summary>
''' Custom audio settings, opened by "Custom..." in Form1's quality list for an audio format.
''' mcaCustom.myinitializeA fills the list.
''' </summary>
Public Class acustomcut
    ''' <summary>
    ''' A list that myinitializeA refilled (Form1.afirst = 1) starts at its first entry; otherwise
    ''' the user's last choice stays.
    ''' </summary>
    Private Sub acustomcut_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible AndAlso Form1.afirst = 1 Then
            ComboBox5.SelectedIndex = 0
            Form1.afirst = 0
        End If
    End Sub
End Class
