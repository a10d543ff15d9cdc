' Main menu of the reagent management program. On load it opens and closes one connection to check
' that the database is reachable, closing the menu if that fails, and then asks Cl_RgDalog to
' delete temporary files. Buttons and function keys each open one screen as a modal dialog. Unless
' run from a folder whose parent is named like "bin", unhandled UI-thread and other-thread
' exceptions are logged through PutErrorLog and end the process. Log lines are appended to a
' per-day file in the current directory.
Option Strict On
Option Explicit On


Imports System.Data.SqlClient
Imports System.Text

Public Class FmRgCtrl
    ''' <summary>
    ''' Keeps the entry assembly's display name up to the first comma, which is its simple name
    ''' without version or culture.
    ''' </summary>
    Private _modulename As String = Reflection.Assembly.GetEntryAssembly.GetName.ToString.Split(CChar(","))(0)
    Private _modulepath As String() = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location).Split(System.IO.Path.DirectorySeparatorChar)
    ''' <summary>
    ''' Name of the folder one level above the executing assembly's folder; for "C:\Work\bin\Debug"
    ''' the split has four parts, UBound is 3, and index 2 gives "bin".
    ''' </summary>
    Private _exeenv As String = _modulepath(UBound(_modulepath, 1) - 1)

    ''' <summary>
    ''' Captured when each instance is created; log files are written to this folder.
    ''' </summary>
    Private _directry As String = System.IO.Directory.GetCurrentDirectory
    ''' <summary>
    ''' Time of day at which the log file date rolls over; GetTodayYMD compares against it.
    ''' </summary>
    Private _switchtime As String = "00:00:00"

    Public Sub New()
        InitializeComponent()

        ' The exception hooks are skipped when the parent folder contains "bin", so under that
        ' layout unhandled exceptions are not logged or turned into an exit here.
        If _exeenv.Contains("bin") = False Then
            AddHandler Application.ThreadException, AddressOf Application_ThreadException
            AddHandler System.Threading.Thread.GetDomain.UnhandledException, AddressOf Application_UnhandledException
        End If
    End Sub

