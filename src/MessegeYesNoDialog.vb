''' <summary>
''' Yes/no prompt whose constructor sets the caption and message; each button stores its answer in
''' DialogResult and closes, so ShowDialog returns it.
''' </summary>
Public Class MessegeYesNoDialog

    Public Sub New(FormTxt As String, MsgTxt As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.Text = FormTxt
        Label1.Text = MsgTxt

    End Sub

    Private Sub Yes_Button_Click(sender As Object, e As EventArgs) Handles Yes_Button.Click

        ' Set before Close so that ShowDialog returns Yes to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()

    End Sub

    Private Sub No_Button_Click(sender As Object, e As EventArgs) Handles No_Button.Click

        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()

    End Sub

End Class
