' Compares the electricity use and cost of conventional lamps with their replacements, using lamp
' counts, daily hours, days per month and a rate per kWh typed into text boxes, with the
' replacement wattages held in My.Settings. Btn1_Click is the one calculation routine, and almost
' every event here ends by calling it: leaving an input box, recalculate, the settings dialog,
' clearing the form and opening a file. Each stage reads the previous stage's results back out of
' the text boxes through Val, so the order of the assignments decides what each figure is built
' from. Saving and opening use a fixed ten-line text layout, and printing draws the same box texts
' onto one page.
Imports System.Math
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has no Handles clause and runs only when another handler calls it. Val turns empty or
    ''' non-numeric text into 0, so a blank input gives zeros rather than an error. Each lamp row
    ''' gives the count times the conventional wattage, the count times the replacement wattage, and
    ''' their difference; for example, count 3 with haku60type set to 8 gives 180, 24 and 156.
    ''' </summary>
    Private Sub Btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 計算結果表示部
        ' 従来照明部
        TBox11.Text = Val(TBox10.Text) * 60
        ' The replacement wattage comes from My.Settings, so a change made in the settings dialog
        ' shows up here on the next run.
        TBox12.Text = Val(TBox10.Text) * My.Settings.haku60type
        TBox13.Text = Val(TBox11.Text) - Val(TBox12.Text)

        ' The second row uses the same three steps, with 100 as the conventional wattage.
        TBox21.Text = Val(TBox20.Text) * 100
        TBox22.Text = Val(TBox20.Text) * My.Settings.haku100type
        TBox23.Text = Val(TBox21.Text) - Val(TBox22.Text)

        ' The conventional factor here is 23, not the 20 in the row's name, and the printed sheet
        ' shows the same "× 23W".
        TBox31.Text = Val(TBox30.Text) * 23
        TBox32.Text = Val(TBox30.Text) * My.Settings.kei20type
        TBox33.Text = Val(TBox31.Text) - Val(TBox32.Text)

        ' The conventional factor for this row is 46, which matches the "× 46W" on the printed
        ' sheet.
        TBox41.Text = Val(TBox40.Text) * 46
        TBox42.Text = Val(TBox40.Text) * My.Settings.kei40type
        TBox43.Text = Val(TBox41.Text) - Val(TBox42.Text)

        TBox51.Text = Val(TBox50.Text) * 110
        TBox52.Text = Val(TBox50.Text) * My.Settings.kei110type
        TBox53.Text = Val(TBox51.Text) - Val(TBox52.Text)

        ' In this last row both wattages come from settings, so the user can set this row's
        ' conventional wattage as well.
        TBox61.Text = Val(TBox60.Text) * My.Settings.sonota1
        TBox62.Text = Val(TBox60.Text) * My.Settings.sonota1type
        TBox63.Text = Val(TBox61.Text) - Val(TBox62.Text)

        ' 合計
        TBoxT1.Text = Val(TBox11.Text) + Val(TBox21.Text) + Val(TBox31.Text) + Val(TBox41.Text) + Val(TBox51.Text) + Val(TBox61.Text)
        ' The totals read the row results back from the text boxes, so they must come after all
        ' six rows.
        TBoxT2.Text = Val(TBox12.Text) + Val(TBox22.Text) + Val(TBox32.Text) + Val(TBox42.Text) + Val(TBox52.Text) + Val(TBox62.Text)
        TBoxT3.Text = Val(TBoxT1.Text) - Val(TBoxT2.Text)

        ' １日の使用量
        TBoxD1.Text = Val(TBoxT1.Text) * Val(TBoxD0.Text)
        ' Multiplying watts by hours per day gives watt-hours per day; for example, 400 W for 8
        ' hours gives 3200.
        TBoxD2.Text = Val(TBoxT2.Text) * Val(TBoxD0.Text)
        TBoxD3.Text = Val(TBoxD1.Text) - Val(TBoxD2.Text)

        ' １月の使用量
        TBoxM1.Text = Val(TBoxD1.Text) * Val(TBoxM0.Text)
        ' Multiplying by days per month gives monthly watt-hours; for example, 3200 × 25 gives
        ' 80000.
        TBoxM2.Text = Val(TBoxD2.Text) * Val(TBoxM0.Text)
        TBoxM3.Text = Val(TBoxM1.Text) - Val(TBoxM2.Text)

        ' 月の電気料金
        yen1 = Val(TBoxM1.Text) * Val(TBoxR0.Text) / 1000
        ' Dividing by 1000 turns watt-hours into kWh before applying the rate per kWh; for
        ' example, 80000 × 27 / 1000 gives 2160.
        yen2 = Val(TBoxM2.Text) * Val(TBoxR0.Text) / 1000
        ' Math.Round with 0 digits rounds halves to the even number, so 2.5 becomes 2 and 3.5
        ' becomes 4. The difference is taken from the rounded texts, so R3 always equals R1 minus
        ' R2 as shown.
        TBoxR1.Text = Round(yen1, 0)
        TBoxR2.Text = Round(yen2, 0)
        TBoxR3.Text = Val(TBoxR1.Text) - Val(TBoxR2.Text)

        ' 年間の電気料金
        TBoxN1.Text = Val(TBoxR1.Text) * 12
        TBoxN2.Text = Val(TBoxR2.Text) * 12
        TBoxN3.Text = Val(TBoxN1.Text) - Val(TBoxN2.Text)

    End Sub

    ''' <summary>
    ''' Leaving the name box also recalculates, even though the name plays no part in the figures.
    ''' </summary>
    Private Sub TBoxName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBoxName.LostFocus
        Btn1_Click(sender, e)
    End Sub

    Private Sub Btn1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn1.Click
        Btn1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Each input box recalculates when it loses focus, so results follow edits without pressing
    ''' the button.
    ''' </summary>
    Private Sub TBox10_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBox10.LostFocus
        Btn1_Click(sender, e)
    End Sub

    Private Sub TBox20_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBox20.LostFocus
        Btn1_Click(sender, e)
    End Sub

    Private Sub TBox30_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBox30.LostFocus
        Btn1_Click(sender, e)
    End Sub

    Private Sub TBox40_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBox40.LostFocus
        Btn1_Click(sender, e)
    End Sub

    Private Sub TBox50_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBox50.LostFocus
        Btn1_Click(sender, e)
    End Sub

    Private Sub TBox60_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBox60.LostFocus
        Btn1_Click(sender, e)
    End Sub

    Private Sub TBoxD0_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBoxD0.LostFocus
        Btn1_Click(sender, e)
    End Sub

    Private Sub TBoxM0_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBoxM0.LostFocus
        Btn1_Click(sender, e)
    End Sub

    Private Sub TBoxR0_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBoxR0.LostFocus
        Btn1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Clears the form through the same handler as the New menu item.
    ''' </summary>
    Private Sub Btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn2.Click
        新規作成ToolStripMenuItem_Click_1(sender, e)
    End Sub

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        印刷ToolStripMenuItem_Click(sender, e)
    End Sub

    '印刷範囲のスクリーンショット作成
    Private Sub CaptureScreen()
        'Graphicsオブジェクトの作成
        Dim g As Graphics = PictureBox3.CreateGraphics()
        ' メモリイメージの作成
        memoryImage = New Bitmap(PictureBox3.Size.Width, PictureBox3.Size.Height, g)
        'GraphicsオブジェクトMeを作成
        Dim mg As Graphics = Graphics.FromImage(memoryImage)
        'Graphicsオブジェクトのデバイスコンテキストの取得
        Dim hdc As IntPtr = g.GetHdc()
        ' The pixels are copied from the PictureBox's on-screen device context into the bitmap's
        ' device context.
        Dim mhdc As IntPtr = mg.GetHdc()
        'hdcのデバイスコンテキストをmhdcコピー
        BitBlt(mhdc, 0, 0, PictureBox3.ClientRectangle.Width, PictureBox3.ClientRectangle.Height, hdc, 0, 0, CopyPixelOperation.SourceCopy)
        'デバイスコンテキストの解放
        g.ReleaseHdc(hdc)
        ' Both device contexts are released before the Graphics objects are disposed, because a
        ' Graphics object cannot draw or be disposed properly while its HDC is still held.
        mg.ReleaseHdc(mhdc)
        g.Dispose()
        mg.Dispose()
    End Sub

    ''' <summary>
    ''' Draws the whole report on one page, since HasMorePages is never set. Number columns end at x
    ''' = 350, 500 and 650: each value is drawn at that x minus its measured width, so a value about
    ''' 20 units wide starts at 330 and its unit follows. The unit is left out of the measurement,
    ''' so it extends past the column edge.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        '出力用フォントの設定 
        Dim fnt As New Font("ＭＳ Ｐゴシック", 16, FontStyle.Regular)
        Dim fnt2 As New Font("ＭＳ ゴシック", 10, FontStyle.Regular)
        ' DrawImage throws if PictureBox3.Image is Nothing, so the picture box must hold an image
        ' before printing.
        e.Graphics.DrawImage(PictureBox3.Image, 200, 50)
        e.Graphics.DrawString("LED-Lighting Simulater", fnt, Brushes.Black, 100, 150)
        e.Graphics.DrawString(TBoxName.Text, fnt, Brushes.Black, 100, 200)
        e.Graphics.DrawString("現在使用状況", fnt2, Brushes.Black, 100, 250)
        e.Graphics.DrawString("従来照明", fnt2, Brushes.Black, 250, 250)
        e.Graphics.DrawString("ＬＥＤ照明", fnt2, Brushes.Black, 400, 250)
        e.Graphics.DrawString("従来照明との差", fnt2, Brushes.Black, 550, 250)
        e.Graphics.DrawLine(Pens.Black, 100, 275, 675, 275)

        '60W白熱球
        e.Graphics.DrawString(" 60W白熱球  " + TBox10.Text + "台", fnt2, Brushes.Black, 100, 300)
        e.Graphics.DrawString("× 60W= ", fnt2, Brushes.Black, 250, 300)
        e.Graphics.DrawString(TBox11.Text + "W", fnt2, Brushes.Black, 350 - e.Graphics.MeasureString(TBox11.Text, fnt2).Width, 300)
        ' Str puts a leading space before positive numbers, so a setting of 8 prints as "× 8W= ".
        e.Graphics.DrawString("×" + Str(My.Settings.haku60type) + "W= ", fnt2, Brushes.Black, 400, 300)
        e.Graphics.DrawString(TBox12.Text + "W", fnt2, Brushes.Black, 500 - e.Graphics.MeasureString(TBox12.Text, fnt2).Width, 300)
        e.Graphics.DrawString(TBox13.Text + "W", fnt2, Brushes.Black, 650 - e.Graphics.MeasureString(TBox13.Text, fnt2).Width, 300)

        '100W白熱球
        e.Graphics.DrawString("100W白熱球  " + TBox20.Text + "台", fnt2, Brushes.Black, 100, 350)
        e.Graphics.DrawString("× 100W= ", fnt2, Brushes.Black, 250, 350)
        e.Graphics.DrawString(TBox21.Text + "W", fnt2, Brushes.Black, 350 - e.Graphics.MeasureString(TBox21.Text, fnt2).Width, 350)
        e.Graphics.DrawString("×" + Str(My.Settings.haku100type) + "W= ", fnt2, Brushes.Black, 400, 350)
        e.Graphics.DrawString(TBox22.Text + "W", fnt2, Brushes.Black, 500 - e.Graphics.MeasureString(TBox22.Text, fnt2).Width, 350)
        e.Graphics.DrawString(TBox23.Text + "W", fnt2, Brushes.Black, 650 - e.Graphics.MeasureString(TBox23.Text, fnt2).Width, 350)

        '20W蛍光灯
        e.Graphics.DrawString(" 20W蛍光灯  " + TBox30.Text + "台", fnt2, Brushes.Black, 100, 400)
        e.Graphics.DrawString("× 23W= ", fnt2, Brushes.Black, 250, 400)
        e.Graphics.DrawString(TBox31.Text + "W", fnt2, Brushes.Black, 350 - e.Graphics.MeasureString(TBox31.Text, fnt2).Width, 400)
        e.Graphics.DrawString("×" + Str(My.Settings.kei20type) + "W= ", fnt2, Brushes.Black, 400, 400)
        e.Graphics.DrawString(TBox32.Text + "W", fnt2, Brushes.Black, 500 - e.Graphics.MeasureString(TBox32.Text, fnt2).Width, 400)
        e.Graphics.DrawString(TBox33.Text + "W", fnt2, Brushes.Black, 650 - e.Graphics.MeasureString(TBox33.Text, fnt2).Width, 400)

        '40W蛍光灯
        e.Graphics.DrawString(" 40W蛍光灯  " + TBox40.Text + "台", fnt2, Brushes.Black, 100, 450)
        e.Graphics.DrawString("× 46W= ", fnt2, Brushes.Black, 250, 450)
        e.Graphics.DrawString(TBox41.Text + "W", fnt2, Brushes.Black, 350 - e.Graphics.MeasureString(TBox41.Text, fnt2).Width, 450)
        e.Graphics.DrawString("×" + Str(My.Settings.kei40type) + "W= ", fnt2, Brushes.Black, 400, 450)
        e.Graphics.DrawString(TBox42.Text + "W", fnt2, Brushes.Black, 500 - e.Graphics.MeasureString(TBox42.Text, fnt2).Width, 450)
        e.Graphics.DrawString(TBox43.Text + "W", fnt2, Brushes.Black, 650 - e.Graphics.MeasureString(TBox43.Text, fnt2).Width, 450)

        '110W蛍光灯
        e.Graphics.DrawString("110W蛍光灯  " + TBox50.Text + "台", fnt2, Brushes.Black, 100, 500)
        e.Graphics.DrawString("× 110W= ", fnt2, Brushes.Black, 250, 500)
        e.Graphics.DrawString(TBox51.Text + "W", fnt2, Brushes.Black, 350 - e.Graphics.MeasureString(TBox51.Text, fnt2).Width, 500)
        e.Graphics.DrawString("×" + Str(My.Settings.kei110type) + "W= ", fnt2, Brushes.Black, 400, 500)
        e.Graphics.DrawString(TBox52.Text + "W", fnt2, Brushes.Black, 500 - e.Graphics.MeasureString(TBox52.Text, fnt2).Width, 500)
        e.Graphics.DrawString(TBox53.Text + "W", fnt2, Brushes.Black, 650 - e.Graphics.MeasureString(TBox53.Text, fnt2).Width, 500)

        'その他１
        e.Graphics.DrawString("その他１    " + TBox60.Text + "台", fnt2, Brushes.Black, 100, 550)
        e.Graphics.DrawString("×" + Str(My.Settings.sonota1) + "W= ", fnt2, Brushes.Black, 250, 550)
        e.Graphics.DrawString(TBox61.Text + "W", fnt2, Brushes.Black, 350 - e.Graphics.MeasureString(TBox61.Text, fnt2).Width, 550)
        e.Graphics.DrawString("×" + Str(My.Settings.sonota1type) + "W= ", fnt2, Brushes.Black, 400, 550)
        e.Graphics.DrawString(TBox62.Text + "W", fnt2, Brushes.Black, 500 - e.Graphics.MeasureString(TBox62.Text, fnt2).Width, 550)
        e.Graphics.DrawString(TBox63.Text + "W", fnt2, Brushes.Black, 650 - e.Graphics.MeasureString(TBox63.Text, fnt2).Width, 550)

        ' Rules drawn across 100–675 separate the header from the rows, the rows from the totals,
        ' and the monthly cost from the yearly cost.
        e.Graphics.DrawLine(Pens.Black, 100, 575, 675, 575)

        ' The totals and later rows leave the label column empty except for the label text, and
        ' place their figures in the same three right-aligned columns.
        e.Graphics.DrawString("TOTAL", fnt2, Brushes.Black, 100, 600)
        e.Graphics.DrawString(TBoxT1.Text + "W", fnt2, Brushes.Black, 350 - e.Graphics.MeasureString(TBoxT1.Text, fnt2).Width, 600)
        e.Graphics.DrawString(TBoxT2.Text + "W", fnt2, Brushes.Black, 500 - e.Graphics.MeasureString(TBoxT2.Text, fnt2).Width, 600)
        e.Graphics.DrawString(TBoxT3.Text + "W", fnt2, Brushes.Black, 650 - e.Graphics.MeasureString(TBoxT3.Text, fnt2).Width, 600)

        ' The daily and monthly lines print their results with a "W" unit, although they hold
        ' watt-hours as computed in Btn1_Click.
        e.Graphics.DrawString("1日平均  " + TBoxD0.Text + "時間", fnt2, Brushes.Black, 100, 650)
        e.Graphics.DrawString(TBoxD1.Text + "W", fnt2, Brushes.Black, 350 - e.Graphics.MeasureString(TBoxD1.Text, fnt2).Width, 650)
        e.Graphics.DrawString(TBoxD2.Text + "W", fnt2, Brushes.Black, 500 - e.Graphics.MeasureString(TBoxD2.Text, fnt2).Width, 650)
        e.Graphics.DrawString(TBoxD3.Text + "W", fnt2, Brushes.Black, 650 - e.Graphics.MeasureString(TBoxD3.Text, fnt2).Width, 650)

        e.Graphics.DrawString("1月平均  " + TBoxM0.Text + "日", fnt2, Brushes.Black, 100, 700)
        e.Graphics.DrawString(TBoxM1.Text + "W", fnt2, Brushes.Black, 350 - e.Graphics.MeasureString(TBoxM1.Text, fnt2).Width, 700)
        e.Graphics.DrawString(TBoxM2.Text + "W", fnt2, Brushes.Black, 500 - e.Graphics.MeasureString(TBoxM2.Text, fnt2).Width, 700)
        e.Graphics.DrawString(TBoxM3.Text + "W", fnt2, Brushes.Black, 650 - e.Graphics.MeasureString(TBoxM3.Text, fnt2).Width, 700)

        ' Yen rows use "円" as the unit and keep the same right-aligned layout.
        e.Graphics.DrawString("電気料金  " + TBoxR0.Text + "円/Kwh", fnt2, Brushes.Black, 100, 750)
        e.Graphics.DrawString(TBoxR1.Text + "円", fnt2, Brushes.Black, 350 - e.Graphics.MeasureString(TBoxR1.Text, fnt2).Width, 750)
        e.Graphics.DrawString(TBoxR2.Text + "円", fnt2, Brushes.Black, 500 - e.Graphics.MeasureString(TBoxR2.Text, fnt2).Width, 750)
        e.Graphics.DrawString(TBoxR3.Text + "円", fnt2, Brushes.Black, 650 - e.Graphics.MeasureString(TBoxR3.Text, fnt2).Width, 750)

        e.Graphics.DrawLine(Pens.Black, 100, 775, 675, 775)

        e.Graphics.DrawString("年間電気代  ", fnt2, Brushes.Black, 100, 800)
        e.Graphics.DrawString(TBoxN1.Text + "円", fnt2, Brushes.Black, 350 - e.Graphics.MeasureString(TBoxN1.Text, fnt2).Width, 800)
        e.Graphics.DrawString(TBoxN2.Text + "円", fnt2, Brushes.Black, 500 - e.Graphics.MeasureString(TBoxN2.Text, fnt2).Width, 800)
        e.Graphics.DrawString(TBoxN3.Text + "円", fnt2, Brushes.Black, 650 - e.Graphics.MeasureString(TBoxN3.Text, fnt2).Width, 800)

        ' Both fonts are created on each page and disposed at the end, so nothing is carried
        ' between print jobs.
        fnt.Dispose()
        fnt2.Dispose()

    End Sub

    ''' <summary>
    ''' Binding the dialog to PrintDocument1 makes the chosen printer and settings apply to it.
    ''' Print then raises PrintPage, which draws from the current box texts without recalculating.
    ''' </summary>
    Private Sub 印刷ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷ToolStripMenuItem.Click
        Me.PrintDialog1.Document = Me.PrintDocument1
        If Me.PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' The preview also renders through PrintDocument1_PrintPage, so it shows the same page as
    ''' printing.
    ''' </summary>
    Private Sub 印刷プレビューToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷プレビューToolStripMenuItem.Click
        '印刷用ドキュメントのプロパティを設定
        PrintPreviewDialog1.Document = PrintDocument1
        'アンチエイリアス有効
        PrintPreviewDialog1.UseAntiAlias = True
        'プレビューウィンドウの大きさ
        PrintPreviewDialog1.Height = 500
        'プレビュー画面をautoZoomに
        PrintPreviewDialog1.PrintPreviewControl.AutoZoom = True
        '印刷プレビュー
        PrintPreviewDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' One handler serves both the menu item and the toolbar button.
    ''' </summary>
    Private Sub 終了ToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem.Click, 終了ToolStripBtn.Click
        Me.Close()
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click, バージョン情報ToolStripBtn.Click
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' After the settings dialog closes, whatever its result, the labels are rebuilt from
    ''' My.Settings and the figures recalculated, so the screen matches the stored wattages.
    ''' </summary>
    Private Sub LED消費電力設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LED消費電力設定ToolStripMenuItem.Click, ToolStripButton1.Click
        Settei1.ShowDialog()
        Lbl_haku60type.Text = "× " + Str(My.Settings.haku60type) + "W"
        Lbl_haku100type.Text = "× " + Str(My.Settings.haku100type) + "W"
        Lbl_kei20type.Text = "× " + Str(My.Settings.kei20type) + "W"
        Lbl_kei40type.Text = "× " + Str(My.Settings.kei40type) + "W"
        Lbl_kei110type.Text = "× " + Str(My.Settings.kei110type) + "W"
        Lbl_sonota1type.Text = "× " + Str(My.Settings.sonota1type) + "W"
        Lbl_sonota1.Text = "× " + Str(My.Settings.sonota1) + "W"
        Btn1_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Clears only the inputs and the name; the recalculation then sets every result to 0, because
    ''' Val("") is 0.
    ''' </summary>
    Private Sub 新規作成ToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成ToolStripMenuItem.Click
        TBox10.Text = ""
        TBox20.Text = ""
        TBox30.Text = ""
        TBox40.Text = ""
        TBox50.Text = ""
        TBox60.Text = ""

        TBoxD0.Text = ""
        TBoxM0.Text = ""
        TBoxR0.Text = ""

        TBoxName.Text = ""
        Btn1_Click(sender, e)
    End Sub

    Private Sub 検索ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 検索ToolStripMenuItem.Click, 検索ToolStripBtn.Click
        ' Opens the address stored in the HomePage setting through the shell's default handler.
        System.Diagnostics.Process.Start(My.Settings.HomePage)
    End Sub

    ''' <summary>
    ''' The file's default name is the name entered in TBoxName.
    ''' </summary>
    Private Sub 名前を付けて保存ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名前を付けて保存ToolStripMenuItem.Click
        SaveFileDialog1.FileName = TBoxName.Text
        '[ダイアログを表示する]
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Writes ten lines in a fixed order: the name, the six lamp counts, hours per day,
            ' days per month and the rate. Results are not stored, because opening recomputes
            ' them.
            Dim myFile As String = SaveFileDialog1.FileName
            'ファイル名を取得する
            Dim newfile As Integer = FreeFile()
            'フリーのファイル番号を返す
            'ファイルに書き込む
            FileOpen(newfile, myFile, OpenMode.Output)
            '保存するテキスト
            PrintLine(newfile, TBoxName.Text)
            PrintLine(newfile, TBox10.Text)
            PrintLine(newfile, TBox20.Text)
            PrintLine(newfile, TBox30.Text)
            PrintLine(newfile, TBox40.Text)
            PrintLine(newfile, TBox50.Text)
            PrintLine(newfile, TBox60.Text)

            ' The open handler reads the lines back in this same order, so changing it here
            ' requires the same change there.
            PrintLine(newfile, TBoxD0.Text)
            PrintLine(newfile, TBoxM0.Text)
            PrintLine(newfile, TBoxR0.Text)

            'ファイルを閉じる
            FileClose()
        End If

    End Sub

    Private Sub 開くToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' A file with fewer than ten lines makes LineInput throw at end of file, and the boxes
            ' already read keep their new values; the file is closed all the same.
            Dim myFile As String = OpenFileDialog1.FileName
            ' ファイル名を取得する
            Dim newfile As Integer = FreeFile()
            'フリーのファイル番号を返す
            'ファイルを開く
            FileOpen(newfile, myFile, OpenMode.Input)
            ' Finally closes the file whether or not all ten lines could be read. FileClose with
            ' no arguments closes every file opened with FileOpen.
            Try
                ' ファイルデータを読み込む
                'ファイルデータを１行ずつ読み込む
                TBoxName.Text = LineInput(newfile)
                TBox10.Text = LineInput(newfile)
                TBox20.Text = LineInput(newfile)
                TBox30.Text = LineInput(newfile)
                TBox40.Text = LineInput(newfile)
                TBox50.Text = LineInput(newfile)
                TBox60.Text = LineInput(newfile)

                TBoxD0.Text = LineInput(newfile)
                TBoxM0.Text = LineInput(newfile)
                TBoxR0.Text = LineInput(newfile)

            Finally
                'ファイルを閉じる
                FileClose()
            End Try
            ' Recalculates from the loaded inputs. If reading threw, this line is skipped and the
            ' exception passes to the caller.
            Btn1_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Recalculates and then moves focus to Btn1. It has no Handles clause, so it runs only if
    ''' something calls it.
    ''' </summary>
    Private Sub TBox620_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        Btn1_Click(sender, e)
        Btn1.Focus()

    End Sub

    ''' <summary>
    ''' Clicking the picture opens a fixed web address through the shell.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        System.Diagnostics.Process.Start("www.lighting-vendor.example")
    End Sub

    ''' <summary>
    ''' Moves focus to the button after recalculating, which takes focus away from any input box.
    ''' </summary>
    Private Sub 再計算ToolStripBtn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 再計算ToolStripBtn.Click
        Btn1_Click(sender, e)
        Btn1.Focus()
    End Sub

    ''' <summary>
    ''' The toolbar buttons from here on forward to the matching menu handlers, so each action has
    ''' one implementation.
    ''' </summary>
    Private Sub 新規作成ToolStripBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規作成ToolStripBtn.Click
        新規作成ToolStripMenuItem_Click_1(sender, e)
    End Sub

    Private Sub 開くToolStripBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くToolStripBtn.Click
        開くToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub 名前を付けて保存ToolStripBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名前を付けて保存ToolStripBtn.Click
        名前を付けて保存ToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub 印刷ToolStripBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷ToolStripBtn.Click
        印刷ToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub 印刷プレビューToolStripBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷プレビューToolStripBtn.Click
        印刷プレビューToolStripMenuItem_Click_1(sender, e)
    End Sub


End Class