#Region "エラーログ書き込み"
    '
    'スレッドで発生した例外をフック
    'ただし、スレッドの発生源はUIスレッドに限る
    '
    Public Shared Sub Application_ThreadException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        ' A shared handler has no instance, so a new form is created only to reach _modulename and
        ' PutErrorLog; it is never shown.
        Dim fm As New FmRgCtrl
        fm.PutErrorLog(fm._modulename & " --" & System.Reflection.MethodBase.GetCurrentMethod().Name, e.Exception)
        ' Exit code -1 ends the process right after the log is written.
        Environment.Exit(-1)
    End Sub
    '
    'サブスレッドなど、UIスレッド以外で発生した例外をトラップ
    '
    Public Shared Sub Application_UnhandledException(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        Dim ex As Exception = CType(e.ExceptionObject, Exception)
        ' Logging and exit happen only when an exception object is present; otherwise the handler
        ' returns without action.
        If ex IsNot Nothing Then
            Dim fm As New FmRgCtrl
            fm.PutErrorLog(fm._modulename & " --" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex)
            Environment.Exit(-1)
        End If

    End Sub

#End Region

    Private Sub FmRgCtrl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        '' 開発環境の場合、セカンドDBを使用しない
        If _exeenv.Contains("bin") = True Then
            ' Changes only the in-memory setting for this run, so the second database is not used
            ' under the "bin" layout.
            My.Settings.SecondDB_Use = False
        End If

        '' データベースチェック
        Dim sc As New SqlConnection(My.Settings.RgCtrlDBConnectionString)
        ' The connection is opened purely as a reachability test and closed in Finally either way.
        Try
            sc.Open()
        Catch ex As Exception
            Dim fm As New FmRgCtrl
            fm.PutErrorLog(fm._modulename & " --" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex)

            ' The message shows only the first 78 characters of the exception text.
            Dim msg As String = "試薬管理システムを起動できません。" & vbCrLf & _
                  "データベースの接続に失敗しました。" & vbCrLf & _
                  ex.ToString.Substring(0, 78)
            Using fmErr As New MessegeOKDialog("試薬管理システム", msg)
                Dim dlgRtn As DialogResult = fmErr.ShowDialog()
                If dlgRtn = DialogResult.OK Then
                End If
            End Using

            ' Close does not leave this method, so the temporary-file deletion below still runs
            ' after a failed check.
            Me.Close()
        Finally
            sc.Close()
            sc.Dispose()
        End Try

        '' 一時ファイルを消す
        Dim RgDalog As New Cl_RgDalog
        Dim Rtn As Integer = RgDalog.DalogDel()

    End Sub

#Region "ファンクションキークリック"

    ''キーアップイベント時の処理
    Private Sub FmRgCtrl_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' F1 to F11 follow the button order from ordering through lot management, M opens master
        ' maintenance and Escape closes the menu; the key arguments are passed on as plain
        ' EventArgs.
        Select Case e.KeyCode
            Case Keys.F1
                BtChuMon_Click(Me, e)
            Case Keys.F2
                BtNyuKo_Click(Me, e)
            Case Keys.F3
                BtShuKo_Click(Me, e)
            Case Keys.F4
                BtTanaOroShi_Click(Me, e)
            Case Keys.F5
                BtChuMonLst_Click(Me, e)
            Case Keys.F6
                BtNyuKoLst_Click(Me, e)
            Case Keys.F7
                BtShuKoLst_Click(Me, e)
            Case Keys.F8
                BtZaikoLst_Click(Me, e)
            Case Keys.F9
                BtChuMonRiRek_Click(Me, e)
            Case Keys.F10
                BtKiGen_Click(Me, e)
            Case Keys.F11
                BtLot_Click(Me, e)
            Case Keys.M
                BtMasMent_Click(Me, e)
            Case Keys.Escape
                BtModri_Click(Me, e)
        End Select

    End Sub
#End Region

#Region "ボタンクリック"

    Private Sub BtChuMon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtChuMon.Click
        ' Each screen is created in Using so it is disposed once its modal dialog closes; the menu
        ' waits until then.
        Using ChuMon As New FmChuMon
            ChuMon.ShowDialog()
        End Using

    End Sub

    Private Sub BtNyuKo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtNyuKo.Click
        Using NyuKo As New FmNyuKo
            NyuKo.ShowDialog()
        End Using

    End Sub

    Private Sub BtShuKo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtShuKo.Click
        Using ShuKo As New FmShuKo
            ShuKo.ShowDialog()
        End Using

    End Sub

    Private Sub BtTanaOroShi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtTanaOroShi.Click
        Using StockCheck As New FmStockCheck
            StockCheck.ShowDialog()
        End Using

    End Sub


    Private Sub BtChuMonLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtChuMonLst.Click
        Using ChuMonLst As New FmChuMonLst
            ChuMonLst.ShowDialog()
        End Using

    End Sub

    Private Sub BtNyuKoLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtNyuKoLst.Click
        Using NyuKoRirek As New FmNyuKoRirek
            NyuKoRirek.ShowDialog()
        End Using

    End Sub

    Private Sub BtShuKoLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtShuKoLst.Click
        Using ShuKoRirek As New FmShuKoRirek
            ShuKoRirek.ShowDialog()
        End Using

    End Sub

    Private Sub BtZaikoLst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtZaikoLst.Click
        Using ZaiKoKanRi As New FmZaiKoKanRi
            ZaiKoKanRi.ShowDialog()
        End Using

    End Sub

    Private Sub BtChuMonRiRek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtChuMonRiRek.Click
        Using ChuMonRirek As New FmChuMonRirek
            ChuMonRirek.ShowDialog()
        End Using

    End Sub

    Private Sub BtKiGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtKiGen.Click
        Using ZaikoExp As New FmZaikoExp
            ZaikoExp.ShowDialog()
        End Using

    End Sub

    Private Sub BtLot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtLot.Click
        Using LotNoKanRi As New FmLotNoKanRi
            LotNoKanRi.ShowDialog()
        End Using

    End Sub

    Private Sub BtModri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtModri.Click
        Me.Close()
    End Sub

    Private Sub BtMasMent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtMasMent.Click
        Using MasMent As New FmMasMent
            MasMent.ShowDialog()
        End Using

    End Sub

#End Region

#Region "エラーログ書き込み"

    Public Sub PutErrorLog(ByVal [transaction] As String, ByVal ex As Exception)
        ' Each entry starts with a bracketed timestamp such as "[yyyy/MM/dd HH:mm:ss]" followed
        ' directly by the caller-supplied name.
        Dim Txt As StringBuilder = New StringBuilder(GetNow("[yyyy/MM/dd HH:mm:ss]"))
        Txt.Append([transaction])
        Dim curEx As Exception = ex
        ' Walks the InnerException chain from outermost to innermost, adding Message, Type, Source
        ' and StackTrace for each level.
        Do Until curEx Is Nothing
            Txt.Append(vbCrLf)
            Txt.Append("   Message//" & curEx.Message & vbCrLf)
            Txt.Append("   Type//" & curEx.GetType.ToString & vbCrLf)
            Txt.Append("   Source//" & curEx.Source & vbCrLf)
            Txt.Append("   StackTrace//" & curEx.StackTrace)
            curEx = curEx.InnerException
        Loop
        PrintLine(Txt.ToString)
    End Sub

#End Region

#Region " カレントディレクトリに実行ファイル名.logを作成してinputnameの文字列を書き込む "

    Private Sub PrintLine(ByVal contents As String)
        Dim logpath As String         'ログの名前を実行ファイル名_YYMMDD.log形式にする

        Try
            ' The path takes the form "<current dir>\<module>_yyMMdd.log", giving one file per
            ' logical day.
            logpath = _directry & System.IO.Path.DirectorySeparatorChar & _modulename & "_" & GetTodayYMD() & ".log"
            Dim sw As New System.IO.StreamWriter( _
                logpath, True, System.Text.Encoding.GetEncoding(932))
            sw.WriteLine(contents)
            sw.Close()
        Catch ex As Exception
            ' Rethrows so a failure to write the log reaches the caller unchanged.
            Throw
        End Try

    End Sub

    '本日日付(YYMMDD)を取得する関数
    Private Function GetTodayYMD() As String
        Dim now As DateTime = DateTime.Now
        Dim yesterday As DateTime = now.AddDays(-1)
        ' Builds today's switch time; before it, the previous day's date is used. With a switch
        ' time of "06:00:00", 05:30 would give yesterday's yyMMdd; with the current midnight
        ' value, today's date is always returned.
        Dim todaySwitchTime As DateTime = DateTime.Parse(now.Date.ToString("yyyy/MM/dd") & " " & _switchtime)

        If now < todaySwitchTime Then
            Return (yesterday.ToString("yyMMdd"))
        Else
            Return (now.ToString("yyMMdd"))
        End If
    End Function

    ''' <summary>
    ''' Time-only stamp such as "143005" for 14:30:05.
    ''' </summary>
    Private Function GetNow() As String
        Return (GetNow("HHmmss"))
    End Function

    Private Function GetNow(ByVal format As String) As String

        Return DateTime.Now.ToString(format)
    End Function

#End Region

End Class
