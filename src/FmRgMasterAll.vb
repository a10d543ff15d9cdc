' A Windows Forms editing screen for the RgMsMaster table, shown in a grid. The form loads the
' table into a typed dataset when it opens. Save and delete write changes back through the table
' adapter. Function keys mirror the buttons. Closing the form runs a table copy whenever the
' SecondDB_Use setting is on.
Option Strict On
Option Explicit On

Imports System.Data.OleDb

Public Class FmRgMasterAll

    '/// テーブル名
    Private Const TableName As String = "RgMsMaster"        '実体テーブル名と一致が必要

    Private Sub FmRgMasterAll_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim ret As System.Windows.Forms.DialogResult
        ' The user is warned that changes made here are not logged, and Cancel closes the form.
        ret = MessageBox.Show("【警告】この画面で操作した内容はログに記録されません。" & vbCrLf & "表示しているコードがわからない場合、操作しないでください。", "試薬マスター一覧入力", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)

        If (ret = Windows.Forms.DialogResult.Cancel) Then
            Me.Close()
        End If

        Me.RgMsMasterTableAdapter.Fill(Me.RgCtrlDBDataSet.RgMsMaster)
    End Sub

    ''' <summary>
    ''' Every close, including one started from the load warning, triggers the table copy.
    ''' </summary>
    Private Sub FmRgMsMasterAll_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SubMasterCopy(TableName)
    End Sub

    Private Sub FmRgMasterAll_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape, F9 and F12 call the close, delete and save handlers directly, so keyboard and
        ' buttons behave the same.
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Escape
                BtModRi_Click(Me, e)
            Case System.Windows.Forms.Keys.F9
                BtDelete_Click(Me, e)
            Case System.Windows.Forms.Keys.F12
                BtSave_Click(Me, e)
            Case System.Windows.Forms.Keys.Enter
                ' Enter moves focus only when the active control's IME is off or uncontrolled, so
                ' Japanese input can still be confirmed with Enter; any exception here is ignored
                ' and the key then does nothing.
                Try
                    If ActiveControl.ImeMode = ImeMode.Off Or ActiveControl.ImeMode = ImeMode.NoControl Then
                        ProcessTabKey(Not (e.Shift))
                    End If
                Catch ex As Exception
                End Try
            Case System.Windows.Forms.Keys.Down
                ' Down moves focus forward, or backward with Shift held; Up does the opposite.
                ProcessTabKey(Not (e.Shift))
            Case System.Windows.Forms.Keys.Up
                ProcessTabKey(e.Shift)
            Case System.Windows.Forms.Keys.Delete
                ' Delete and End both clear a text box, but only one that is not read-only.
                If TypeOf ActiveControl Is Windows.Forms.TextBox Then
                    If DirectCast(ActiveControl, Windows.Forms.TextBox).ReadOnly = False Then
                        ActiveControl.Text = String.Empty
                    End If
                End If
            Case System.Windows.Forms.Keys.End
                If TypeOf ActiveControl Is Windows.Forms.TextBox Then
                    If DirectCast(ActiveControl, Windows.Forms.TextBox).ReadOnly = False Then
                        ActiveControl.Text = String.Empty
                    End If
                End If
        End Select
        e.Handled = True
    End Sub

    Private Sub BtModRi_Click(sender As System.Object, e As System.EventArgs) Handles BtModRi.Click
        Me.Close()
    End Sub

    Private Sub RgMsMasterDataGridView_CellPainting(sender As Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles RgMsMasterDataGridView.CellPainting
        ' Only row-header cells are matched here, since a negative column index with a valid row
        ' marks the header.
        If (e.ColumnIndex < 0 And e.RowIndex >= 0) Then
            'セルを描画する
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All)

            'セルを描画する範囲を決定する
            Dim indexRect As Rectangle = e.CellBounds
            ' The rectangle shrinks by 2 pixels on each side, so a 100-pixel-wide header leaves 96
            ' pixels for the text.
            indexRect.Inflate(-2, -2)

            '行番号を描画する
            TextRenderer.DrawText(e.Graphics, Convert.ToString(e.RowIndex + 1), e.CellStyle.Font, indexRect, e.CellStyle.ForeColor, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
            ' Marking the event handled stops the grid's default painting from drawing over the
            ' row number, which is the row index plus one, so index 0 shows "1".
            e.Handled = True
        End If

    End Sub

    Private Sub SubMasterCopy(ByRef tblname As String)
        Dim ClMasterTblCopy As Cl_MasterTblCopy         'マスタテーブルコピー
        Dim ModRet As Boolean

        ' The copy runs only when the SecondDB_Use setting is on.
        If My.Settings.SecondDB_Use Then
            ClMasterTblCopy = New Cl_MasterTblCopy
            ModRet = ClMasterTblCopy.FcMasterTblCopy(tblname)
        End If
    End Sub

    Private Sub BtSave_Click(sender As System.Object, e As System.EventArgs) Handles BtSave.Click
        ' Validate commits the focused cell, and EndEdit pushes the pending edit into the table
        ' before rows are selected.
        Me.Validate()
        Try
            Me.RgMsMasterBindingSource.EndEdit()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim elog As Cl_EventLog = New Cl_EventLog
        Dim EventFlag As Boolean
        ' Only rows in the ModifiedCurrent state are picked, so added or deleted rows are not sent
        ' by this save.
        Dim myAnnos() As DataRow = Me.RgCtrlDBDataSet.RgMsMaster.Select("", "", DataViewRowState.ModifiedCurrent)
        If myAnnos.Length <> 0 Then
            Try
                Me.RgMsMasterTableAdapter.Update(myAnnos)
            Catch ex As Exception
                EventFlag = elog.EventLogWrite("RgMsMaster の追加・更新に失敗しました。", 1)
                MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            ' The count is the number of modified rows sent, so 3 changed rows shows "3件".
            MessageBox.Show(CStr(myAnnos.Length) & "件の項目を更新しました。", "試薬マスター一覧入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub RgMsMasterDataGridView_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles RgMsMasterDataGridView.DataError
        MessageBox.Show(e.Exception.Message)
    End Sub

    Private Sub BtDelete_Click(sender As System.Object, e As System.EventArgs) Handles BtDelete.Click
        Dim ModRet As Integer
        Dim RecDat As System.Data.DataRowView = CType(RgMsMasterBindingSource.Current, System.Data.DataRowView)
        If RecDat Is Nothing Then
            Exit Sub
        End If
        ' The confirmation shows columns 0, 1 and 3 of the current row.
        Dim Msg As String = "次のレコードを削除します。よろしいですか?" & vbCrLf & RecDat(0).ToString & " - " & RecDat(1).ToString & vbCrLf & RecDat(3).ToString()
        Dim ret As System.Windows.Forms.DialogResult
        ret = MessageBox.Show(Msg, "削除確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If ret = Windows.Forms.DialogResult.Yes Then
            '削除実行
            RgMsMasterBindingSource.RemoveCurrent()
            ' A row that was never saved becomes Detached when removed, so there is nothing to
            ' write to the database.
            If RecDat.Row.RowState = System.Data.DataRowState.Detached Then
                Exit Sub
            End If

            Me.Validate()
            Try
                RgMsMasterBindingSource.EndEdit()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' The deletion is written through FcDataSave, which sends all pending changes in the
            ' table, not only this row.
            ModRet = FcDataSave()
        End If

    End Sub

    ''' <summary>
    ''' Returns 1 when any rows were affected, 0 when none were, and -1 after logging and reporting
    ''' a failure.
    ''' </summary>
    Public Function FcDataSave() As Integer
        Dim elog As Cl_EventLog
        Dim EventFlag As Boolean

        Try
            Dim recordsAffected As Integer = Me.RgMsMasterTableAdapter.Update(Me.RgCtrlDBDataSet.RgMsMaster)

            If recordsAffected > 0 Then
                FcDataSave = 1
            Else
                FcDataSave = 0
            End If

        Catch ex As Exception
            elog = New Cl_EventLog
            EventFlag = elog.EventLogWrite("RgMsMaster の更新に失敗しました。", 1)
            MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FcDataSave = -1
            Exit Function
        End Try
    End Function
End Class
