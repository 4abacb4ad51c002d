' Edits the shared dataset held in Module1.A設定 through a bound form.
Option Explicit On

Public Class Form設定

    Private Sub Form設定_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.基本BindingSource.DataSource = Module1.A設定.DatasetA1
    End Sub

    Private Sub Form設定_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Commits pending control edits so they reach the shared dataset after closing.
        Me.基本BindingSource.EndEdit()
    End Sub

End Class
