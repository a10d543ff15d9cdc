''' <summary>
''' Closes the form when the Escape key is released or the back button is clicked. Both paths share
''' the one close handler.
''' </summary>
Public Class Form1

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    '*****************************************************************************
    '* キー押下
    '*****************************************************************************
    Private Sub Form1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Only Escape is acted on here. The key event arguments are passed on as plain EventArgs,
        ' so the back handler runs exactly as it would for a click.
        Select Case e.KeyCode
            Case Keys.Escape
                'ESC→戻る
                Call BtModri_Click(Me, e)
        End Select
    End Sub

    '*****************************************************************************
    '* BtModri 戻る
    '*****************************************************************************
    Private Sub BtModri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModri.Click

        Me.Close()

    End Sub

End Class
