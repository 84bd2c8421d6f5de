''' <summary>
''' Start screen: on load it takes the shared title, and its button opens a new drawing window and
''' then hides itself.
''' </summary>
Public Class StarUp_frm
    Private Sub StarUp_frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = SoftTitle
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim frm As New frmBase
        frm.Show()
        Me.Hide()
    End Sub
End Class
