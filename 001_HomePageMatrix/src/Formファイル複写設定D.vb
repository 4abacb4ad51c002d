''' <summary>
''' On load, commits any pending edit held in F複写BindingSource; the FormClosed handler does nothing.
''' </summary>
Public Class Formファイル複写設定D

    Private Sub Formファイル複写設定D_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub
    Private Sub Formファイル複写設定D_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.F複写BindingSource.EndEdit()
    End Sub
End Class
