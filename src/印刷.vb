' Prints bus-fare bills for people whose records are stored as numbered .ini files in the データ
' folder under the current directory. On load the form reads shared fare totals from kinngaku.ini
' and head counts from ninnzuu.ini. It shows them in labels and keeps them in fields that the
' print handler later multiplies. The print button starts the PrintDocument, whose PrintPage
' handler either walks files 1 to 50 printing one saved record per page, or prints the single file
' chosen in PageNumberBox. Each record is copied into the form's controls first, and the page is
' then drawn from those controls rather than from the raw values. The field i carries the scan
' position from one page call to the next.
Imports System.Drawing.Printing

Public Class 印刷

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region
    ''' <summary>
    ''' Number of the last record file the all-records scan looked at. It starts at 0 and is not
    ''' reset anywhere, so each PrintPage call continues from where the previous call stopped.
    ''' </summary>
    Dim i As Integer = 0
    ''' <summary>
    ''' Values read from kinngaku.ini in Load, in file order: bus fare, highway toll, day count,
    ''' adult fare and child fare. Lotona1 and Lkodomo1 are the per-trip prices used for the billed
    ''' amount.
    ''' </summary>
    Dim goukei1, kousoku1, nissuu1, Lotona1, Lkodomo1 As Object
    ''' <summary>
    ''' One record's nine values in file order: saved flag, name, person type, then outbound and
    ''' return flags for days one to three.
    ''' </summary>
    Dim as1, an1, ahito1, ac1, ac2, ac3, ac4, ac5, ac6 As Object
    ''' <summary>
    ''' Count of ticked trips on the current page. The all-records branch resets it to 0 before each
    ''' page.
    ''' </summary>
    Dim kaisuu As Integer = 0

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub sitei_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sitei.CheckedChanged
        ' The page number box only matters when printing a single record, so it is usable only
        ' while that option is checked.
        If sitei.Checked = True Then
            PageNumberBox.Enabled = True
        Else
            PageNumberBox.Enabled = False
        End If
    End Sub

    Private Sub innsatubotann_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles innsatubotann.Click
        ' This name is what the print queue shows for the job.
        innsatu.DocumentName = "バス料金"
        ' Print raises PrintPage once per page until a handler call leaves HasMorePages False.
        innsatu.Print()


        ' The form closes once Print returns. Because i is a form field, a fresh form instance is
        ' needed to scan from file 1 again.
        Close()

    End Sub

    Private Sub innsatu_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles innsatu.PrintPage
        ' All-records mode: find the next saved record after i, draw it, then decide whether
        ' another page is needed.
        If subete.Checked = True Then

            Dim kari As Integer = 0
            ' Scans forward one file per pass and stops at the first file whose saved flag is
            ' true, or at file 50. Example: with i = 3, files 4 and 5 unsaved and file 6 saved,
            ' the loop reads 4, 5 and 6 and leaves i = 6.
            Do

                i = i + 1

                ' Opening in Append mode and closing again creates an empty file if it is missing,
                ' so the Input-mode open that follows does not fail on a missing file.
                FileOpen(1, CurDir() & "\データ\" & i & ".ini", OpenMode.Append)
                FileClose(1)
                'ファイルを開く
                FileOpen(1, CurDir() & "\データ\" & i & ".ini", OpenMode.Input)
                ' Cleared before reading so that an empty file counts as not saved and cannot
                ' inherit the previous record's flag.
                SavedCheck.Checked = False
                '呼び出し
                If EOF(1) = False Then
                    ' The nine Input calls must match the order in which the record file stores
                    ' its values. Reading one value too few or too many would shift every later
                    ' field.
                    Input(1, as1)
                    Input(1, an1)
                    Input(1, ahito1)
                    Input(1, ac1)
                    Input(1, ac2)
                    Input(1, ac3)
                    Input(1, ac4)
                    Input(1, ac5)
                    Input(1, ac6)

                    ' The record is loaded into the form's controls, and the drawing code below
                    ' reads it back from them.
                    SavedCheck.Checked = CBool(as1)
                    simei.Text = CStr(an1)
                    ' The stored person type becomes the selected item. The amount calculation
                    ' later compares it with 大人, 子供 and 無料.
                    hito1.SelectedItem = ahito1
                    DayOneOutCheck.Checked = CBool(ac1)
                    DayOneReturnCheck.Checked = CBool(ac2)
                    DayTwoOutCheck.Checked = CBool(ac3)
                    DayTwoReturnCheck.Checked = CBool(ac4)
                    DayThreeOutCheck.Checked = CBool(ac5)
                    DayThreeReturnCheck.Checked = CBool(ac6)
                End If
                '参照場所開放
                FileClose(1)

                If SavedCheck.Checked = True Then
                    kari = 1
                Else
                    kari = 0
                End If
                ' Caps the scan at file 50. If nothing saved was found by then, SavedCheck stays
                ' False and the page gets no drawing. This can only happen on the first page,
                ' because later pages are requested only when a saved file lies ahead.
                If i = 50 Then
                    kari = 1
                End If
            Loop Until kari = 1
            ' Nothing is drawn unless the scan ended on a saved record.
            If SavedCheck.Checked = True Then
                ' Sizes in use: 15 for the title, 10 for body text, 13 for section headings, and
                ' 21 for the name and the billed amount.
                Dim font As Font = New Font("MS ゴシック", 15)
                Dim font1 As Font = New Font("MS ゴシック", 10)
                Dim font2 As Font = New Font("MS ゴシック", 13)
                Dim font21 As Font = New Font("MS ゴシック", 21)
                Dim kingaku As Integer
                ' The title is skipped while the box still holds its prompt text. The three detail
                ' boxes below follow the same rule with their own prompt.
                If TitleBox.Text <> "題を入力してください" Then
                    e.Graphics.DrawString(TitleBox.Text, font, Brushes.Black, 200, 10)
                End If
                e.Graphics.DrawString(hizuke.Text, font1, Brushes.Black, 555, 60)
                e.Graphics.DrawString(simei.Text, font21, Brushes.Black, 40, 75)

                '左側上
                e.Graphics.DrawString("◆バス会社からの請求額", font2, Brushes.Black, 50, 140)
                e.Graphics.DrawString("バス料金（1往復）:", font1, Brushes.Black, 75, 175)
                e.Graphics.DrawString(basuryoukinn.Text, font1, Brushes.Black, 260, 175)
                e.Graphics.DrawString("大人片道利用者:", font1, Brushes.Black, 425, 175)
                e.Graphics.DrawString(AdultCountValue.Text, font1, Brushes.Black, 540, 175)

                e.Graphics.DrawString("高速料金（1往復）:", font1, Brushes.Black, 75, 205)
                e.Graphics.DrawString(kousokuryoukinn.Text, font1, Brushes.Black, 260, 205)
                e.Graphics.DrawString("子供片道利用者:", font1, Brushes.Black, 425, 205)
                e.Graphics.DrawString(ChildCountValue.Text, font1, Brushes.Black, 540, 205)

                e.Graphics.DrawString("日　　　　数:", font1, Brushes.Black, 75, 235)
                e.Graphics.DrawString(DayCountValue.Text, font1, Brushes.Black, 260, 235)
                e.Graphics.DrawString("大人料金:", font1, Brushes.Black, 425, 235)
                ' A rectangle 1 pixel high serves as an underline beneath the adult-fare row.
                e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(425, 255, 175, 1))
                e.Graphics.DrawString(Lotona.Text, font1, Brushes.Black, 540, 235)

                e.Graphics.DrawString("バス合計料金:", font1, Brushes.Black, 75, 265)
                e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(75, 285, 250, 1))
                e.Graphics.DrawString(basugoukeiryoukinn.Text, font1, Brushes.Black, 260, 265)
                e.Graphics.DrawString("子供料金:", font1, Brushes.Black, 425, 265)
                e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(425, 285, 175, 1))
                e.Graphics.DrawString(Lkodomo.Text, font1, Brushes.Black, 540, 265)
                If syousai1.Text <> "※、詳細があれば入力してください" Then
                    e.Graphics.DrawString(syousai1.Text, font1, Brushes.Black, 75, 300)
                End If
                '左側下

                e.Graphics.DrawString("◆請求明細", font2, Brushes.Black, 50, 370)

                ' Draws a grid of 4 rows by 3 columns, with 70 by 35 cells at x = 100, 170 and
                ' 240. Rows start at y = 400, 435, 470 and 505, and the loop stops when 日1 reaches
                ' 540. The top row holds the 行き and 帰り headings, and the next three rows hold days
                ' one to three.
                Dim 日1 As Integer = 400
                Do
                    e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(100, 日1, 70, 35))
                    e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(170, 日1, 70, 35))
                    e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(240, 日1, 70, 35))
                    日1 = 日1 + 35
                Loop Until 日1 > 505

                e.Graphics.DrawString("回数:", font1, Brushes.Black, 75, 550)
                e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(75, 570, 250, 1))
                e.Graphics.DrawString("請求額", font21, Brushes.Black, 425, 550)

                If syousai2.Text <> "※、詳細があれば入力してください" Then
                    e.Graphics.DrawString(syousai2.Text, font1, Brushes.Black, 75, 625)
                End If
                If syousai3.Text <> "※、詳細があれば入力してください" Then
                    e.Graphics.DrawString(syousai3.Text, font1, Brushes.Black, 75, 800)
                End If

                e.Graphics.DrawString("1日目", font1, Brushes.Black, 120, 445)
                e.Graphics.DrawString("2日目", font1, Brushes.Black, 120, 480)
                e.Graphics.DrawString("3日目", font1, Brushes.Black, 120, 515)

                e.Graphics.DrawString("行き", font1, Brushes.Black, 205, 410)
                e.Graphics.DrawString("帰り", font1, Brushes.Black, 275, 410)


                ' Reset per page because kaisuu is a form field shared by every page of the job.
                kaisuu = 0

                ' Each of the six trip flags either prints ○ and adds one trip, or prints ×. The
                ' marks line up with the 行き and 帰り columns and with the day rows at y = 445, 480
                ' and 515.
                If DayOneOutCheck.Checked = True Then
                    e.Graphics.DrawString("○", font1, Brushes.Black, 200, 445)
                    kaisuu = kaisuu + 1
                Else
                    e.Graphics.DrawString("×", font1, Brushes.Black, 200, 445)
                End If

                If DayOneReturnCheck.Checked = True Then
                    e.Graphics.DrawString("○", font1, Brushes.Black, 275, 445)
                    kaisuu = kaisuu + 1
                Else
                    e.Graphics.DrawString("×", font1, Brushes.Black, 275, 445)
                End If

                If DayTwoOutCheck.Checked = True Then
                    e.Graphics.DrawString("○", font1, Brushes.Black, 200, 480)
                    kaisuu = kaisuu + 1
                Else
                    e.Graphics.DrawString("×", font1, Brushes.Black, 200, 480)
                End If

                If DayTwoReturnCheck.Checked = True Then
                    e.Graphics.DrawString("○", font1, Brushes.Black, 275, 480)
                    kaisuu = kaisuu + 1
                Else
                    e.Graphics.DrawString("×", font1, Brushes.Black, 275, 480)
                End If

                If DayThreeOutCheck.Checked = True Then
                    e.Graphics.DrawString("○", font1, Brushes.Black, 200, 515)
                    kaisuu = kaisuu + 1
                Else
                    e.Graphics.DrawString("×", font1, Brushes.Black, 200, 515)
                End If

                If DayThreeReturnCheck.Checked = True Then
                    e.Graphics.DrawString("○", font1, Brushes.Black, 275, 515)
                    kaisuu = kaisuu + 1
                Else
                    e.Graphics.DrawString("×", font1, Brushes.Black, 275, 515)
                End If

                ' The trip count is printed next to the 回数 label.
                e.Graphics.DrawString(CStr(kaisuu), font1, Brushes.Black, 200, 550)

                ' The billed amount is the per-trip price for the person type times the ticked
                ' trips. For example, an adult fare of 1500 with 4 trips gives 6000. 無料 gives 0,
                ' and any other type leaves kingaku at its initial 0.
                If hito1.SelectedItem = "大人" Then
                    kingaku = Lotona1 * kaisuu
                ElseIf hito1.SelectedItem = "子供" Then
                    kingaku = Lkodomo1 * kaisuu
                ElseIf hito1.SelectedItem = "無料" Then
                    kingaku = 0
                End If

                e.Graphics.DrawString("￥" & kingaku, font21, Brushes.Black, 550, 550)


                ' Asking for another page makes the print system call this handler again, which
                ' continues the scan from i + 1. It is asked for only while a later file up to 50
                ' holds a saved record, so no blank sheet follows the last person.
                If i < 50 Then
                    ' Looks ahead for the next file whose saved flag is true, creating each file
                    ' if it is missing, as the scan does. Empty files leave HasMorePages
                    ' unchanged. The handler's next call rereads these same files from i + 1 in
                    ' its Do loop.
                    For j As Integer = i + 1 To 50
                        FileOpen(1, CurDir() & "\データ\" & j & ".ini", OpenMode.Append)
                        FileClose(1)
                        FileOpen(1, CurDir() & "\データ\" & j & ".ini", OpenMode.Input)
                        If EOF(1) = False Then
                            Input(1, as1)
                            e.HasMorePages = CBool(as1)
                        End If
                        FileClose(1)
                        If e.HasMorePages = True Then Exit For
                    Next
                Else
                    ' At file 50 there is nothing left to scan, so the job ends with this page.
                    e.HasMorePages = False
                End If
            End If
        Else

            ' Single-record mode prints only the file numbered by PageNumberBox. HasMorePages is
            ' not set in this branch, so the job is one page.
            Dim kugiri As Integer = PageNumberBox.Value
            Dim kaisuu As Integer = 0
            ' These locals shadow the fields of the same names, so this branch leaves the values
            ' kept by the all-records scan untouched.
            Dim as1, an1, ahito1, ac1, ac2, ac3, ac4, ac5, ac6 As Object
            'ファイルを開く
            FileOpen(1, CurDir() & "\データ\" & kugiri & ".ini", OpenMode.Append)
            FileClose(1)
            ' The file was just created if it was missing, so this open finds an existing file
            ' even for an unused number.
            FileOpen(1, CurDir() & "\データ\" & kugiri & ".ini", OpenMode.Input)
            '呼び出し
            If EOF(1) = False Then
                Input(1, as1)
                Input(1, an1)
                Input(1, ahito1)
                Input(1, ac1)
                Input(1, ac2)
                Input(1, ac3)
                Input(1, ac4)
                Input(1, ac5)
                Input(1, ac6)

                SavedCheck.Checked = CBool(as1)
                simei.Text = CStr(an1)
                hito1.SelectedItem = ahito1
                DayOneOutCheck.Checked = CBool(ac1)
                DayOneReturnCheck.Checked = CBool(ac2)
                DayTwoOutCheck.Checked = CBool(ac3)
                DayTwoReturnCheck.Checked = CBool(ac4)
                DayThreeOutCheck.Checked = CBool(ac5)
                DayThreeReturnCheck.Checked = CBool(ac6)
            End If
            '参照場所開放
            FileClose(1)

            ' The drawing below repeats the all-records branch line for line, so a layout change
            ' must be made in both places.
            If SavedCheck.Checked = True Then
                Dim font As Font = New Font("MS ゴシック", 15)
                Dim font1 As Font = New Font("MS ゴシック", 10)
                Dim font2 As Font = New Font("MS ゴシック", 13)
                Dim font21 As Font = New Font("MS ゴシック", 21)
                Dim kingaku As Integer
                If TitleBox.Text <> "題を入力してください" Then
                    e.Graphics.DrawString(TitleBox.Text, font, Brushes.Black, 200, 10)
                End If
                e.Graphics.DrawString(hizuke.Text, font1, Brushes.Black, 555, 60)
                e.Graphics.DrawString(simei.Text, font21, Brushes.Black, 40, 75)

                '左側上
                e.Graphics.DrawString("◆バス会社からの請求額", font2, Brushes.Black, 50, 140)
                e.Graphics.DrawString("バス料金（1往復）:", font1, Brushes.Black, 75, 175)
                e.Graphics.DrawString(basuryoukinn.Text, font1, Brushes.Black, 260, 175)
                e.Graphics.DrawString("大人片道利用者:", font1, Brushes.Black, 425, 175)
                e.Graphics.DrawString(AdultCountValue.Text, font1, Brushes.Black, 540, 175)

                e.Graphics.DrawString("高速料金（1往復）:", font1, Brushes.Black, 75, 205)
                e.Graphics.DrawString(kousokuryoukinn.Text, font1, Brushes.Black, 260, 205)
                e.Graphics.DrawString("子供片道利用者:", font1, Brushes.Black, 425, 205)
                e.Graphics.DrawString(ChildCountValue.Text, font1, Brushes.Black, 540, 205)

                e.Graphics.DrawString("日　　　　数:", font1, Brushes.Black, 75, 235)
                e.Graphics.DrawString(DayCountValue.Text, font1, Brushes.Black, 260, 235)
                e.Graphics.DrawString("大人料金:", font1, Brushes.Black, 425, 235)
                e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(425, 255, 175, 1))
                e.Graphics.DrawString(Lotona.Text, font1, Brushes.Black, 540, 235)

                e.Graphics.DrawString("バス合計料金:", font1, Brushes.Black, 75, 265)
                e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(75, 285, 250, 1))
                e.Graphics.DrawString(basugoukeiryoukinn.Text, font1, Brushes.Black, 260, 265)
                e.Graphics.DrawString("子供料金:", font1, Brushes.Black, 425, 265)
                e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(425, 285, 175, 1))
                e.Graphics.DrawString(Lkodomo.Text, font1, Brushes.Black, 540, 265)
                If syousai1.Text <> "※、詳細があれば入力してください" Then
                    e.Graphics.DrawString(syousai1.Text, font1, Brushes.Black, 75, 300)
                End If
                '左側下

                e.Graphics.DrawString("◆請求明細", font2, Brushes.Black, 50, 370)

                Dim 日1 As Integer = 400
                Do
                    e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(100, 日1, 70, 35))
                    e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(170, 日1, 70, 35))
                    e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(240, 日1, 70, 35))
                    日1 = 日1 + 35
                Loop Until 日1 > 505

                e.Graphics.DrawString("回数:", font1, Brushes.Black, 75, 550)
                e.Graphics.DrawRectangle(New Pen(Color.Black, 1), New Rectangle(75, 570, 250, 1))
                e.Graphics.DrawString("請求額", font21, Brushes.Black, 425, 550)

                If syousai2.Text <> "※、詳細があれば入力してください" Then
                    e.Graphics.DrawString(syousai2.Text, font1, Brushes.Black, 75, 625)
                End If
                If syousai3.Text <> "※、詳細があれば入力してください" Then
                    e.Graphics.DrawString(syousai3.Text, font1, Brushes.Black, 75, 800)
                End If

                e.Graphics.DrawString("1日目", font1, Brushes.Black, 120, 445)
                e.Graphics.DrawString("2日目", font1, Brushes.Black, 120, 480)
                e.Graphics.DrawString("3日目", font1, Brushes.Black, 120, 515)

                e.Graphics.DrawString("行き", font1, Brushes.Black, 205, 410)
                e.Graphics.DrawString("帰り", font1, Brushes.Black, 275, 410)

                ' kaisuu here is the local declared at the top of this branch, so it starts at 0
                ' on every call without a reset.
                If DayOneOutCheck.Checked = True Then
                    e.Graphics.DrawString("○", font1, Brushes.Black, 200, 445)
                    kaisuu = kaisuu + 1
                Else
                    e.Graphics.DrawString("×", font1, Brushes.Black, 200, 445)
                End If

                If DayOneReturnCheck.Checked = True Then
                    e.Graphics.DrawString("○", font1, Brushes.Black, 275, 445)
                    kaisuu = kaisuu + 1
                Else
                    e.Graphics.DrawString("×", font1, Brushes.Black, 275, 445)
                End If

                If DayTwoOutCheck.Checked = True Then
                    e.Graphics.DrawString("○", font1, Brushes.Black, 200, 480)
                    kaisuu = kaisuu + 1
                Else
                    e.Graphics.DrawString("×", font1, Brushes.Black, 200, 480)
                End If

                If DayTwoReturnCheck.Checked = True Then
                    e.Graphics.DrawString("○", font1, Brushes.Black, 275, 480)
                    kaisuu = kaisuu + 1
                Else
                    e.Graphics.DrawString("×", font1, Brushes.Black, 275, 480)
                End If

                If DayThreeOutCheck.Checked = True Then
                    e.Graphics.DrawString("○", font1, Brushes.Black, 200, 515)
                    kaisuu = kaisuu + 1
                Else
                    e.Graphics.DrawString("×", font1, Brushes.Black, 200, 515)
                End If

                If DayThreeReturnCheck.Checked = True Then
                    e.Graphics.DrawString("○", font1, Brushes.Black, 275, 515)
                    kaisuu = kaisuu + 1
                Else
                    e.Graphics.DrawString("×", font1, Brushes.Black, 275, 515)
                End If

                e.Graphics.DrawString(CStr(kaisuu), font1, Brushes.Black, 200, 550)

                ' Same price-times-trips calculation as in the all-records branch, using the fares
                ' that Load read from kinngaku.ini.
                If hito1.SelectedItem = "大人" Then
                    kingaku = Lotona1 * kaisuu
                ElseIf hito1.SelectedItem = "子供" Then
                    kingaku = Lkodomo1 * kaisuu
                ElseIf hito1.SelectedItem = "無料" Then
                    kingaku = 0
                End If

                e.Graphics.DrawString("￥" & kingaku, font21, Brushes.Black, 550, 550)
            End If
        End If

    End Sub

    Private Sub 印刷_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows today's date as year, month and day in Japanese form. Both print branches draw
        ' this label near the top right of the page.
        hizuke.Text = Format(Today, "yyyy年M月d日")
        ' Same create-if-missing step as for the record files, so a fresh install opens an empty
        ' file instead of failing.
        FileOpen(1, CurDir() & "\データ\kinngaku.ini", OpenMode.Append)
        FileClose(1)
        FileOpen(1, CurDir() & "\データ\kinngaku.ini", OpenMode.Input)
        '呼び出し
        If EOF(1) = False Then
            ' Five values in file order. An empty file leaves the fare labels with their designer
            ' text and the fields at Nothing.
            Input(1, goukei1)
            Input(1, kousoku1)
            Input(1, nissuu1)
            Input(1, Lotona1)
            Input(1, Lkodomo1)


            basuryoukinn.Text = "￥" & goukei1
            ' The toll is shown doubled. The fields keep the values as read, and late-bound
            ' arithmetic converts them to numbers here.
            kousokuryoukinn.Text = "￥" & kousoku1 * 2
            DayCountValue.Text = nissuu1
            ' Bus total = (bus fare + doubled toll) × days. Example: (30000 + 2000 × 2) × 3 =
            ' 102000.
            basugoukeiryoukinn.Text = "￥" & (goukei1 + kousoku1 * 2) * nissuu1
            Lotona.Text = "￥" & Lotona1
            Lkodomo.Text = "￥" & Lkodomo1

        End If
        '参照場所開放
        FileClose(1)

        ' If ninnzuu.ini is empty, both count labels keep their designer text.
        Dim otonanin As Integer
        Dim kodomonin As Integer

        FileOpen(1, CurDir() & "\データ\ninnzuu.ini", OpenMode.Append)
        FileClose(1)
        FileOpen(1, CurDir() & "\データ\ninnzuu.ini", OpenMode.Input)
        '呼び出し
        If EOF(1) = False Then

            ' Adult count, then child count, as stored in the file, each shown with 人.
            Input(1, otonanin)
            Input(1, kodomonin)
            AdultCountValue.Text = otonanin & "人"
            ChildCountValue.Text = kodomonin & "人"
        End If
        '参照場所開放
        FileClose(1)
    End Sub
End Class
