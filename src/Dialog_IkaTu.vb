''' <summary>
''' 一括入庫ダイアログ: shows the reagent ID, expiry and LotNo being received and asks how many
''' items of that Lot to add.
''' </summary>
Public Class Dialog_IkaTu
    Private RgSysNo As String
    Private ExpDate As String
    Private RgLotNo As String

    Public Sub New(RqRgSysNo As String, RqExpDate As String, RqLotNo As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        RgSysNo = RqRgSysNo
        ExpDate = RqExpDate
        RgLotNo = RqLotNo
    End Sub

    Private Sub Dialog_IkaTu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        TxRgSysNo.Text = RgSysNo
        ' ExpDate arrives as yyyyMMdd and is shown as yyyy/MM/dd; any other form is shown as it is.
        If ExpDate IsNot Nothing AndAlso ExpDate.Length = 8 Then
            TxExpDate.Text = ExpDate.Insert(6, "/").Insert(4, "/")
        Else
            TxExpDate.Text = ExpDate
        End If
        TxLotNo.Text = RgLotNo
        Me.ActiveControl = NuCnt
    End Sub

    '************************************************
    '　　入庫数　返却用関数
    '************************************************
    ''' <summary>
    ''' The count entered when closed with OK; 0 when cancelled, so the caller adds no row.
    ''' </summary>
    Public Function GetNyoKoCnt() As Integer
        If Me.DialogResult <> Windows.Forms.DialogResult.OK Then
            Return 0
        End If
        Return CInt(NuCnt.Value)
    End Function

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

End Class
