''' <summary>
''' Enter and Esc both answer OK, through the designer's AcceptButton and CancelButton.
''' </summary>
Public Class MessegeOKDialog

    Public Sub New(FormTxt As String, MsgTxt As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.Text = FormTxt
        Label1.Text = MsgTxt

    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

End Class
