''' <summary>
''' Shows the item passed in by the caller (control number, name, lot number, and optional start and
''' end dates as yyyyMMdd strings) and lets the user set usage dates with two checkboxes and pick an
''' outcome with radio buttons. On OK, SubDaUsedUpd asks for operator initials, builds status codes
''' from the controls and sends them through Cl_RgShuKo.RgUsedUpd. The UsedUpdDone flag carries the
''' result back to the OK handler. The dialog closes with OK only when the update returns 1. Cancel
''' closes it without any update.
''' </summary>
Public Class Dialog_Shuko
    Private RgCtrlNoDtl As String
    Private RgName As String
    Private RgLotNo As String
    Private UseSta As String
    Private UseEnd As String
    ''' <summary>
    ''' Set only by SubDaUsedUpd and read by OK_Button_Click right after it returns.
    ''' </summary>
    Private UsedUpdDone As Boolean

    Public Sub New(RqRgCtrlNoDtl As String,
                   RqRgName As String,
                   RqLotNo As String,
                   RqUseSta As String,
                   RqUseEnd As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        RgCtrlNoDtl = RqRgCtrlNoDtl
        RgName = RqRgName
        RgLotNo = RqLotNo
        UseSta = RqUseSta
        UseEnd = RqUseEnd
    End Sub

    Private Sub Dialog_ShuKo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        TxRgCtrlNoDtl.Text = RgCtrlNoDtl
        TxRgName.Text = RgName
        TxLotNo.Text = RgLotNo
        ' A blank start date hides the picker and checks ChSta; otherwise the yyyyMMdd string is
        ' parsed into the picker.
        If Not String.IsNullOrWhiteSpace(UseSta) Then
            ' Inserting at index 6 before index 4 keeps the first index valid, turning yyyyMMdd
            ' into yyyy/MM/dd for the Date conversion.
            DtUseSta.Value = CType(UseSta.Insert(6, "/").Insert(4, "/"), Date)
            ChSta.Checked = False
        Else
            DtUseSta.Visible = False
            ChSta.Checked = True
        End If
        If Not String.IsNullOrWhiteSpace(UseEnd) Then
            DtUseEnd.Value = CType(UseEnd.Insert(6, "/").Insert(4, "/"), Date)
            ChEnd.Checked = False
            GrpUse.Visible = True
        Else
            DtUseEnd.Visible = False
            ChEnd.Checked = True
            GrpUse.Visible = False
        End If
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        SubDaUsedUpd()
        If Not UsedUpdDone Then Exit Sub
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    ''' <summary>
    ''' Checking ChSta also checks ChEnd, and that fires ChEnd's handler, which hides the end picker
    ''' and GrpUse.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles ChSta.CheckedChanged
        If ChSta.Checked Then
            DtUseSta.Visible = False
            If Not ChEnd.Checked Then
                ChEnd.Checked = True
            End If
        Else
            DtUseSta.Visible = True
        End If
    End Sub
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles ChEnd.CheckedChanged
        If ChEnd.Checked Then
            DtUseEnd.Visible = False
            GrpUse.Visible = False
        Else
            DtUseEnd.Visible = True
            GrpUse.Visible = True
        End If
    End Sub


    Private Sub SubDaUsedUpd()

        ' Reset first so that an earlier success cannot let a later, aborted or failed attempt
        ' close the dialog.
        UsedUpdDone = False
        Dim InputTanto As String = FcTantoInput()
        If String.IsNullOrWhiteSpace(InputTanto) Then
            Exit Sub
        End If

        Dim ClRgShuKo As Cl_RgShuKo
        Dim RtnCode As Integer
        Dim UdSta As Byte = CByte(0)
        Dim UdStaSta As String = String.Empty
        Dim UdStaEnd As String = String.Empty
        Dim UdSuc As Byte = CByte(0)
        Dim UdSucCod As String = String.Empty

        ' UdSta is 1 when only a start date is kept and 9 when both dates are kept; any other
        ' checkbox state leaves it 0 with empty date strings.
        If ChSta.Checked = False And ChEnd.Checked = True Then
            UdSta = CByte(1)
            UdStaSta = Convert.ToString(Format(DtUseSta.Value, "yyyyMMdd"))
        ElseIf ChSta.Checked = False And ChEnd.Checked = False Then
            UdSta = CByte(9)
            UdStaSta = Convert.ToString(Format(DtUseSta.Value, "yyyyMMdd"))
            UdStaEnd = Convert.ToString(Format(DtUseEnd.Value, "yyyyMMdd"))
        End If

        ' Any choice other than RbOk sets UdSuc to 1, with code "1", "2" or "3" from the checked
        ' radio, or an empty code if none of those three is checked.
        If RbOk.Checked = False Then
            UdSuc = CByte(1)
            If RbExpOut.Checked Then
                UdSucCod = "1"
            ElseIf RbDown.Checked Then
                UdSucCod = "2"
            ElseIf RbBreak.Checked Then
                UdSucCod = "3"
            End If
        End If

        ClRgShuKo = New Cl_RgShuKo()
        ' The second argument is fixed at 1, and only a return value of 1 counts as success.
        RtnCode = ClRgShuKo.RgUsedUpd(TxRgCtrlNoDtl.Text.Trim, 1, UdSta, UdStaSta, UdStaEnd,
                                      UdSuc, UdSucCod, InputTanto)
        ' A failed update keeps the dialog open.
        If RtnCode <> 1 Then
            MessageBox.Show("使用データの更新に失敗しました。", "使用データ更新失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        UsedUpdDone = True

    End Sub
    Public Function FcTantoInput() As String

        Me.ActiveControl.ImeMode = Windows.Forms.ImeMode.Off

        Dim returnValue As String = InputBox("操作した担当者のイニシャルを入力してください。" & vbCr & vbLf &
                                             vbCr & vbLf &
                                             "空欄またはキャンセルの場合、処理を中止します。", "操作担当記録")
        ' A blank entry or Cancel returns String.Empty, which makes SubDaUsedUpd stop before any
        ' update.
        If Not String.IsNullOrWhiteSpace(returnValue) Then

            ' Input is cut to at most 10 characters, so a 12-character entry keeps its first 10.
            Return returnValue.Substring(0, Math.Min(10, returnValue.Length))

        End If

        Return String.Empty

    End Function

End Class
