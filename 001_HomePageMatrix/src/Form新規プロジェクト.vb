''' <summary>
''' Modal dialog that returns OK from the create button or Cancel from the cancel button through
''' DialogResult; pressing Enter in the name box moves focus to the create button.
''' </summary>
Public Class Form新規プロジェクト

    Private Sub Button中止_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button中止.Click
        ' DialogResult is set before Close so the code that called ShowDialog can read Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button作成_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button作成.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub TextBox新規名_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox新規名.KeyPress
        ' Enter does not submit here; it only moves focus, so a further Enter or Space press
        ' activates the create button.
        If e.KeyChar = Microsoft.VisualBasic.vbCr Then
            Button作成.Focus()
        End If
    End Sub

    Private Sub TextBox新規名_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox新規名.TextChanged

    End Sub
End Class
