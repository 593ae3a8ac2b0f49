' Watches a folder for files with a chosen extension, converts each changed file through an
' external converter program, and keeps every setting in subkeys under HKEY_LOCAL_MACHINE.
' frm_Main_Load reads the settings into the controls and may start the FileSystemWatcher at once.
' Each control handler writes its value back as soon as it changes. FileSystemWatcher1_Changed
' hands each changed file to Convert, which either calls the converter straight into the target
' format or first goes through a temporary TIFF edited with the GdPicture imaging control. The
' fields Logging, Debug, insertWatermark, isRegistered, ColorDepth, CriticalError and the Alpha,
' Red, Green and Blue color parts are shared between loading and converting.
Option Explicit On

Imports System.IO
Imports System.Environment
Imports Microsoft.Win32.Registry
Imports GdPicturePro5



Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closing the main form ends monitoring along with the form.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads every setting from subkeys of HKEY_LOCAL_MACHINE; a first start creates the missing
    ''' subkeys, and each value falls back to its default. Debug is set False here, so
    ''' the step dialogs in Convert appear only if it is set again later.
    ''' </summary>
    Private Sub frm_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Laden der Einstellungen nach dem Starten
        Debug = False
        Dim RegistrySubKey As Microsoft.Win32.RegistryKey
        Dim LoadRegistration As String = String.Empty


        '######################
        ' Lizenz auswerten
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert")
        ' With no Serial value the string "Unregistered" is checked, which CheckRegistered rejects
        ' at its first test, so the program runs unregistered.
        LoadRegistration = CType(RegistrySubKey.GetValue("Serial", "Unregistered"), String)
        isRegistered = CheckRegistered(LoadRegistration)
        RegistrySubKey.Close()

        '######################
        ' Überwachen
        LocalMachine.CreateSubKey("software\\TALSAREN\\VcAutoConvert\\Monitor").Close()
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Monitor")
        ' Assigning Text here and in the lines below fires the matching change handlers, which
        ' write the value straight back to the registry, so defaults get stored on a first start.
        txt_Monitor.Text = CType(RegistrySubKey.GetValue("MonitorPath", System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)), String)
        chk_Subdir.Checked = CType(RegistrySubKey.GetValue("CheckSubDirs", True), Boolean)
        txt_Extension.Text = CType(RegistrySubKey.GetValue("Extension", "plt"), String)
        chk_AutoStart.Checked = CType(RegistrySubKey.GetValue("AutoStart", False), Boolean)
        Logging = CType(RegistrySubKey.GetValue("Logging", False), Boolean)
        chk_Logging.Checked = Logging
        RegistrySubKey.Close()
        '######################

        '######################
        ' Konvertieren
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\VcAutoConvert\\Convert")
        txt_Convert.Text = RegistrySubKey.GetValue("ConvertPath", "C:\Programme\TALSAREN\VcViewConvert\VcViewConvert.exe")
        ' Setting SelectedIndex fires cmb_TargetFormat_SelectedValueChanged, which stores the
        ' index again under TargetFormat.
        cmb_TargetFormat.SelectedIndex = CType(RegistrySubKey.GetValue("TargetFormat", 0), Integer)
        chk_KillSource.Checked = CType(RegistrySubKey.GetValue("KillSource", False), Boolean)
        cmb_PaperSize.SelectedIndex = CType(RegistrySubKey.GetValue("PaperIndex", 1), Integer)
        chk_OrigSize.Checked = CType(RegistrySubKey.GetValue("UseOriginalSize", True), Boolean)
        txt_UserWidth.Text = CType(RegistrySubKey.GetValue("UserWidth", String.Empty), String)
        ' The stored depth picks one of the four radio buttons; a value other than 1, 4, 8 or 24
        ' leaves every button as the designer set it, while ColorDepth keeps the stored value.
        ColorDepth = CType(RegistrySubKey.GetValue("ColorDepth", 24), Byte)
        Select Case ColorDepth
            Case 1
                rdb_1Bit.Checked = True
                rdb_4Bit.Checked = False
                rdb_8Bit.Checked = False
                rdb_24Bit.Checked = False
            Case 4
                rdb_1Bit.Checked = False
                rdb_4Bit.Checked = True
                rdb_8Bit.Checked = False
                rdb_24Bit.Checked = False
            Case 8
                rdb_1Bit.Checked = False
                rdb_4Bit.Checked = False
                rdb_8Bit.Checked = True
                rdb_24Bit.Checked = False
            Case 24
                rdb_1Bit.Checked = False
                rdb_4Bit.Checked = False
                rdb_8Bit.Checked = False
                rdb_24Bit.Checked = True
        End Select
        chk_Grayscale.Checked = CType(RegistrySubKey.GetValue("UseGrayscale", False), Boolean)
        ' The default output folder falls back to the monitored folder just loaded into
        ' txt_Monitor.
        txt_DefaultOutputDir.Text = CType(RegistrySubKey.GetValue("OutputDirectory", txt_Monitor.Text), String)
        ' Maximum is raised before Value is set because the default of 300 lies above a
        ' NumericUpDown's default maximum of 100; Minimum is set afterwards, and a stored value
        ' below 100 is then raised to 100 by the control.
        NumericUpDown1.Maximum = 600
        NumericUpDown1.Value = CType(RegistrySubKey.GetValue("Resolution", 300), Decimal)
        NumericUpDown1.Minimum = 100
        RegistrySubKey.Close()
        '######################

        '######################
        ' Wasserzeichen
        LocalMachine.CreateSubKey("software\\TALSAREN\\VcAutoConvert\\Watermark").Close()
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Watermark")
        txt_Logo.Text = CType(RegistrySubKey.GetValue("Logo", Environment.GetFolderPath(Environment.SpecialFolder.MyPictures) & "\logo.tif"), String)
        chk_Watermark.Checked = CType(RegistrySubKey.GetValue("Watermark", True), Boolean)
        ' insertWatermark is copied from the checkbox so Convert can test it without reading the
        ' control.
        insertWatermark = chk_Watermark.Checked

        ' Alpha-Kanal
        Dim rm As New System.Resources.ResourceManager(GetType(frm_Main))

        ' A short-lived imaging control is built only to split the stored transparent color into
        ' its parts; it is given its OcxState from resources, sited on the form and initialized
        ' before its method is called.
        Dim gdPicture As New AxGdPicturePro5.AxImaging()
        gdPicture.BeginInit()
        gdPicture.Enabled = True
        gdPicture.Location = New System.Drawing.Point(328, 520)
        gdPicture.Name = "gdPicture"
        gdPicture.OcxState = CType(rm.GetObject("gdPicture.OcxState"), System.Windows.Forms.AxHost.State)
        gdPicture.Size = New System.Drawing.Size(28, 28)
        gdPicture.TabIndex = 3
        Me.Controls.Add(gdPicture)
        gdPicture.EndInit()

        ' The stored ARGB integer, default -1, is split into the shared Alpha, Red, Green and Blue
        ' fields that Convert later joins again as the transparent color.
        gdPicture.ColorGetARGBFromARGBValue(CType(RegistrySubKey.GetValue("Transparent", -1), Integer), Alpha, Red, Green, Blue)
        ' The helper control is removed and disposed right after use, so no imaging control stays
        ' on the form.
        Me.Controls.Remove(gdPicture)
        gdPicture.Dispose()

        ' The spin boxes show the loaded color parts.
        num_Red.Value = Red
        num_Green.Value = Green
        num_Blue.Value = Blue

        Color.FromArgb(Alpha, Red, Green, Blue)
        '######################
        RegistrySubKey.Close()


        '######################
        ' Ausgabeverzeichnis
        LocalMachine.CreateSubKey("software\\TALSAREN\\VcAutoConvert\\Batch").Close()
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Batch")
        ' The Batch key holds a separate output folder from the one under Convert.
        txt_OutputDir.Text = CType(RegistrySubKey.GetValue("OutputDirectory", System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)), String)
        '######################
        RegistrySubKey.Close()

        ' For extension "plt" the filter becomes "*.plt"; path and subfolder setting come from the
        ' values just loaded.
        FileSystemWatcher1.Filter = "*." & txt_Extension.Text
        FileSystemWatcher1.Path = txt_Monitor.Text
        FileSystemWatcher1.IncludeSubdirectories = chk_Subdir.Checked
        ' With AutoStart set, events begin flowing before the user touches Start;
        ' chk_AutoStart_CheckedChanged has already set the buttons to match.
        If chk_AutoStart.Checked = True Then
            FileSystemWatcher1.EnableRaisingEvents = True
        End If
        ' isInitialized turns True only after every setting has been loaded into the controls.
        isInitialized = True
    End Sub

    Private Sub txt_Monitor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Monitor.TextChanged
        ' The path is stored only once it names an existing folder, so a half-typed path never
        ' overwrites the saved one. The watcher itself picks up the new path only when Start is
        ' pressed.
        If Directory.Exists(txt_Monitor.Text) = True Then
            Dim RegistrySubKey As Microsoft.Win32.RegistryKey
            RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Monitor", True)
            RegistrySubKey.SetValue("MonitorPath", txt_Monitor.Text)
            RegistrySubKey.Close()
        End If
    End Sub

    ''' <summary>
    ''' The subfolder setting is stored and also applied to the watcher at once, even while it runs.
    ''' </summary>
    Private Sub chk_Subdir_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_Subdir.CheckedChanged
        Dim RegistrySubKey As Microsoft.Win32.RegistryKey
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Monitor", True)
        RegistrySubKey.SetValue("CheckSubDirs", chk_Subdir.Checked)
        RegistrySubKey.Close()
        FileSystemWatcher1.IncludeSubdirectories = chk_Subdir.Checked
    End Sub

    Private Sub cmd_Browse_Monitor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_Browse_Monitor.Click
        ' SelectedPath is preset to the current folder, so cancelling the dialog writes the
        ' unchanged path back.
        FolderBrowserDialog1.SelectedPath = txt_Monitor.Text
        FolderBrowserDialog1.Description = "Überwachtes Verzeichnis"
        FolderBrowserDialog1.ShowDialog()
        Dim RegistrySubKey As Microsoft.Win32.RegistryKey
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Monitor", True)
        RegistrySubKey.SetValue("MonitorPath", FolderBrowserDialog1.SelectedPath)
        RegistrySubKey.Close()
        ' Setting Text fires txt_Monitor_TextChanged, which stores the path again if the folder
        ' exists.
        txt_Monitor.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ''' <summary>
    ''' The extension is stored on every keystroke but reaches the watcher's Filter only at load or
    ''' when Start is pressed.
    ''' </summary>
    Private Sub txt_Extension_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Extension.TextChanged
        Dim RegistrySubKey As Microsoft.Win32.RegistryKey
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Monitor", True)
        RegistrySubKey.SetValue("Extension", txt_Extension.Text)
        RegistrySubKey.Close()
    End Sub

    Private Sub txt_Convert_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Convert.TextChanged
        ' As with the monitor path, the converter path is stored only when it names an existing
        ' file.
        If System.IO.File.Exists(txt_Convert.Text) = True Then
            Dim RegistrySubKey As Microsoft.Win32.RegistryKey
            RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
            RegistrySubKey.SetValue("ConvertPath", txt_Convert.Text)
            RegistrySubKey.Close()
        End If
    End Sub

    Private Sub cmd_Browse_Convert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Browse_Convert.Click
        OpenFileDialog1.Title = "Programm wählen"
        OpenFileDialog1.Multiselect = False
        OpenFileDialog1.Filter = "Programme (*.exe)|*.exe"
        ' FileName is preset to the current program path, so cancelling leaves it as it was;
        ' unlike txt_Convert_TextChanged, this handler stores the path without checking that the
        ' file exists.
        OpenFileDialog1.FileName = txt_Convert.Text
        OpenFileDialog1.ShowDialog()
        txt_Convert.Text = OpenFileDialog1.FileName
        Dim RegistrySubKey As Microsoft.Win32.RegistryKey
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
        RegistrySubKey.SetValue("ConvertPath", txt_Convert.Text)
        RegistrySubKey.Close()
    End Sub

    Private Sub txt_Logo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Logo.TextChanged
        Dim RegistrySubKey As Microsoft.Win32.RegistryKey
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Watermark", True)
        RegistrySubKey.SetValue("Logo", txt_Logo.Text)
        RegistrySubKey.Close()
    End Sub

    Private Sub cmd_Browse_Logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Browse_Logo.Click
        ' The filter list offers TIFF, bitmap, PNG, PDF and JPEG logos, plus all files.
        OpenFileDialog1.Title = "Wasserzeichen wählen"
        OpenFileDialog1.Multiselect = False
        OpenFileDialog1.Filter = "TIFF (*.tif)|*.tif|Bitmap (*.bmp)|*.bmp|Portable Network Graphic (*.png)|*.png|Adobe PDF (*.pdf)|*.pdf|JPEG (*.jpg)|*.jpg|Alle Dateitypen (*.*)|*.*"
        OpenFileDialog1.FileName = txt_Logo.Text
        OpenFileDialog1.ShowDialog()
        ' As with the converter path, cancelling keeps the preset file name.
        txt_Logo.Text = OpenFileDialog1.FileName
        Dim RegistrySubKey As Microsoft.Win32.RegistryKey
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Watermark", True)
        RegistrySubKey.SetValue("Logo", txt_Logo.Text)
        RegistrySubKey.Close()
    End Sub

    ''' <summary>
    ''' Start reapplies path and filter from the text boxes, so edits made since the last start take
    ''' effect; the subfolder setting was already applied by its own handler.
    ''' </summary>
    Private Sub cmd_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Start.Click
        cmd_Start.Enabled = False
        FileSystemWatcher1.Path = txt_Monitor.Text
        FileSystemWatcher1.Filter = "*." & txt_Extension.Text
        FileSystemWatcher1.EnableRaisingEvents = True
        cmd_Stop.Enabled = True
    End Sub

    Private Sub cmd_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Stop.Click
        ' Stop only turns events off; the watcher keeps its path and filter for the next start.
        FileSystemWatcher1.EnableRaisingEvents = False
        cmd_Stop.Enabled = False
        cmd_Start.Enabled = True
    End Sub

    Private Sub FileSystemWatcher1_Changed(ByVal sender As System.Object, ByVal e As System.IO.FileSystemEventArgs) Handles FileSystemWatcher1.Changed
        ' The file must still exist, which skips events for files already gone.
        If File.Exists(e.FullPath) = True Then
            ' Events that were already queued when Stop was pressed are dropped here.
            If Not FileSystemWatcher1.EnableRaisingEvents = True Then
                Exit Sub
            End If
            ' After a critical error in Convert every further event is ignored until the program
            ' restarts.
            If Not CriticalError = False Then Exit Sub
            If e.ChangeType = System.IO.WatcherChangeTypes.Changed Then
                ' The output folder and delete flag are read from the controls at the moment of
                ' the event, so changes apply to the next file.
                Convert(e.FullPath, txt_DefaultOutputDir.Text, chk_KillSource.Checked)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts one source file into OutputDir and, if KillFlag is set and nothing failed, deletes
    ''' the source afterwards. Files that need a watermark, GIF output, grayscale or the
    ''' unregistered text go through a temporary TIFF that the imaging control edits and saves; all
    ''' others are passed straight to the converter in the target format. Errors are caught only in
    ''' the imaging branch.
    ''' </summary>
    Private Sub Convert(ByVal path As String, ByVal OutputDir As String, ByVal KillFlag As Boolean)
        If Logging Then
            EventLog1.WriteEntry("VcAutoConvert Imaging gestartet", EventLogEntryType.Information)
        End If
        Dim OutputFile As String
        Dim ConvertProcess As New System.Diagnostics.Process
        Dim gdPic As AxGdPicturePro5.AxImaging
        Dim ImageID, LogoID As Integer
        Dim TempByte1, TempByte2, TempByte3 As Byte
        Dim ImageHeight, LogoHeight, ImageWidth, LogoWidth, TransparentColor As Integer
        Dim TempByte4 As Byte
        Dim RegistrySubKey As Microsoft.Win32.RegistryKey
        Dim rm As System.Resources.ResourceManager
        Dim FileName, TempString, TempFile As String
        Dim SourceName As String
        Dim FileType As VcFileType

        ' SelectedIndex 5 is GIF, the format saved at case 5 below, so GIF output always goes
        ' through the imaging branch.
        If insertWatermark Or cmb_TargetFormat.SelectedIndex = 5 Or chk_Grayscale.Checked Or Not isRegistered Then
            ' A fresh imaging control is built per file and removed and disposed again at the end,
            ' both on success and in the Catch block.
            gdPic = New AxGdPicturePro5.AxImaging
            Try
                rm = New System.Resources.ResourceManager(GetType(frm_Main))
                gdPic.BeginInit()
                gdPic.Enabled = True
                gdPic.Location = New System.Drawing.Point(328, 520)
                gdPic.Name = "gdPic"
                gdPic.OcxState = CType(rm.GetObject("gdPic.OcxState"), System.Windows.Forms.AxHost.State)
                gdPic.Size = New System.Drawing.Size(28, 28)
                gdPic.TabIndex = 3
                Me.Controls.Add(gdPic)
                gdPic.EndInit()
                If Logging Then
                    EventLog1.WriteEntry("Dateiereignis festgestellt: " & path, EventLogEntryType.Information)
                End If
                ' Keeps the last path separator, so for path "C:\in\a.plt" FileName is "\a.plt" and
                ' OutputFile becomes OutputDir & "\a.", ready for an extension. Only a
                ' three-letter source extension is cut off cleanly.
                FileName = path.Remove(0, path.LastIndexOf(System.IO.Path.DirectorySeparatorChar))
                OutputFile = OutputDir & FileName.Remove(FileName.Length - 3, 3)
                ' For OutputDir "D:\out" and source "C:\in\a.plt", OutputFile is "D:\out\a." and
                ' TempFile is "D:\out\atmp.tif", so the temporary TIFF sits beside the final
                ' output.
                TempFile = OutputFile.Remove(OutputFile.Length - 1, 1) & "tmp.tif"
                ConvertProcess.StartInfo.FileName = txt_Convert.Text
                ' WriteINIReg runs before each start of the converter.
                WriteINIReg()
                ' The converter always writes TIFF here; the final format is produced later by the
                ' imaging control. Both paths are quoted so spaces survive.
                ConvertProcess.StartInfo.Arguments = "/c TIFF """ & path & """ """ & TempFile & """"
                ConvertProcess.StartInfo.UseShellExecute = False
                ConvertProcess.StartInfo.CreateNoWindow = True
                If Logging Then
                    EventLog1.WriteEntry("Konvertierung gestartet", EventLogEntryType.Information)
                End If
                ConvertProcess.Start()
                ' Waiting for the converter to exit ensures TempFile is complete before it is
                ' loaded.
                ConvertProcess.WaitForExit()
                ConvertProcess.Close()
                ConvertProcess = Nothing
                If Logging Then
                    EventLog1.WriteEntry("Konvertierung abgeschlossen", EventLogEntryType.Information)
                End If
                ' The license is set on both the new control and the viewer before any image call.
                gdPic.SetLicenseNumber("YOUR-GDPICTURE-LICENSE-KEY")
                AxGdViewer1.LicenseKEY = "YOUR-GDPICTURE-LICENSE-KEY"
                gdPic.Visible = False
                RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Watermark", False)
                ' Loading the temporary TIFF makes it the control's current image; ImageID keeps
                ' its handle for switching back.
                ImageID = gdPic.CreateImageFromFile(TempFile)
                ' With Debug set, each step shows the current image in the viewer and waits for a
                ' click; at this first stage the image is also rotated by 180 degrees.
                If Debug Then
                    gdPic.Rotate(GdPicturePro5.RotateFlipType.Rotate180FlipNone)
                    AxGdViewer1.DisplayFromGdPictureImage(gdPic.GetNativeImage())
                    AxGdViewer1.ZoomMode = GdPicturePro5.ViewerZoomMode.ZoomModeFitToViewer
                    MsgBox("Konvertiertes TIFF geladen.", MsgBoxStyle.OKOnly, "Stufe 1")
                End If
                ' With a watermark the logo becomes the canvas: it is loaded, oriented and scaled
                ' to the converted image, and the image is later drawn onto it.
                If insertWatermark Then
                    ' The transparent color is built from the parts loaded at startup.
                    TransparentColor = gdPic.argb(Alpha, Red, Green, Blue)
                    ' The logo path is read from the registry, not from txt_Logo; its handler
                    ' stores every change, so both match.
                    LogoID = gdPic.CreateImageFromFile(CStr(RegistrySubKey.GetValue("Logo")))
                    If Debug Then
                        AxGdViewer1.DisplayFromGdPictureImage(gdPic.GetNativeImage())
                        AxGdViewer1.ZoomMode = GdPicturePro5.ViewerZoomMode.ZoomModeFitToViewer
                        MsgBox("Logo geladen.", MsgBoxStyle.OKOnly, "Stufe 2")
                    End If
                    RegistrySubKey.Close()
                    ' Switching back to the converted image lets its size be read.
                    gdPic.SetNativeImage(ImageID)
                    If Debug Then
                        AxGdViewer1.DisplayFromGdPictureImage(gdPic.GetNativeImage())
                        AxGdViewer1.ZoomMode = GdPicturePro5.ViewerZoomMode.ZoomModeFitToViewer
                        MsgBox("Bildgröße ermitteln.", MsgBoxStyle.OKOnly, "Stufe 3")
                    End If
                    ImageHeight = gdPic.GetHeight()
                    ImageWidth = gdPic.GetWidth()
                    ' From here on the logo is the current image, which the resize, resolution,
                    ' text and drawing steps below act on.
                    gdPic.SetNativeImage(LogoID)
                    If Debug Then
                        AxGdViewer1.DisplayFromGdPictureImage(gdPic.GetNativeImage())
                        AxGdViewer1.ZoomMode = GdPicturePro5.ViewerZoomMode.ZoomModeFitToViewer
                        MsgBox("Logogröße ermitteln.", MsgBoxStyle.OKOnly, "Stufe 4")
                    End If
                    LogoHeight = gdPic.GetHeight()
                    LogoWidth = gdPic.GetWidth()
                    ' The logo is turned when its orientation differs from the image: for an image
                    ' of 2000 by 3000 pixels (portrait) and a logo of 800 by 600 (landscape), the
                    ' logo is rotated 90 degrees.
                    If ImageHeight > ImageWidth And LogoWidth > LogoHeight Or ImageWidth > ImageHeight And LogoHeight > LogoWidth Then
                        gdPic.Rotate(GdPicturePro5.RotateFlipType.Rotate90FlipNone)
                    End If
                    ' The logo is stretched to exactly the image's width and height, so both line
                    ' up when the image is drawn at its corner.
                    gdPic.ResizeImage(ImageWidth, ImageHeight)
                    If Debug Then
                        AxGdViewer1.DisplayFromGdPictureImage(gdPic.GetNativeImage())
                        AxGdViewer1.ZoomMode = GdPicturePro5.ViewerZoomMode.ZoomModeFitToViewer
                        MsgBox("Logo skalieren.", MsgBoxStyle.OKOnly, "Stufe 5")
                    End If
                    RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", False)
                    ' Both resolutions come from the stored Resolution value, default 300, which
                    ' NumericUpDown1_ValueChanged saves as an integer.
                    gdPic.SetHorizontalResolution(CSng(RegistrySubKey.GetValue("Resolution", 300)))
                    gdPic.SetVerticalResolution(CSng(RegistrySubKey.GetValue("Resolution", 300)))
                    If Debug Then
                        AxGdViewer1.DisplayFromGdPictureImage(gdPic.GetNativeImage())
                        AxGdViewer1.ZoomMode = GdPicturePro5.ViewerZoomMode.ZoomModeFitToViewer
                        MsgBox("Auflösung angepasst.", MsgBoxStyle.OKOnly, "Stufe 6")
                    End If
                End If
                ' The unregistered text goes onto the current image: the logo canvas when
                ' watermarking, otherwise the converted image.
                If Not isRegistered Then
                    gdPic.DrawRotatedText(23.0F, "Testversion", 20, 20, 200)
                End If
                If insertWatermark Then
                    ' The converted image is drawn onto the logo at position 1,1 across its full
                    ' size, with TransparentColor as the transparent key, so the logo shows
                    ' through where that color occurs.
                    gdPic.DrawImageTransparencyColor(ImageID, CType(TransparentColor, GdPicturePro5.Colors), 1, 1, ImageWidth, ImageHeight)
                    If Debug Then
                        AxGdViewer1.DisplayFromGdPictureImage(gdPic.GetNativeImage())
                        AxGdViewer1.ZoomMode = GdPicturePro5.ViewerZoomMode.ZoomModeFitToViewer
                        MsgBox("Bild auf Logo zeichnen.", MsgBoxStyle.OKOnly, "Stufe 7")
                    End If
                End If
                ' Grayscale wins over the chosen color depth; without grayscale or watermark the
                ' depth coming from the converter's TIFF is kept.
                If chk_Grayscale.Checked Then
                    gdPic.ConvertTo8BppGrayScaleAdv()
                ElseIf insertWatermark Then
                    Select Case ColorDepth
                        Case 1
                            gdPic.ConvertTo1Bpp()
                        Case 4
                            gdPic.ConvertTo4BppQ()
                        Case 8
                            gdPic.ConvertTo8BppQ()
                        Case 24
                            gdPic.ConvertTo24BppRGB()
                    End Select
                End If
                If Debug And insertWatermark Then
                    AxGdViewer1.DisplayFromGdPictureImage(gdPic.GetNativeImage())
                    AxGdViewer1.ZoomMode = GdPicturePro5.ViewerZoomMode.ZoomModeFitToViewer
                    MsgBox("Farbtiefe anpassen.", MsgBoxStyle.OKOnly, "Stufe 8")
                End If
                RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", False)
                ' The format index is read again from the registry; its handler stores every
                ' change of the combo box, so it matches the current selection. For OutputFile
                ' "D:\out\a." case 0 writes "D:\out\a.tif" with LZW compression.
                Select Case RegistrySubKey.GetValue("TargetFormat", 0)
                    Case 0
                        gdPic.SaveAsTIFF(OutputFile & "tif", GdPicturePro5.TifCompression.CompressionLZW)
                    Case 1
                        gdPic.SaveAsPDF(OutputFile & "pdf")
                    Case 2
                        gdPic.SaveAsJPEG(OutputFile & "jpg")
                    Case 3
                        gdPic.SaveAsBmp(OutputFile & "bmp")
                    Case 4
                        gdPic.SaveAsPNG(OutputFile & "png")
                    Case 5
                        gdPic.SaveAsGIF(OutputFile & "gif")
                End Select
                RegistrySubKey.Close()
                ' Images are closed and the control is removed before the temporary TIFF is
                ' deleted.
                gdPic.CloseImage(ImageID)
                If insertWatermark Then
                    gdPic.CloseImage(LogoID)
                End If
                Me.Controls.Remove(gdPic)
                gdPic.Dispose()
                gdPic = Nothing
                Kill(TempFile)
                TempFile = Nothing
                rm = Nothing
                RegistrySubKey = Nothing
                TransparentColor = 0
                ImageWidth = 0
                ImageHeight = 0
                LogoWidth = 0
                LogoHeight = 0
                ImageID = 0
                LogoID = 0
                TempString = Nothing
                TempByte1 = 0
                TempByte4 = 0
                TempByte3 = 0
                TempByte2 = 0
            Catch ex As Exception
                ' The output may not have been written, so the source is kept.
                KillFlag = False
                EventLog1.WriteEntry("Fehler in VcAutoConvert Imaging für " & path & ": " & ex.ToString(), EventLogEntryType.Error)
                ' Both image handles are closed and the control is removed even when the error
                ' struck before they were set.
                gdPic.CloseImage(ImageID)
                gdPic.CloseImage(LogoID)
                Me.Controls.Remove(gdPic)
                gdPic.Dispose()
                ' Only an "Out of memory" message stops everything: the watcher is turned off,
                ' both buttons are disabled and CriticalError makes FileSystemWatcher1_Changed
                ' ignore all later events. Other errors are only logged and monitoring goes on.
                ' The CriticalError test shows the message box just once.
                If ex.Message = "Out of memory" And Not CriticalError Then
                    FileSystemWatcher1.EnableRaisingEvents = False
                    CriticalError = True
                    cmd_Stop.Enabled = False
                    cmd_Start.Enabled = False
                    MsgBox("Es ist ein kritischer Fehler aufgetreten, eine weitere Ausführung des Programms ist nicht möglich. Die Überwachung des Verzeichnisses wurde beendet. Bitte schließen Sie das Programm. Aufgetretener Fehler: " & ex.Message & " bei Datei " & path, MsgBoxStyle.Critical, "Fehler")
                End If
            End Try
        Else
            ' VcFileType supplies both the file extension and the converter's format name for the
            ' selected index.
            FileType = New VcFileType
            If Logging Then
                EventLog1.WriteEntry("Dateiereignis festgestellt: " & path, EventLogEntryType.Information)
            End If
            SourceName = path.Remove(0, path.LastIndexOf(System.IO.Path.DirectorySeparatorChar))
            ' The extension is appended straight after the trailing dot left by the name cut, as
            ' in the imaging branch; the index comes from the combo box here, not from the
            ' registry.
            OutputFile = OutputDir & SourceName.Remove(SourceName.Length - 3, 3) & FileType.ExtByIndex(cmb_TargetFormat.SelectedIndex)
            WriteINIReg()
            ConvertProcess.StartInfo.FileName = txt_Convert.Text
            ' The converter writes the final file in one step, with no temporary file and no error
            ' handling in this branch.
            ConvertProcess.StartInfo.Arguments = "/c " & FileType.FormatByIndex(cmb_TargetFormat.SelectedIndex) & " """ & path & """ """ & OutputFile & """"
            ConvertProcess.StartInfo.UseShellExecute = False
            ConvertProcess.StartInfo.CreateNoWindow = True
            If Logging Then
                EventLog1.WriteEntry("Konvertierung gestartet", EventLogEntryType.Information)
            End If
            ConvertProcess.Start()
            ConvertProcess.WaitForExit()
            ConvertProcess.Close()
            ConvertProcess = Nothing
        End If
        ' Runs after either branch has finished with the source file; a failed imaging branch
        ' has cleared KillFlag.
        If KillFlag Then
            Kill(path)
        End If
        If Logging Then
            ' OutputFile is the name without extension in the imaging branch and the full name in
            ' the direct branch.
            EventLog1.WriteEntry("VcAutoConvert Imaging beendet für " & OutputFile, EventLogEntryType.Information)
        End If
        OutputFile = Nothing
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        'Form laden.
        Dim About As New frm_About
        ' A new About form is opened without blocking on each click.
        About.Show()
    End Sub

    Private Sub cmb_TargetFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_TargetFormat.Click

    End Sub

    Private Sub cmb_TargetFormat_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_TargetFormat.SelectedValueChanged
        Dim RegistrySubKey As Microsoft.Win32.RegistryKey
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
        ' Convert reads this stored index in the imaging branch and the combo box in the direct
        ' branch, so both stay in step.
        RegistrySubKey.SetValue("TargetFormat", cmb_TargetFormat.SelectedIndex)
        RegistrySubKey.Close()

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        Dim RegistrySubKey As Microsoft.Win32.RegistryKey
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
        ' The value is stored as an integer; Load reads it back as Decimal and Convert as Single.
        RegistrySubKey.SetValue("Resolution", System.Convert.ToInt32(NumericUpDown1.Value))
        RegistrySubKey.Close()
    End Sub

    ''' <summary>
    ''' Returns True only when the serial passes every check below in turn; any failed check returns
    ''' False at once.
    ''' </summary>
    Private Function CheckRegistered(ByVal Serial As String) As Boolean
        Dim i As Integer
        ' The serial is split at "-" into at most four parts: two fixed text parts, a five-digit
        ' part and an eight-digit part.
        Dim Constant() As String = Split(Serial, "-", 4)
        ' Constant(0) = VA
        ' Constant(1) = GX
        ' Constant(2) = Summe = 18
        ' allgemeinen Teil prüfen
        If Not Split(Serial, "-", 4)(0) = "VA" Then
            ' The default "Unregistered" yields a single part and fails here.
            Return False
        End If
        If Not Split(Serial, "-", 4)(1) = "GX" Then
            Return False
        End If
        Dim ii(0 To 4) As Integer
        ' Summe kontrollieren
        For i = 0 To 4
            ' Each of the first five characters of the third part is read as one digit.
            ii(i) = CInt(Constant(2).Substring(i, 1))
        Next
        If Not ii(0) + ii(1) + ii(2) + ii(3) + ii(4) = 18 Then
            Return False
        End If
        ' Sicherungssumme prüfen
        If (ii(0) + ii(2) + ii(4)) Mod 2 = 1 Then
            Return False
        End If
        ' Nummernteil prüfen
        ReDim ii(0 To 7)
        For i = 0 To 7
            ' Each of the first eight characters of the fourth part is read as one digit.
            ii(i) = CInt(Constant(3).Substring(i, 1))
        Next
        ' Digit 1 must equal the running program's file major version and digit 6 its minor
        ' version, so a serial only fits one program version.
        If Not ii(1) = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMajorPart Then
            Return False
        End If
        If Not ii(6) = System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMinorPart Then
            Return False
        End If
        ' All eight digits must total 24, and digits 2, 4 and 6 must add up to an odd number.
        If Not ii(0) + ii(1) + ii(2) + ii(3) + ii(4) + ii(5) + ii(6) + ii(7) = 24 Then
            Return False
        End If
        If (ii(2) + ii(4) + ii(6)) Mod 2 = 0 Then
            Return False
        End If
        Return True
    End Function

    Private Sub chk_Watermark_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Watermark.CheckedChanged
        Dim RegistrySubKey As Microsoft.Win32.RegistryKey
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Watermark", True)
        RegistrySubKey.SetValue("Watermark", chk_Watermark.Checked)
        RegistrySubKey.Close()
        ' The field changes at once, so the next file converted already uses the new setting.
        insertWatermark = chk_Watermark.Checked
    End Sub

    Private Sub chk_AutoStart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_AutoStart.CheckedChanged
        Dim RegistrySubKey As Microsoft.Win32.RegistryKey
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Monitor", True)
        RegistrySubKey.SetValue("AutoStart", chk_AutoStart.Checked)
        RegistrySubKey.Close()
        ' Only the buttons follow the checkbox here: with AutoStart on, Start is disabled and Stop
        ' enabled; the watcher itself is started only in frm_Main_Load.
        cmd_Start.Enabled = Not chk_AutoStart.Checked
        cmd_Stop.Enabled = chk_AutoStart.Checked
    End Sub

    Private Sub chk_KillSource_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_KillSource.CheckedChanged
        Dim RegistrySubKey As Microsoft.Win32.RegistryKey
        RegistrySubKey = LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
        ' Convert gets the flag from the checkbox on each file event, so the stored value matters
        ' only at the next start.
        RegistrySubKey.SetValue("KillSource", chk_KillSource.Checked)
        RegistrySubKey.Close()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Dim Reg As New Register
        ' A new Register form is opened without blocking on each click.
        Reg.Show()
    End Sub

End Class
