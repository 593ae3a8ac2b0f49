Imports System.IO
Imports System.Windows.Forms
Imports VcAutoConvert

''' <summary>
''' The main window's settings, loaded at start and saved as they change, and its rules.
''' </summary>
Public Class SettingsTests

    ''' <summary>
    ''' Every test starts from empty program keys and opens and disposes its own window inside a
    ''' Using block.
    ''' </summary>
    Public Sub New()
        ResetRegistry()
    End Sub

    <Fact>
    Public Sub FirstStartShowsTheDefaults()
        ' No program key at all, as on a machine where the program has never run.
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("software\TALSAREN", False)
        ' StartForm must cope with the deleted key; the constructor's CreateSubKey recreates the
        ' Convert key before the controls are set up.
        Using Form As frm_Main = StartForm()
            Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.Personal), Form.txt_Monitor.Text)
            Assert.Equal("plt", Form.txt_Extension.Text)
            Assert.True(Form.chk_Subdir.Checked)
            Assert.False(Form.chk_AutoStart.Checked Or Form.FileSystemWatcher1.EnableRaisingEvents)
            Assert.True(Form.cmd_Start.Enabled)
            Assert.False(Form.cmd_Stop.Enabled)
            Assert.Equal(0, Form.cmb_TargetFormat.SelectedIndex)
            Assert.True(Form.rdb_24Bit.Checked)
            Assert.Equal(300D, Form.NumericUpDown1.Value)
            ' The default output folder starts out equal to the monitored folder.
            Assert.Equal(Form.txt_Monitor.Text, Form.txt_DefaultOutputDir.Text)
            Assert.True(Form.chk_Watermark.Checked)
            Assert.Equal(255D, Form.num_Red.Value)
            Assert.Equal(39, Form.cmb_PaperSize.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ChangedSettingsAreBackAtTheNextStart()
        ' Separate folders for monitoring, batch output and default output, so a swapped value
        ' fails its own assertion.
        Dim Watched As String = NewFolder(), BatchOutput As String = NewFolder(), DefaultOutput As String = NewFolder()
        Dim Logo As String = MakeImage(Path.Combine(Watched, "logo.png"), 10, 10)
        Using Form As frm_Main = StartForm()
            Form.txt_Monitor.Text = Watched
            Form.txt_Extension.Text = "tif"
            Form.chk_Subdir.Checked = False
            Form.chk_AutoStart.Checked = True
            Form.chk_Logging.Checked = True
            Form.txt_Convert.Text = Converter
            Form.txt_DefaultOutputDir.Text = DefaultOutput
            Form.cmb_TargetFormat.SelectedIndex = 4
            Form.chk_KillSource.Checked = True
            Form.chk_OrigSize.Checked = False
            Form.cmb_PaperSize.SelectedIndex = 5
            Form.txt_UserWidth.Text = "420"
            Form.rdb_8Bit.Checked = True
            Form.chk_Grayscale.Checked = True
            Form.NumericUpDown1.Value = 150
            Form.txt_Logo.Text = Logo
            Form.chk_Watermark.Checked = False
            ' 10, 20 and 30 are 0A, 14 and 1E in hex; with an alpha of FF they pack to the value
            ' checked once the form has closed.
            Form.num_Red.Value = 10
            Form.num_Green.Value = 20
            Form.num_Blue.Value = 30
            Form.txt_OutputDir.Text = BatchOutput
            ' Each change is stored as it is made; the second window reads everything back from
            ' the registry.
            Form.Close()
        End Using
        ' The spinners store the colour packed by the imaging control.
        Assert.Equal(&HFF0A141E, GetSetting("Watermark", "Transparent"))
        Using Form As frm_Main = StartForm()
            Assert.Equal(Watched, Form.txt_Monitor.Text)
            Assert.Equal("tif", Form.txt_Extension.Text)
            Assert.False(Form.chk_Subdir.Checked)
            Assert.True(Form.chk_AutoStart.Checked)
            ' The watcher is already running at load because auto start was stored as on.
            Assert.True(Form.FileSystemWatcher1.EnableRaisingEvents)
            Assert.True(Form.chk_Logging.Checked)
            Assert.Equal(Converter, Form.txt_Convert.Text)
            Assert.Equal(DefaultOutput, Form.txt_DefaultOutputDir.Text)
            Assert.Equal(4, Form.cmb_TargetFormat.SelectedIndex)
            Assert.True(Form.chk_KillSource.Checked)
            Assert.False(Form.chk_OrigSize.Checked)
            Assert.Equal(5, Form.cmb_PaperSize.SelectedIndex)
            Assert.Equal("420", Form.txt_UserWidth.Text)
            Assert.True(Form.rdb_8Bit.Checked)
            Assert.True(Form.chk_Grayscale.Checked)
            Assert.Equal(150D, Form.NumericUpDown1.Value)
            Assert.Equal(Logo, Form.txt_Logo.Text)
            Assert.False(Form.chk_Watermark.Checked)
            Assert.Equal(New Decimal() {10, 20, 30}, New Decimal() {Form.num_Red.Value, Form.num_Green.Value, Form.num_Blue.Value})
            Assert.Equal(BatchOutput, Form.txt_OutputDir.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FormatsAboveFiveLockWatermarkAndGrayscale()
        Using Form As frm_Main = StartForm()
            ' Both boxes are checked, so switching to a format above five has two to clear, with
            ' one warning each.
            Form.rdb_8Bit.Checked = True
            Form.chk_Grayscale.Checked = True
            Dim Warnings As List(Of String) = Answering(Sub() Form.cmb_TargetFormat.SelectedIndex = 7)
            Assert.Equal(New String() {"Warnung", "Warnung"}, Warnings.ToArray())
            Assert.False(Form.chk_Watermark.Checked Or Form.chk_Watermark.Enabled)
            Assert.False(Form.chk_Grayscale.Checked Or Form.chk_Grayscale.Enabled)
            ' The watermark flag is stored as the text False, the format index as a number.
            Assert.Equal("False", GetSetting("Watermark", "Watermark"))
            Assert.Equal(7, GetSetting("Convert", "TargetFormat"))
            ' With no box checked there is nothing to warn about.
            Assert.Empty(Answering(Sub() Form.cmb_TargetFormat.SelectedIndex = 10))
            ' Going back to index 5 re-enables both boxes but leaves them unchecked.
            Form.cmb_TargetFormat.SelectedIndex = 5
            Assert.True(Form.chk_Watermark.Enabled And Form.chk_Grayscale.Enabled)
            Assert.False(Form.chk_Watermark.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub GrayscaleGoesWithEightBitsOnly()
        Using Form As frm_Main = StartForm()
            Form.rdb_8Bit.Checked = True
            Assert.True(Form.chk_Grayscale.Enabled)
            For Each Radio As RadioButton In New RadioButton() {Form.rdb_1Bit, Form.rdb_4Bit, Form.rdb_24Bit}
                ' Each pass rechecks 8 bits and grayscale first, so the radio set next is what
                ' clears and disables the box and stores False.
                Form.rdb_8Bit.Checked = True
                Form.chk_Grayscale.Checked = True
                Radio.Checked = True
                Assert.False(Form.chk_Grayscale.Checked Or Form.chk_Grayscale.Enabled)
                Assert.Equal("False", GetSetting("Convert", "UseGrayscale"))
            Next
            ' The loop ends on 24 bits, so that is the last depth stored.
            Assert.Equal(24, GetSetting("Convert", "ColorDepth"))
            ' Index 6 is above five and locks grayscale; Answering takes its watermark warning.
            Answering(Sub() Form.cmb_TargetFormat.SelectedIndex = 6)
            Form.rdb_8Bit.Checked = True
            ' The depth is still stored as 8, yet grayscale stays disabled, because the format
            ' lock outlasts the 8-bit choice.
            Assert.Equal(8, GetSetting("Convert", "ColorDepth"))
            Assert.False(Form.chk_Grayscale.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub UserWidthTakesNumbersOnly()
        Using Form As frm_Main = StartForm()
            ' Text that is not a number is wiped from the box, and nothing is stored.
            Form.txt_UserWidth.Text = "abc"
            Assert.Equal("", Form.txt_UserWidth.Text)
            Assert.Null(GetSetting("Convert", "UserWidth"))
            Form.txt_UserWidth.Text = "297"
            ' A valid width is stored as a number, not as the typed text.
            Assert.Equal(297, GetSetting("Convert", "UserWidth"))
            ' A later bad entry clears the box but leaves the stored 297 in place.
            Form.txt_UserWidth.Text = "29x"
            Assert.Equal("", Form.txt_UserWidth.Text)
            Assert.Equal(297, GetSetting("Convert", "UserWidth"))
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndRegisterStoresTheSerial()
        Using Form As frm_Main = StartForm()
            ' The About window opens without blocking, so it can be found among the open forms
            ' right after the click.
            Form.MenuItem4.PerformClick()
            Dim About As frm_About = Application.OpenForms.OfType(Of frm_About).Single()
            Assert.Equal("VcAutoConvert", About.lbl_Name.Text)
            ' The label shows the file version read from the built assembly.
            Assert.Equal("Version " & FileVersionInfo.GetVersionInfo(GetType(frm_Main).Assembly.Location).FileVersion, About.lbl_Version.Text)
            About.cmd_OK.PerformClick()
            ' Pump lets the closed window leave OpenForms before the check.
            Pump()
            Assert.Empty(Application.OpenForms.OfType(Of frm_About))

            Form.MenuItem5.PerformClick()
            Dim Dialog As Register = Application.OpenForms.OfType(Of Register).Single()
            ' This serial's third part sums to 1+2+3+4+5 = 15, which CheckRegistered refuses, yet
            ' the dialog stores it as typed.
            Dialog.txt_Serial.Text = "VA-GX-12345-12345678"
            Assert.Single(Answering(Sub() Dialog.cmd_OK.PerformClick()))
            ' An empty subkey reads the value from the program's root key, since GetSetting trims
            ' the trailing backslash.
            Assert.Equal("VA-GX-12345-12345678", GetSetting("", "Serial"))
        End Using
        Using Form As frm_Main = StartForm()
            ' On the next start, the stored serial leaves the form unregistered.
            Assert.False(CBool(GetPrivate(Form, "isRegistered")))
        End Using
    End Sub

End Class
