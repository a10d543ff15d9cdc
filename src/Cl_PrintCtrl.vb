' Prints a screenshot of a form or control. CaptureControl copies the control's client area from
' the screen into a Bitmap with the GDI BitBlt call; PrintForm or PrintControl stores that image
' in the memoryImage field, and PrintDocument1_PrintPage draws it at the page's top-left corner
' when Print raises the PrintPage event. Because the handler reads that shared field, the image is
' disposed only after Print returns.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Public Class Cl_PrintCtrl
    ' 印刷するイメージ
    Private memoryImage As Bitmap
    <DllImport("gdi32.dll")>
    Private Shared Function BitBlt( _
        ByVal hdcDest As IntPtr,
        ByVal nXDest As Integer,
        ByVal nYDest As Integer,
        ByVal nWidth As Integer,
        ByVal nHeight As Integer,
        ByVal hdcSrc As IntPtr,
        ByVal nXSrc As Integer,
        ByVal nYSrc As Integer,
        ByVal dwRop As Integer) _
     As Boolean
    End Function
    ''' <summary>
    ''' Raster operation code passed to BitBlt for a plain copy of the source pixels.
    ''' </summary>
    Private Const SRCCOPY As Int32 = &HCC0020

    '****************************************************
    '     フォーム印刷
    '****************************************************
    Sub PrintForm(ByVal frm As Form)
        ' 現在のフォームのイメージを取得
        memoryImage = CaptureControl(frm)
        ' 用紙サイズを取得
        Dim ps As System.Drawing.Printing.PaperSize
        ' A4サイズを設定
        Dim A4 As System.Drawing.Printing.PaperKind
        '出力ズーム
        ' 取得したイメージを用紙サイズに合わせる
        Dim nbw As Integer = memoryImage.Width / 1.4
        Dim nbh As Integer = memoryImage.Height / 1.4
        ' Both dimensions are divided by 1.4 and rounded by the Integer assignment, e.g. a
        ' 1400×980 capture becomes 1000×700.
        Dim nb As New Bitmap(memoryImage, nbw, nbh)
        ' The full-size capture is disposed once the scaled copy exists, and the field then points
        ' to the copy that the PrintPage handler draws.
        memoryImage.Dispose()
        memoryImage = nb
        ' PrintDocumentオブジェクトの作成
        Dim pd As New System.Drawing.Printing.PrintDocument()
        ' PrintPageイベントハンドラの追加
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage
        ' Landscape
        pd.DefaultPageSettings.Landscape = True
        A4 = PaperKind.A4
        Dim b_Ptmp As Boolean
        b_Ptmp = False
        ' Each A4 size the printer lists is assigned as it is found, so the last match wins; when
        ' none is listed, the printer's default paper size stays.
        For Each ps In pd.PrinterSettings.PaperSizes
            If ps.Kind = A4 Then
                ' A4で印刷するように設定
                pd.DefaultPageSettings.PaperSize = ps
                b_Ptmp = True
            End If
        Next
        ' 印刷トレイの設定
        pd.DefaultPageSettings.PaperSource = pd.PrinterSettings.PaperSources(0)
        ' 印刷
        pd.Print()
        ' Bitmapオブジェクトの解放
        memoryImage.Dispose()
    End Sub
    '****************************************************
    '     コントロール印刷
    '****************************************************
    Sub PrintControl(ByVal ctrl As Control)
        ' 現在のフォームのイメージを取得

        memoryImage = CaptureControl(ctrl)
        ' PrintDocumentの作成
        Dim pd As New PrintDocument()
        'PrintPageイベントハンドラの追加
        AddHandler pd.PrintPage, AddressOf PrintDocument1_PrintPage
        ' 印刷
        pd.Print()
        ' Bitmapオブジェクトの解放
        memoryImage.Dispose()
    End Sub
    '****************************************************
    '     印刷用の関数(PrintPageイベントハンドラ)
    '****************************************************
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        'イメージを描画する
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub

    '****************************************************
    '     指定したコントロールのイメージを返す
    '****************************************************
    Function CaptureControl(ByVal ctrl As Control) As Bitmap
        'コントロールの描画先のGraphicsオブジェクトを取得
        Dim g As Graphics = ctrl.CreateGraphics()
        'コントロールの大きさのイメージを作成
        Dim img As New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, g)
        'Graphics オブジェクトの作成
        Dim memg As Graphics = Graphics.FromImage(img)
        'デバイスコンテキストの取得
        Dim dc1 As IntPtr = g.GetHdc()
        ' BitBlt below copies pixels as they appear on screen, so the control must be visible, and
        ' any window covering it is captured too.
        Dim dc2 As IntPtr = memg.GetHdc()
        'コントロールのイメージを作成
        BitBlt(dc2, 0, 0, img.Width, img.Height, dc1, 0, 0, SRCCOPY)
        g.ReleaseHdc(dc1)
        memg.ReleaseHdc(dc2)

        'リソースを解放
        memg.Dispose()
        g.Dispose()

        ' The caller owns the returned Bitmap; both print methods dispose it after printing.
        Return img
    End Function

End Class
