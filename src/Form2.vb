''' <summary>
''' Provides a form that is driven mostly from the keyboard. On key release, Escape and F1 go to the
''' back and file-output button handlers. Enter, Up and Down move focus between controls, and Delete
''' and End clear an editable text box. Two pairs of helpers show or hide the small and medium
''' message labels by setting their text, Enabled and Visible state together.
''' </summary>
Public Class Form2
    Private Const TableName As String = "テーブル名"

    '********************************************************************************
    'メソッド(Public)
    '********************************************************************************
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    '********************************************************************************
    '* KeyUp キー押下
    '********************************************************************************
    Private Sub Form2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Escape
                'ESC→戻る
                Call BtModRi_Click(Me, e)

            ' F1 goes through the same confirmation dialog as clicking the file-output button.
            Case Keys.F1
                'F1→ファイル出力
                Call BtLst_Click(Me, e)

            ' F5, F9 and F12 fall through with no action, but the event is still marked handled
            ' below.
            Case Keys.F5
                Exit Select

            Case Keys.F9
                Exit Select

            Case Keys.F12
                Exit Select

            Case Keys.Enter
                Try
                    ' Enter only advances focus when the control has IME off or not controlled, so
                    ' Enter in an IME-active field is left for text input. If no control is
                    ' active, ActiveControl is Nothing and the empty Catch absorbs the resulting
                    ' exception.
                    If Me.ActiveControl.ImeMode = ImeMode.Off Or Me.ActiveControl.ImeMode = ImeMode.NoControl Then
                        Me.ProcessTabKey(Not e.Shift)
                    End If
                Catch ex As Exception
                End Try
            Case Keys.Down
                ' ProcessTabKey(True) moves forward in tab order. Down therefore goes forward and
                ' Shift+Down goes backward, while Up uses the opposite direction.
                Me.ProcessTabKey(Not e.Shift)
            Case Keys.Up
                Me.ProcessTabKey(e.Shift)
            Case Keys.Delete
                ' Delete and End both clear the whole text, but only for a TextBox that is not
                ' ReadOnly. Other control types are left alone.
                If TypeOf Me.ActiveControl Is TextBox Then
                    If CType(Me.ActiveControl, TextBox).ReadOnly = False Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
            Case Keys.End
                If TypeOf Me.ActiveControl Is TextBox Then
                    If CType(Me.ActiveControl, TextBox).ReadOnly = False Then
                        Me.ActiveControl.Text = String.Empty
                    End If
                End If
        End Select
        ' Runs for every key, including keys not listed above.
        e.Handled = True
    End Sub

    '********************************************************************************
    'BtModRi 戻る
    '********************************************************************************
    Private Sub BtModRi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModRi.Click

        Me.Close()

    End Sub

    '********************************************************************************
    'BtLst 全レコードをファイル出力
    '********************************************************************************
    Private Sub BtLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtLst.Click
        Dim StrMsg As String
        Dim stsMsgBox As DialogResult

        '確認メッセージ'
        StrMsg = "全レコードをファイルへ出力します。よろしいですか?" _
               & vbCrLf & "(この作業は時間がかかります。)"

        'メッセージボックス表示'
        stsMsgBox = MessageBox.Show(StrMsg, "ファイル出力処理", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Choosing No leaves the handler before any output work.
        If stsMsgBox = DialogResult.No Then
            Exit Sub
        End If

    End Sub

    '********************************************************************************
    'ラベル消去
    '********************************************************************************
    Private Sub SubMsgClr()
        '小メッセージ消去'
        LbShoMsg.Text = ""
        ' Setting Enabled and Visible along with the text keeps the label state consistent with
        ' SubShoMsg, which sets all three back.
        LbShoMsg.Enabled = False
        LbShoMsg.Visible = False
        '中メッセージ消去'
        LbChuMsg.Text = ""
        LbChuMsg.Enabled = False
        LbChuMsg.Visible = False
    End Sub

    '********************************************************************************
    'ラベル表示
    '********************************************************************************
    Private Sub SubShoMsg(ByVal Msg As String)
        '小メッセージ表示'
        LbShoMsg.Text = Msg
        LbShoMsg.Enabled = True
        LbShoMsg.Visible = True
    End Sub

    ''' <summary>
    ''' Mirrors SubShoMsg for the medium label, and SubMsgClr undoes both.
    ''' </summary>
    Private Sub SubChuMsg(ByVal Msg As String)
        '中メッセージ表示'
        LbChuMsg.Text = Msg
        LbChuMsg.Enabled = True
        LbChuMsg.Visible = True
    End Sub

End Class
