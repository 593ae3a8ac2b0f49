Imports System.Drawing
Imports System.IO
Imports VcAutoConvert

''' <summary>
''' Monitoring, batch runs and the conversion behind them, with the converter stand-in.
''' </summary>
Public Class ConvertTests
    Implements IDisposable

    ''' <summary>
    ''' Each instance gets two fresh folders, numbered by NewFolder's shared counter, so tests never
    ''' share files.
    ''' </summary>
    Private ReadOnly Source As String = NewFolder()
    Private ReadOnly Output As String = NewFolder()
    Private ReadOnly Form As frm_Main

    ''' <summary>
    ''' The registry is reset before StartForm shows the window, because the form loads its settings
    ''' then.
    ''' </summary>
    Public Sub New()
        ResetRegistry()
        Form = StartForm()
        ' The batch buttons work on their tab only.
        Form.TabControl1.SelectedTab = Form.tb_Batch
        Form.txt_Convert.Text = Converter
        ' A light blue logo: it shows where the page has the transparent colour, white.
        Using Logo As New Bitmap(40, 60), g As Graphics = Graphics.FromImage(Logo)
            g.Clear(Color.LightBlue)
            Logo.Save(Path.Combine(Source, "logo.png"), Imaging.ImageFormat.Png)
        End Using
        Form.txt_Logo.Text = Path.Combine(Source, "logo.png")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    ''' <summary>
    ''' Converts the files as a batch run into the output folder.
    ''' </summary>
    Private Function RunBatch(ByVal ParamArray Files() As String) As List(Of String)
        ' An entry is selected because the batch buttons follow the selection, and PerformClick
        ' raises no Click on a disabled button.
        Form.lst_Batch.Items.Clear()
        Form.lst_Batch.Items.AddRange(Files)
        Form.lst_Batch.SelectedIndex = 0
        Return StartBatch()
    End Function

    Private Function StartBatch() As List(Of String)
        ' Every run writes into this one folder, so a later run replaces a file of the same name,
        ' which the file counts below rely on.
        Form.txt_OutputDir.Text = Output
        ' Answering confirms each message box the batch opens with OK and returns their titles,
        ' such as the monitoring question or the debug stages.
        Return Answering(Sub() Form.cmd_BatchStart.PerformClick())
    End Function

    ''' <summary>
    ''' Samples every third pixel both ways: a 60x40 page gives 20 columns by 14 rows, 280 samples,
    ''' folded into a set of distinct ARGB values.
    ''' </summary>
    Private Shared Function Colours(ByVal FilePath As String) As HashSet(Of Integer)
        Colours = New HashSet(Of Integer)
        Using Image As Bitmap = ReadImage(FilePath)
            For x As Integer = 0 To Image.Width - 1 Step 3
                For y As Integer = 0 To Image.Height - 1 Step 3
                    Colours.Add(Image.GetPixel(x, y).ToArgb())
                Next
            Next
        End Using
    End Function

    <Fact>
    Public Sub MonitoringConvertsNewFilesIntoTheDefaultOutputFolder()
        ' Format index 4 writes PNG, and the kill option deletes each source once it is converted.
        Form.txt_Monitor.Text = Source
        Form.txt_Extension.Text = "plt"
        Form.txt_DefaultOutputDir.Text = Output
        Form.cmb_TargetFormat.SelectedIndex = 4
        Form.chk_KillSource.Checked = True
        Form.cmd_Start.PerformClick()
        ' PNG data saved under the watched extension; the output must keep the page's 120x80 size.
        MakeImage(Path.Combine(Source, "page.plt"), 120, 80)
        ' Polls until the PNG exists and the source is gone, or until 30 seconds pass.
        Assert.True(WaitFor(Function() File.Exists(Path.Combine(Output, "page.png")) And Not File.Exists(Path.Combine(Source, "page.plt"))))
        Using Page As Bitmap = ReadImage(Path.Combine(Output, "page.png"))
            Assert.Equal(New Size(120, 80), Page.Size)
        End Using
        ' A file that fails to convert is kept.
        Dim Broken As String = Path.Combine(Source, "broken.plt")
        ' Text under the watched extension cannot be converted, so the wait for its deletion must
        ' time out after two seconds.
        File.WriteAllText(Broken, "IN;SP1;PU0,0;PD100,100;")
        Assert.True(WaitFor(Function() LogEntries().Any(Function(e) e.Contains("Fehler in VcAutoConvert Imaging für " & Broken))))
        Assert.False(WaitFor(Function() Not File.Exists(Broken), 2))

        Form.cmd_Stop.PerformClick()
        MakeImage(Path.Combine(Source, "later.plt"), 120, 80)
        Assert.False(WaitFor(Function() File.Exists(Path.Combine(Output, "later.png")), 2))
        Assert.True(File.Exists(Path.Combine(Source, "later.plt")))
    End Sub

    <Fact>
    Public Sub BatchConvertsTheListInItsOrderAndStopsMonitoring()
        ' Both files exist before monitoring starts, so the two file-event entries checked below
        ' come from the batch.
        Dim First As String = MakeImage(Path.Combine(Source, "first.plt"), 60, 40)
        Dim Second As String = MakeImage(Path.Combine(Source, "second.plt"), 60, 40)
        Form.txt_Monitor.Text = Source
        Form.chk_Logging.Checked = True
        Form.cmd_Start.PerformClick()
        ' Moving the selected second entry up reverses the list to Second, First.
        Form.lst_Batch.Items.AddRange(New String() {First, Second})
        Form.lst_Batch.SelectedIndex = 1
        Form.cmd_BatchUp.PerformClick()
        ' With monitoring on, the batch asks exactly one question, and its OK stops the watcher,
        ' as the last three checks show.
        Assert.Equal(New String() {"Überwachung deaktivieren?"}, StartBatch().ToArray())
        Assert.True(File.Exists(Path.Combine(Output, "second.tif")) And File.Exists(Path.Combine(Output, "first.tif")))
        ' LogEntries orders the log files by their numeric names, so Found(0) is the earlier
        ' entry, proving the batch followed the list order.
        Dim Found As String() = LogEntries().Where(Function(e) e.Contains("Dateiereignis festgestellt")).ToArray()
        Assert.Equal(2, Found.Length)
        Assert.Contains(Second, Found(0))
        Assert.Contains(First, Found(1))
        ' Matches the output path up to the dot, leaving the extension open.
        Assert.Contains(LogEntries(), Function(e) e.Contains("VcAutoConvert Imaging beendet für " & Path.Combine(Output, "first.")))
        Assert.False(Form.FileSystemWatcher1.EnableRaisingEvents)
        Assert.True(Form.cmd_Start.Enabled)
        Assert.False(Form.cmd_Stop.Enabled)
    End Sub

    <Fact>
    Public Sub TheTargetFormatDecidesTheFileWritten()
        Dim Page As String = MakeImage(Path.Combine(Source, "page.plt"), 60, 40)
        ' Each byte array is compared with the start of the file written for the extension at the
        ' same index.
        Dim Signatures As Byte()() = {New Byte() {&H49, &H49, &H2A}, New Byte() {&H25, &H50, &H44, &H46}, New Byte() {&HFF, &HD8, &HFF}, New Byte() {&H42, &H4D}, New Byte() {&H89, &H50, &H4E, &H47}, New Byte() {&H47, &H49, &H46, &H38}}
        Dim Extensions As String() = {"tif", "pdf", "jpg", "bmp", "png", "gif"}
        For Format As Integer = 0 To 5
            Form.cmb_TargetFormat.SelectedIndex = Format
            RunBatch(Page)
            Dim Written As String = Path.Combine(Output, "page." & Extensions(Format))
            Assert.Equal(Signatures(Format), File.ReadAllBytes(Written).Take(Signatures(Format).Length).ToArray())
        Next
        ' Six distinct extensions leave six files, so nothing else is written to the folder.
        Assert.Equal(6, Directory.GetFiles(Output).Length)
    End Sub

    <Fact>
    Public Sub TheLogoShowsThroughThePagesTransparentColour()
        Dim Page As String = Path.Combine(Source, "page.plt")
        ' A 300x200 white page with a red block from (0,150) to (100,200), its lower left corner.
        Using Image As New Bitmap(300, 200), g As Graphics = Graphics.FromImage(Image)
            g.Clear(Color.White)
            g.FillRectangle(Brushes.Red, 0, 150, 100, 50)
            Image.Save(Page, Imaging.ImageFormat.Png)
        End Using
        ' Index 3 writes BMP, which stores pixel colours exactly; the watermark box is on from the
        ' defaults.
        Form.cmb_TargetFormat.SelectedIndex = 3
        RunBatch(Page)
        Using Result As Bitmap = ReadImage(Path.Combine(Output, "page.bmp"))
            Assert.Equal(New Size(300, 200), Result.Size)
            ' (290,10) is white on the page and must show the light blue logo; (10,190) lies in
            ' the red block and must stay red.
            Assert.Equal(Color.LightBlue.ToArgb(), Result.GetPixel(290, 10).ToArgb())
            Assert.Equal(Color.Red.ToArgb(), Result.GetPixel(10, 190).ToArgb())
        End Using
        ' Without the watermark the page stays as it is, but for the mark of the test version.
        Form.chk_Watermark.Checked = False
        RunBatch(Page)
        Using Result As Bitmap = ReadImage(Path.Combine(Output, "page.bmp"))
            Assert.Equal(New Size(300, 200), Result.Size)
            Assert.Equal(Color.White.ToArgb(), Result.GetPixel(290, 10).ToArgb())
        End Using
        Assert.Contains(Color.Black.ToArgb(), Colours(Path.Combine(Output, "page.bmp")))
        ' A single file shows that the second run replaced the first.
        Assert.Equal(New String() {"page.bmp"}, Directory.GetFiles(Output).Select(Function(f) Path.GetFileName(f)).ToArray())
    End Sub

    <Fact>
    Public Sub GrayscaleGoesBeforeTheColourDepth()
        ' Index 4 writes PNG; 8 bits with grayscale must give each sampled colour equal red, green
        ' and blue.
        Dim Page As String = MakeImage(Path.Combine(Source, "page.plt"), 60, 40)
        Form.cmb_TargetFormat.SelectedIndex = 4
        Form.rdb_8Bit.Checked = True
        Form.chk_Grayscale.Checked = True
        RunBatch(Page)
        Assert.All(Colours(Path.Combine(Output, "page.png")), Sub(c) Assert.True(Color.FromArgb(c).R = Color.FromArgb(c).G And Color.FromArgb(c).G = Color.FromArgb(c).B))
        ' Choosing 1 bit clears the grayscale box, so the sampled colours must fall within black
        ' and white.
        Form.rdb_1Bit.Checked = True
        RunBatch(Page)
        Assert.Subset(New HashSet(Of Integer)({Color.Black.ToArgb(), Color.White.ToArgb()}), Colours(Path.Combine(Output, "page.png")))
    End Sub

    <Fact>
    Public Sub AnErrorIsLoggedAndTheNextFileStillConverted()
        ' The unreadable file comes first, so a TIF for the page after it shows that a failure
        ' does not end the run.
        Dim Broken As String = Path.Combine(Source, "broken.plt")
        File.WriteAllText(Broken, "IN;SP1;PU0,0;PD100,100;")
        Dim Page As String = MakeImage(Path.Combine(Source, "page.plt"), 60, 40)
        RunBatch(Broken, Page)
        Assert.Contains(LogEntries(), Function(e) e.Contains("Fehler in VcAutoConvert Imaging für " & Broken))
        Assert.True(File.Exists(Path.Combine(Output, "page.tif")))
    End Sub

    <Fact>
    Public Sub DebugModeShowsEachStageInTheViewer()
        Dim Page As String = MakeImage(Path.Combine(Source, "page.plt"), 60, 40)
        ' Debug is toggled with the monitor tab in front, where the viewer's visibility is
        ' checked.
        Form.TabControl1.SelectedTab = Form.tb_Monitor
        Form.chk_Debug.Checked = True
        Assert.True(Form.AxGdViewer1.Visible)
        Form.TabControl1.SelectedTab = Form.tb_Batch
        Dim Stages As List(Of String) = RunBatch(Page)
        ' Debug mode opens eight modal dialogs, Stufe 1 to Stufe 8 in order, and Answering
        ' confirms each one.
        Assert.Equal(Enumerable.Range(1, 8).Select(Function(n) "Stufe " & n).ToArray(), Stages.ToArray())
        ' A point 10 pixels left of the viewer's centre must be red or blue, the colours of the
        ' generated page.
        Using Shown As New Bitmap(Form.AxGdViewer1.Width, Form.AxGdViewer1.Height)
            Form.AxGdViewer1.DrawToBitmap(Shown, New Rectangle(Point.Empty, Shown.Size))
            Assert.Contains(Shown.GetPixel(Shown.Width \ 2 - 10, Shown.Height \ 2).ToArgb(), {Color.Red.ToArgb(), Color.Blue.ToArgb()})
        End Using
        Form.TabControl1.SelectedTab = Form.tb_Monitor
        Form.chk_Debug.Checked = False
        Assert.False(Form.AxGdViewer1.Visible)
    End Sub

    <Fact>
    Public Sub TheExportSettingsFollowTheScalingChoice()
        ' Export values land in the current user's key; original size, still checked here, gives
        ' ScalingType 0 and Scale 100.
        Form.rdb_8Bit.Checked = True
        Form.NumericUpDown1.Value = 200
        CallPrivate(Form, "WriteINIReg")
        Assert.Equal(New Object() {100, 0, 8, 200}, New Object() {GetExport("Scale"), GetExport("ScalingType"), GetExport("RasterBitsPerPixel"), GetExport("RasterDPI")})
        ' Original size off with a named paper size gives ScalingType 1 and stores the paper
        ' index.
        Form.chk_OrigSize.Checked = False
        Form.cmb_PaperSize.SelectedIndex = 7
        CallPrivate(Form, "WriteINIReg")
        Assert.Equal(New Object() {1, 7}, New Object() {GetExport("ScalingType"), GetExport("PaperIndex")})
        ' Paper index 0 means user dimensions: ScalingType 2, with width and height stored as the
        ' typed text.
        Form.cmb_PaperSize.SelectedIndex = 0
        Form.txt_UserWidth.Text = "420"
        Form.txt_UserHeight.Text = "297"
        CallPrivate(Form, "WriteINIReg")
        Assert.Equal(New Object() {2, "297", "420"}, New Object() {GetExport("ScalingType"), GetExport("UserHeight"), GetExport("UserWidth")})
        ' Formats from index 10 on get no raster settings.
        ResetRegistry()
        ' Index 11 warns about the checked watermark box, hence Answering; the export key was
        ' emptied just before, so absent raster values mean none were written.
        Answering(Sub() Form.cmb_TargetFormat.SelectedIndex = 11)
        CallPrivate(Form, "WriteINIReg")
        Assert.Null(GetExport("RasterBitsPerPixel"))
        Assert.Null(GetExport("RasterDPI"))
    End Sub

    <Fact>
    Public Sub BatchButtonsFollowTheListAndSelection()
        Form.lst_Batch.Items.Add("a.plt")
        Form.lst_Batch.SelectedIndex = 0
        ' The array follows Buttons' order: remove, up, down, start, clear; a single entry cannot
        ' move up or down.
        Assert.Equal(New Boolean() {True, False, False, True, True}, Buttons())
        Form.lst_Batch.Items.AddRange(New String() {"b.plt", "c.plt"})
        Form.lst_Batch.SelectedIndex = 2
        Assert.Equal(New Boolean() {True, True, True, True, True}, Buttons())
        ' Down on the last entry leaves the selection where it was.
        Form.cmd_BatchDown.PerformClick()
        Assert.Equal(2, Form.lst_Batch.SelectedIndex)
        ' Removing the last entry selects the new last one.
        Form.cmd_RemBatch.PerformClick()
        Assert.Equal(New String() {"a.plt", "b.plt"}, Form.lst_Batch.Items.Cast(Of String).ToArray())
        Assert.Equal(1, Form.lst_Batch.SelectedIndex)
        Form.cmd_BatchUp.PerformClick()
        Assert.Equal(New String() {"b.plt", "a.plt"}, Form.lst_Batch.Items.Cast(Of String).ToArray())
        Form.cmd_ClearList.PerformClick()
        Assert.Equal(New Boolean() {False, False, False, False, False}, Buttons())
    End Sub

    Private Function Buttons() As Boolean()
        Return New Boolean() {Form.cmd_RemBatch.Enabled, Form.cmd_BatchUp.Enabled, Form.cmd_BatchDown.Enabled, Form.cmd_BatchStart.Enabled, Form.cmd_ClearList.Enabled}
    End Function

End Class
