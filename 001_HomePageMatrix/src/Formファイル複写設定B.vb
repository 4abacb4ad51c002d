''' <summary>
''' Holds the file-copy settings form, which shows and hides its option controls according to which
''' checkboxes are ticked. Loading the form and changing any of its six checkboxes both run
''' visible設定, which applies two parallel cascades: serial-number option, then dictionary option,
''' then separator option, once for file names and once for folder names. On close, both binding
''' sources commit any pending edit.
''' </summary>
Public Class Formファイル複写設定B

    Private Sub Formファイル複写設定B_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Runs the cascade once at load so the controls start out matching the checkboxes' initial
        ' states.
        visible設定()
    End Sub

    Private Sub Formファイル複写設定B_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        '設定を保存
        BindingSource1.EndEdit()
        BindingSource2.EndEdit()
    End Sub

    Private Sub CheckBoxファイル名を連番化する_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxファイル名を連番化する.CheckedChanged
        visible設定()
    End Sub

    Private Sub CheckBox辞書を作成する_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxBファイル名辞書を作成する.CheckedChanged
        visible設定()
    End Sub

    Private Sub CheckBox分割して辞書を作成する_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxB分離して辞書を作成する.CheckedChanged
        visible設定()
    End Sub

    Private Sub CheckBoxフォルダ名も連番化する_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxフォルダ名を連番化する.CheckedChanged
        visible設定()
    End Sub

    Private Sub CheckBoxCフォルダ名辞書を作成する_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles CheckBoxCフォルダ名辞書を作成する.CheckedChanged
        visible設定()
    End Sub

    Private Sub CheckBoxC分割して辞書を作成する_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxC分離して辞書を作成する.CheckedChanged
        visible設定()
    End Sub
    Public Sub visible設定()
        Dim 表示する As Boolean
        表示する = CheckBoxファイル名を連番化する.Checked
        Labelファイル名番号書式.Visible = 表示する
        ComboBoxB番号書式.Visible = 表示する
        LabelBできます.Visible = 表示する
        CheckBoxBファイル名辞書を作成する.Visible = 表示する
        CheckBoxB分離して辞書を作成する.Visible = 表示する
        If 表示する = False Then
            ' Unchecking a child raises its CheckedChanged, which re-enters this routine; this
            ' nests only when a value actually changes, so it stops.
            CheckBoxBファイル名辞書を作成する.Checked = 表示する
            CheckBoxB分離して辞書を作成する.Checked = 表示する
        End If
        表示する = CheckBoxBファイル名辞書を作成する.Checked
        Label作成辞書名.Visible = 表示する
        TextBoxBファイル名辞書名.Visible = 表示する
        LabelTxt.Visible = 表示する
        ' Overrides the visibility set earlier: with serial numbering on but the dictionary off,
        ' the separator checkbox stays hidden.
        CheckBoxB分離して辞書を作成する.Visible = 表示する
        If 表示する = False Then
            CheckBoxB分離して辞書を作成する.Checked = 表示する
        End If
        表示する = CheckBoxB分離して辞書を作成する.Checked
        Label分離記号.Visible = 表示する
        ComboBoxB分離記号.Visible = 表示する

        表示する = CheckBoxフォルダ名を連番化する.Checked
        Labelフォルダ名番号書式.Visible = 表示する
        ComboBoxC番号書式.Visible = 表示する
        LabelCできます.Visible = 表示する
        CheckBoxCフォルダ名辞書を作成する.Visible = 表示する
        CheckBoxC分離して辞書を作成する.Visible = 表示する
        If 表示する = False Then
            CheckBoxCフォルダ名辞書を作成する.Checked = 表示する
            CheckBoxC分離して辞書を作成する.Checked = 表示する
        End If
        表示する = CheckBoxCフォルダ名辞書を作成する.Checked
        LabelC作成辞書名.Visible = 表示する
        TextBoxCファイル名辞書名.Visible = 表示する
        LabelTxtC.Visible = 表示する
        CheckBoxC分離して辞書を作成する.Visible = 表示する
        If 表示する = False Then
            CheckBoxC分離して辞書を作成する.Checked = 表示する
        End If
        表示する = CheckBoxC分離して辞書を作成する.Checked
        Label分離記号C.Visible = 表示する
        ComboBoxC分離記号.Visible = 表示する
    End Sub
End Class
