Public Class Main

    ''' <summary>
    ''' The README form opens unless its check box was ticked before.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.NoViewReadMe = False Then
            browser.Show()
        End If
    End Sub

    Private Sub NotifyIcon1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        Me.Show()
        Me.Activate()
    End Sub
End Class
