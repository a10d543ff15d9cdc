''' <summary>
''' A log viewer form that lets the user pick a system code and a date range, runs the Rg_DaLogDsp
''' stored procedure, and shows the first result table in a grid. Load fills the RgMsSysCod table
''' for code "TN" and builds the combo box from it. The search button, or F12, clears the previous
''' result, then queries and binds. Clicking a row copies its 処理内容 column into the text box, and the
''' row headers are painted with 1-based row numbers.
''' </summary>
Public Class FmRgLogDsp
    ''' <summary>
    ''' Must run before SubFldIni, which builds the combo items from the rows filled here.
    ''' </summary>
    Private Sub FmRgLogDsp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '初期値
        Me.RgMsSysCodTableAdapter.FillBySysShuCod(Me.RgCtrlDBDataSet.RgMsSysCod, "TN")
        '初期値設定
        Call SubFldIni()
    End Sub

    Private Sub FmRgLogDsp_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            ' KeyEventArgs derives from EventArgs, so it can be handed straight to the click
            ' handlers.
            Case Keys.Escape : Call BtModri_Click(Me, e) '終了
            Case Keys.F1 : Call BtLst_Click(Me, e) 'ファイル出力
            Case Keys.F12 : Call BtKaiShi_Click(Me, e) '検索開始
            Case Else
        End Select
    End Sub

    Private Sub BtModri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModri.Click
        Me.Close()
    End Sub

    Private Sub BtLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtLst.Click
        Call MessageBox.Show("ファイル出力は扱えません。", "機能制限")
    End Sub

    Private Sub DateTimePicker1_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.CloseUp, DateTimePicker2.CloseUp
        '検索開始日後、検索終了日前チェック
        If DateTimePicker1.Value > DateTimePicker2.Value Then
            DateTimePicker2.Value = DateTimePicker1.Value
            Exit Sub
        End If
    End Sub

    Private Sub SubFldIni()
        '初期値設定
        Me.DateTimePicker1.Value = Date.Today
        ' Both pickers accept dates from three months back to one month ahead of today.
        Me.DateTimePicker1.MinDate = Date.Today.AddMonths(-3) '表示範囲　過去３ヶ月～１ヶ月先
        Me.DateTimePicker1.MaxDate = Date.Today.AddMonths(+1)
        ' Today 00:00 plus one day minus one second gives 23:59:59 today, so the default range is
        ' the whole day.
        Me.DateTimePicker2.Value = Date.Today.AddDays(1).AddSeconds(-1)
        Me.DateTimePicker2.MinDate = Date.Today.AddMonths(-3) '表示範囲　過去３ヶ月～１ヶ月先
        Me.DateTimePicker2.MaxDate = Date.Today.AddMonths(+1)

        With Me.ComboBox1
            For i = 0 To Me.RgCtrlDBDataSet.RgMsSysCod.Rows.Count - 1
                ' Each item shows KanRiDat2 and carries SysKanCod as an integer. A null or
                ' non-numeric code makes Convert.ToInt32 throw.
                .Items.Add(New Cl_ComboItem(Me.RgCtrlDBDataSet.RgMsSysCod.Rows(i).Item("KanRiDat2").ToString, Convert.ToInt32(Me.RgCtrlDBDataSet.RgMsSysCod.Rows(i).Item("SysKanCod"))))
            Next i
        End With
        ' If RgMsSysCod has no rows, index 0 throws ArgumentOutOfRangeException.
        Me.ComboBox1.SelectedIndex = 0

    End Sub

    Private Sub SubFldIni2()
        'リスト内のリセット
        Me.DataGridView1.Columns.Clear() '一覧リセット
        Me.TextBox1.Text = String.Empty
    End Sub

    Private Sub BtKaiShi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtKaiShi.Click
        Me.Cursor = Cursors.WaitCursor
        'リセット
        Call SubFldIni2()
        '条件
        Dim selected_Item As Cl_ComboItem = CType(Me.ComboBox1.SelectedItem, Cl_ComboItem)
        ' Pads the code to two digits, so 3 becomes "03".
        Dim TblNo As String = CType(selected_Item.ItemCode, String).PadLeft(2, "0"c)

        'データベースへ接続
        Using cn As New SqlClient.SqlConnection(My.Settings.RgCtrlDBConnectionString)
            '実行するコマンドの設定  
            Dim cm As New SqlClient.SqlCommand
            With cm
                .CommandText = "Rg_DaLogDsp"
                .Connection = cn
                .CommandType = CommandType.StoredProcedure
                '************************************************
                'パラメータのタイプに注意
                '************************************************
                .Parameters.Add("@StaDateWk", SqlDbType.VarChar, 23).Value = CType(Format(DateTimePicker1.Value, "yyyy-MM-dd HH:mm:ss.000"), String)
                .Parameters.Add("@EndDateWk", SqlDbType.VarChar, 23).Value = CType(Format(DateTimePicker2.Value, "yyyy-MM-dd HH:mm:ss.999"), String)
                .Parameters.Add("@TblNo", SqlDbType.VarChar, 2).Value = CType(TblNo, String)
            End With
            'DataSetにデータを格納
            Dim da As New SqlClient.SqlDataAdapter(cm)
            Dim ds As New DataSet
            Try
                ' On failure, writes an event log entry, shows the message, restores the cursor
                ' and returns. Finally closes the connection on both paths.
                da.Fill(ds)
            Catch ex As Exception
                Dim EventLog As New Cl_EventLog
                Dim ret2 As Boolean = EventLog.EventLogWrite("試薬管理ログの取得に失敗しました。試薬管理システム", 1)
                Call MessageBox.Show(ex.Message, "システム障害", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Cursor = Cursors.Default
                Exit Sub
            Finally
                cn.Close()
            End Try
            ' With no rows, the grid stays empty and the user is warned.
            If ds.Tables(0).Rows.Count = 0 Then
                Call MessageBox.Show("検索条件の範囲に表示するログはありません。", "注意", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.DataGridView1.Columns.Clear()
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            'DataGridViewに一覧
            Me.DataGridView1.DataSource = ds.Tables(0)
            '
            Try
                ' Wrapped in Try so that a result with no columns cannot abort the display.
                Me.DataGridView1.Columns.Item(0).Frozen = True '第1列を固定する
            Catch ex As Exception
            End Try
            '
            Me.DataGridView1.CurrentCell = Nothing
        End Using
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        '処理内容表示
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        With DataGridView1.CurrentRow
            ' Needs the procedure's result to have a column named 処理内容.
            Me.TextBox1.Text = Convert.ToString(.Cells("処理内容").Value)
        End With
    End Sub

    '行数の表示
    Private Sub DataGridView1_CellPainting(ByVal sender As Object, _
                                           ByVal e As DataGridViewCellPaintingEventArgs) _
                                           Handles DataGridView1.CellPainting

        ' Only row header cells of data rows are handled: headers have ColumnIndex -1, and the
        ' column header row has RowIndex -1.
        If e.ColumnIndex < 0 And _
        e.RowIndex >= 0 Then

            '描画する
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All)

            'Graphicsオブジェクトの作成
            Dim g As Graphics = e.Graphics

            '行番号を描画する範囲を決定する
            'e.AdvancedBorderStyleやe.CellStyle.Paddingは
            '無視しています
            Dim rect As Rectangle = e.CellBounds
            ' Shrinks the cell by 2 pixels on each side to give the number a margin.
            rect.Inflate(-2, -2)
            '行番号を描画する
            TextRenderer.DrawText(g, _
                (e.RowIndex + 1). _
                    ToString(), _
                e.CellStyle.Font, _
                rect, _
                e.CellStyle.ForeColor, _
                TextFormatFlags.Right Or _
                    TextFormatFlags.VerticalCenter)

            ' Stops the default painting, which would draw over the number.
            e.Handled = True
        End If
    End Sub

End Class
