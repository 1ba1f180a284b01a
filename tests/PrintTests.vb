''' <summary>
''' Drives the 印刷 form as a user would, each test in a fresh working folder with its own データ files.
''' Pages are read from a PreviewPrintController instead of the printer.
''' </summary>
Public Class PrintTests
    Implements IDisposable

    Const Adult As String = "#TRUE#,""山田太郎"",""大人"",#TRUE#,#TRUE#,#FALSE#,#TRUE#,#TRUE#,#FALSE#"
    Const Child As String = "#TRUE#,""鈴木花子"",""子供"",#TRUE#,#FALSE#,#TRUE#,#FALSE#,#TRUE#,#FALSE#"
    Const Unsaved As String = "#FALSE#,""佐藤次郎"",""大人"",#TRUE#,#TRUE#,#TRUE#,#TRUE#,#TRUE#,#TRUE#"

    ''' <summary>
    ''' Captured before the constructor calls ChDir, so Dispose can put back the process-wide
    ''' current folder that every test changes.
    ''' </summary>
    ReadOnly startDir As String = CurDir()
    ''' <summary>
    ''' A random folder under the temp path gives each test its own データ files, so records saved by
    ''' one test never reach another.
    ''' </summary>
    ReadOnly workDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Filled by the PrintPage handler that PrintPages adds, one name per drawn page whose saved
    ''' box is checked.
    ''' </summary>
    ReadOnly printedNames As New List(Of String)

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(workDir, "データ"))
        ' The working folder becomes current before any form is opened, while Save writes by full
        ' path and does not depend on it.
        ChDir(workDir)
        ' Open_ShowsFaresAndCounts expects these five values to appear as ￥3000, ￥1000, 3, ￥12000,
        ' ￥1500 and ￥750.
        Save("kinngaku", "3000,500,3,1500,750")
        Save("ninnzuu", "20,5")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The old folder is restored first, because Windows will not delete a folder that is still
        ' the process's current directory.
        ChDir(startDir)
        Directory.Delete(workDir, True)
    End Sub

    Private Sub Save(name As String, record As String)
        File.WriteAllText(Path.Combine(workDir, "データ", name & ".ini"), record)
    End Sub

    Private Function Open() As 印刷
        Dim form As New 印刷
        ' Show raises the form's Load event, so the labels are already filled when a test reads
        ' them.
        form.Show()
        Return form
    End Function

    ' Clicks 印刷 and returns the pages; printedNames gets the name of each person whose sheet was drawn.
    Private Function PrintPages(form As 印刷) As Image()
        ' The preview controller draws each page into an in-memory image, and GetPreviewPageInfo
        ' hands those images back after printing ends.
        Dim preview As New PreviewPrintController
        form.innsatu.PrintController = preview
        ' This handler is added after the form's own, so it sees simei and SavedCheck as the form
        ' left them for the page just drawn.
        AddHandler form.innsatu.PrintPage,
            Sub(sender, e) If form.SavedCheck.Checked Then printedNames.Add(form.simei.Text)
        ' PerformClick prints synchronously, so the page list is complete when it returns.
        form.innsatubotann.PerformClick()
        Return preview.GetPreviewPageInfo().Select(Function(p) p.Image).ToArray()
    End Function

    Private Shared Function Labels(form As 印刷) As String()
        ' The order here must match the expected arrays in the Open tests.
        Return {form.basuryoukinn.Text, form.kousokuryoukinn.Text, form.DayCountValue.Text, form.basugoukeiryoukinn.Text,
                form.Lotona.Text, form.Lkodomo.Text, form.AdultCountValue.Text, form.ChildCountValue.Text}
    End Function

    Private Shared Function Pixels(page As Image, area As Rectangle) As Integer()
        ' GetPixel needs a Bitmap, so the page is copied first; the area must lie inside the page
        ' or GetPixel throws.
        Dim bitmap As New Bitmap(page)
        Return (From y In Enumerable.Range(area.Top, area.Height)
                From x In Enumerable.Range(area.Left, area.Width)
                Select bitmap.GetPixel(x, y).ToArgb()).ToArray()
    End Function

    Private Shared Function IsBlank(page As Image, Optional area As Rectangle = Nothing) As Boolean
        ' Rectangle Nothing is empty, so leaving out area checks the whole page.
        If area.IsEmpty Then area = New Rectangle(Point.Empty, page.Size)
        ' A region counts as blank when it has a single colour, for example a page that is all
        ' white.
        Return Pixels(page, area).Distinct().Count() = 1
    End Function

    <Fact>
    Public Sub Open_ShowsFaresAndCounts()
        Dim form = Open()
        Assert.Equal(Format(Today, "yyyy年M月d日"), form.hizuke.Text)
        Assert.Equal({"￥3000", "￥1000", "3", "￥12000", "￥1500", "￥750", "20人", "5人"}, Labels(form))
    End Sub

    <Fact>
    Public Sub Open_MissingFilesAreCreatedAndKeepDesignerText()
        File.Delete(Path.Combine(workDir, "データ", "kinngaku.ini"))
        ' With kinngaku.ini gone and ninnzuu.ini empty, the labels are expected to keep only their
        ' designer prefixes and suffixes, and the day count keeps 3.
        Save("ninnzuu", "")
        Dim form = Open()
        Assert.True(File.Exists(Path.Combine(workDir, "データ", "kinngaku.ini")))
        Assert.Equal({"￥", "￥", "3", "￥", "￥", "￥", "人", "人"}, Labels(form))
    End Sub

    <Fact>
    Public Sub PageMode_EnablesPageNumberOnlyForPageChoice()
        Dim form = Open()
        Assert.False(form.PageNumberBox.Enabled)
        form.sitei.Checked = True
        Assert.True(form.PageNumberBox.Enabled)
        form.subete.Checked = True
        Assert.False(form.PageNumberBox.Enabled)
    End Sub

    <Fact>
    Public Sub PrintAll_PrintsEachSavedPersonInFileOrderThenCloses()
        ' 2.ini is missing and 3.ini is not saved: both are skipped, and 1.ini's flag must not carry over.
        Save("1", Adult)
        Save("3", Unsaved)
        Save("4", Child)
        Dim form = Open()
        Dim pages = PrintPages(form)
        Assert.Equal({"山田太郎", "鈴木花子"}, printedNames)
        ' One page for each saved record: 1.ini and 4.ini.
        Assert.Equal(2, pages.Length)
        Assert.False(IsBlank(pages(1)))
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub PrintPage_PrintsOnlyTheChosenFile()
        Save("1", Adult)
        Save("2", Unsaved)
        Save("3", Child)
        Dim form = Open()
        form.sitei.Checked = True
        ' This picks 3.ini, the child record, so exactly one page is drawn, from that file alone.
        form.PageNumberBox.Value = 3
        Dim pages = PrintPages(form)
        Assert.Equal({"鈴木花子"}, printedNames)
        ' The category box is expected to show the chosen sheet's category.
        Assert.Equal("子供", form.hito1.SelectedItem)
        Assert.False(IsBlank(pages.Single()))
        Assert.True(form.IsDisposed)

        ' A new form is needed because the first one closed itself after printing.
        form = Open()
        form.sitei.Checked = True
        form.PageNumberBox.Value = 2
        ' 2.ini is unsaved, so choosing it still gives a page, but that page is blank.
        Assert.True(IsBlank(PrintPages(form).Single()))
    End Sub

    <Fact>
    Public Sub Cancel_ClosesTheWindow()
        Dim form = Open()
        form.Button2.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Amount_IsTheCategoryFareTimesRidesOfThatSheetOnly()
        ' Adult 1500 × 2 rides and child 750 × 4 rides are both ￥3000; free with 6 rides and adult with
        ' none are both ￥0. The amounts drawn at the bottom right must match pairwise.
        Save("1", "#TRUE#,""A"",""大人"",#TRUE#,#TRUE#,#FALSE#,#FALSE#,#FALSE#,#FALSE#")
        Save("2", "#TRUE#,""B"",""子供"",#TRUE#,#TRUE#,#TRUE#,#TRUE#,#FALSE#,#FALSE#")
        Save("3", "#TRUE#,""C"",""無料"",#TRUE#,#TRUE#,#TRUE#,#TRUE#,#TRUE#,#TRUE#")
        Save("4", "#TRUE#,""D"",""大人"",#FALSE#,#FALSE#,#FALSE#,#FALSE#,#FALSE#,#FALSE#")
        ' These are preview-image pixels; matching pixel arrays stand for the same amount being
        ' drawn.
        Dim amount As New Rectangle(540, 540, 280, 60)
        Dim pages = PrintPages(Open())
        Assert.Equal(Pixels(pages(0), amount), Pixels(pages(1), amount))
        Assert.Equal(Pixels(pages(2), amount), Pixels(pages(3), amount))
        ' This check proves the area really shows the amount, since ￥3000 and ￥0 must draw
        ' differently.
        Assert.NotEqual(Pixels(pages(0), amount), Pixels(pages(2), amount))
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub Prompts_OnlyTypedTitleAndDetailsArePrinted(typed As Boolean)
        Save("1", Adult)
        Dim form = Open()
        If typed Then
            For Each box As Control In {form.TitleBox, form.syousai1, form.syousai2, form.syousai3}
                box.Text = "遠足"
            Next
        End If
        ' PageNumberBox keeps its starting value, and the test expects that to print 1.ini as a
        ' single page.
        form.sitei.Checked = True
        Dim page = PrintPages(form).Single()
        ' Each 500×30 strip is where the title or one detail line is drawn, and it is blank
        ' exactly when nothing was typed.
        For Each y In {10, 300, 625, 800}
            Assert.Equal(Not typed, IsBlank(page, New Rectangle(75, y, 500, 30)))
        Next
    End Sub
End Class
