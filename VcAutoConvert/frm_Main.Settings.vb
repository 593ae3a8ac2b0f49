' Handles the settings controls of the main form: watermark colour, logging and debug, conversion
' options, the batch file list, output folders and the help menu. Almost every handler copies the
' new control value into a form-level field and/or a value under the program's registry keys in
' HKEY_LOCAL_MACHINE, opening and closing the key within the same call. The Alpha, Red, Green,
' Blue and ColorDepth fields are shared between handlers, and WriteINIFile and WriteINIReg read
' ColorDepth and the paper-size controls to build export settings. The format combo and the
' colour-depth radio buttons together decide whether the grayscale and watermark options can be
' used. Batch conversion runs the form's Convert method for each listed file after the folder
' watcher is switched off.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Text
Imports System.IO
Imports System.IO.Path
Imports System.Threading
Imports Microsoft.Win32

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Watermark Tab "

    ''' <summary>
    ''' Rebuilds the transparent watermark colour after the red component changes, saves it as the
    ''' "Transparent" registry value and shows it in Panel1 as a preview.
    ''' </summary>
    Private Sub num_Red_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles num_Red.ValueChanged
        Dim Transparent As RegistryKey
        Dim gdPic As AxGdPicturePro5.AxImaging
        Dim MainResource As System.Resources.ResourceManager = _
         New System.Resources.ResourceManager(GetType(frm_Main))

        ' A temporary imaging ActiveX control is created from the form's stored OcxState and added
        ' to the form so the control exists before its argb method is called. It is removed and
        ' disposed at the end of the handler.
        gdPic = New AxGdPicturePro5.AxImaging
        gdPic.BeginInit()

        gdPic.Enabled = True
        gdPic.Location = New System.Drawing.Point(328, 520)
        gdPic.Name = "gdPic"
        gdPic.OcxState = CType(MainResource.GetObject("gdPic.OcxState"), System.Windows.Forms.AxHost.State)
        gdPic.Size = New System.Drawing.Size(28, 28)
        gdPic.TabIndex = 3
        Me.Controls.Add(gdPic)

        gdPic.EndInit()


        Transparent = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\VcAutoConvert\\Watermark", True)
        ' Only Red is taken from its spinner. Alpha, Green and Blue keep whatever the other
        ' handlers or the colour dialog last stored, so the saved colour always combines all four
        ' current fields.
        Red = System.Convert.ToByte(num_Red.Value)
        Transparent.SetValue("Transparent", gdPic.argb(Alpha, Red, Green, Blue))
        Panel1.BackColor = Color.FromArgb(gdPic.argb(Alpha, Red, Green, Blue))
        Transparent.Close()

        Me.Controls.Remove(gdPic)
        gdPic.Dispose()
    End Sub

    ''' <summary>
    ''' Same sequence as the red handler, but updates the green component.
    ''' </summary>
    Private Sub num_Green_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles num_Green.ValueChanged
        Dim Transparent As RegistryKey
        Dim gdPic As AxGdPicturePro5.AxImaging
        Dim MainResource As System.Resources.ResourceManager = _
         New System.Resources.ResourceManager(GetType(frm_Main))

        gdPic = New AxGdPicturePro5.AxImaging
        gdPic.BeginInit()

        gdPic.Enabled = True
        gdPic.Location = New System.Drawing.Point(328, 520)
        gdPic.Name = "gdPic"
        gdPic.OcxState = CType(MainResource.GetObject("gdPic.OcxState"), System.Windows.Forms.AxHost.State)
        gdPic.Size = New System.Drawing.Size(28, 28)
        gdPic.TabIndex = 3
        Me.Controls.Add(gdPic)

        gdPic.EndInit()


        Transparent = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\VcAutoConvert\\Watermark", True)
        Green = System.Convert.ToByte(num_Green.Value)
        Transparent.SetValue("Transparent", gdPic.argb(Alpha, Red, Green, Blue))
        Panel1.BackColor = Color.FromArgb(gdPic.argb(Alpha, Red, Green, Blue))
        Transparent.Close()

        Me.Controls.Remove(gdPic)
        gdPic.Dispose()
    End Sub

    ''' <summary>
    ''' Same sequence as the red handler, but updates the blue component.
    ''' </summary>
    Private Sub num_Blue_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles num_Blue.ValueChanged
        Dim Transparent As RegistryKey
        Dim gdPic As AxGdPicturePro5.AxImaging
        Dim MainResource As System.Resources.ResourceManager = _
         New System.Resources.ResourceManager(GetType(frm_Main))

        gdPic = New AxGdPicturePro5.AxImaging
        gdPic.BeginInit()

        gdPic.Enabled = True
        gdPic.Location = New System.Drawing.Point(328, 520)
        gdPic.Name = "gdPic"
        gdPic.OcxState = CType(MainResource.GetObject("gdPic.OcxState"), System.Windows.Forms.AxHost.State)
        gdPic.Size = New System.Drawing.Size(28, 28)
        gdPic.TabIndex = 3
        Me.Controls.Add(gdPic)

        gdPic.EndInit()


        Transparent = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\VcAutoConvert\\Watermark", True)
        Blue = System.Convert.ToByte(num_Blue.Value)
        Transparent.SetValue("Transparent", gdPic.argb(Alpha, Red, Green, Blue))
        Panel1.BackColor = Color.FromArgb(gdPic.argb(Alpha, Red, Green, Blue))
        Transparent.Close()

        Me.Controls.Remove(gdPic)
        gdPic.Dispose()
    End Sub

    ''' <summary>
    ''' Lets the user pick the watermark colour with a dialog. Nothing is written if the dialog is
    ''' cancelled.
    ''' </summary>
    Private Sub cmd_Color_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_Color.Click
        Dim Transparent As RegistryKey
        Dim gdPic As AxGdPicturePro5.AxImaging

        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Dim MainResource As System.Resources.ResourceManager = _
                New System.Resources.ResourceManager(GetType(frm_Main))

            gdPic = New AxGdPicturePro5.AxImaging
            gdPic.BeginInit()
            gdPic.Enabled = True
            gdPic.Location = New System.Drawing.Point(328, 520)
            gdPic.Name = "gdPic"
            gdPic.OcxState = CType(MainResource.GetObject("gdPic.OcxState"), System.Windows.Forms.AxHost.State)
            gdPic.Size = New System.Drawing.Size(28, 28)
            gdPic.TabIndex = 3
            Me.Controls.Add(gdPic)
            gdPic.EndInit()
            ' Splits the dialog colour's packed ARGB integer into the form-level Alpha, Red, Green
            ' and Blue fields so the spinners can show each component.
            gdPic.ColorGetARGBFromARGBValue(ColorDialog1.Color.ToArgb(), Alpha, Red, Green, Blue)

            Panel1.BackColor = ColorDialog1.Color
            ' Each assignment that changes a spinner's value raises that spinner's ValueChanged
            ' handler, which builds its own imaging control and writes the registry again. Because
            ' the fields are already filled, each of those handlers writes the same colour.
            num_Red.Value = Red
            num_Green.Value = Green
            num_Blue.Value = Blue

            Transparent = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\VcAutoConvert\\Watermark", True)
            ' Written last, so the stored value is the dialog's own ARGB integer and replaces
            ' anything the spinner handlers saved.
            Transparent.SetValue("Transparent", ColorDialog1.Color.ToArgb())
            Transparent.Close()
            Me.Controls.Remove(gdPic)
            gdPic.Dispose()
        End If
    End Sub

#End Region

#Region " Debug Tab "

    ''' <summary>
    ''' Keeps the Logging field and the "Logging" value under the Monitor key in step with the
    ''' checkbox.
    ''' </summary>
    Private Sub chk_Logging_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_Logging.CheckedChanged
        Dim LogReg As RegistryKey

        Logging = chk_Logging.Checked
        LogReg = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Monitor", True)
        LogReg.SetValue("Logging", Logging)

        LogReg.Close()
    End Sub

    ''' <summary>
    ''' Debug mode only shows or hides the AxGdViewer1 control. It is kept in the Debug field and is
    ''' not written to the registry.
    ''' </summary>
    Private Sub chk_Debug_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_Debug.CheckedChanged
        Debug = chk_Debug.Checked
        AxGdViewer1.Visible = Debug
    End Sub

#End Region

#Region " Convert-Tab "

    ''' <summary>
    ''' Format indices above 5 support neither watermark nor grayscale output. For example, choosing
    ''' index 7 warns about, unchecks and disables both boxes, while index 3 enables them again
    ''' without checking them.
    ''' </summary>
    Private Sub cmb_TargetFormat_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_TargetFormat.SelectedIndexChanged
        If cmb_TargetFormat.SelectedIndex > 5 Then
            If chk_Watermark.Checked = True Then
                MsgBox("Dieses Format unterstützt kein Wasserzeichen. Das Wasserzeichen wurde deaktiviert.", MsgBoxStyle.Exclamation, "Warnung")
                chk_Watermark.Checked = False
                insertWatermark = False
            End If
            If chk_Grayscale.Checked = True Then
                MsgBox("Dieses Format unterstützt keine Ausgabe als Graustufen.", MsgBoxStyle.Exclamation, "Warnung")
                chk_Grayscale.Checked = False
            End If
            chk_Watermark.Enabled = False
            chk_Grayscale.Enabled = False
        Else
            chk_Watermark.Enabled = True
            chk_Grayscale.Enabled = True
        End If

        ' The registry is written only after isInitialized is set, so index changes made before
        ' then do not overwrite the stored format.
        If isInitialized = True Then
            Dim Convert As RegistryKey

            Convert = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
            Convert.SetValue("TargetFormat", cmb_TargetFormat.SelectedIndex)
            Convert.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes the export settings to the INI file named by INIFile, in a VcAutoConvert folder under
    ''' the user's application data, and replaces any existing file.
    ''' </summary>
    Private Sub WriteINIFile()
        Dim objStreamWriter As StreamWriter

        If System.IO.Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\VcAutoConvert") = False Then
            System.IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\VcAutoConvert")
        End If
        'Pass the file path and the file name to the StreamWriter constructor.
        objStreamWriter = New StreamWriter(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\VcAutoConvert\" + INIFile, False)
        'Write a line of text.
        objStreamWriter.WriteLine("[VcView Convert Configuration]")
        ' Bits per pixel and DPI are written only for format indices below 10.
        If cmb_TargetFormat.SelectedIndex < 10 Then
            objStreamWriter.WriteLine("RASTERBPP=" & ColorDepth)
            objStreamWriter.WriteLine("RASTERDPI=" & NumericUpDown1.Value)
        End If
        ' Exactly one scaling mode is written. Original size gives scale 100 with type 0.
        ' Otherwise a paper index above 0 gives type 1 with that index, for example PAPERINDEX=3,
        ' and index 0 gives type 2 with the custom width and height as typed. With no paper size
        ' selected (index -1), no scaling lines are written.
        If chk_OrigSize.Checked Then
            objStreamWriter.WriteLine("SCALE=" & 100)
            objStreamWriter.WriteLine("SCALINGTYPE=" & 0)
        ElseIf (Not chk_OrigSize.Checked And cmb_PaperSize.SelectedIndex > 0) Then
            objStreamWriter.WriteLine("SCALINGTYPE=" & 1)
            objStreamWriter.WriteLine("PAPERINDEX=" & cmb_PaperSize.SelectedIndex)
        ElseIf (Not chk_OrigSize.Checked And cmb_PaperSize.SelectedIndex = 0) Then
            objStreamWriter.WriteLine("SCALINGTYPE=" & 2)
            objStreamWriter.WriteLine("USERHEIGHT=" & txt_UserHeight.Text)
            objStreamWriter.WriteLine("USERWIDTH=" & txt_UserWidth.Text)
        End If
        objStreamWriter.Close()
    End Sub


    ''' <summary>
    ''' Paper index 0 is the custom size, so only that entry enables the width and height boxes.
    ''' </summary>
    Private Sub cmb_PaperSize_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_PaperSize.SelectedIndexChanged
        If cmb_PaperSize.SelectedIndex = 0 Then
            txt_UserHeight.Enabled = True
            txt_UserWidth.Enabled = True
        Else
            txt_UserHeight.Enabled = False
            txt_UserWidth.Enabled = False
        End If

        If isInitialized = True Then
            Dim Convert As RegistryKey

            Convert = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
            Convert.SetValue("PaperIndex", cmb_PaperSize.SelectedIndex)
            Convert.Close()
        End If
    End Sub

    ''' <summary>
    ''' With original size checked, every paper-size input is disabled. Unchecking re-enables the
    ''' combo and turns on the custom size boxes only when index 0 is selected. This handler has no
    ''' isInitialized check, so any change to the checkbox is saved.
    ''' </summary>
    Private Sub chk_OrigSize_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_OrigSize.CheckedChanged
        Dim Convert As RegistryKey

        If chk_OrigSize.Checked Then
            cmb_PaperSize.Enabled = False
            txt_UserHeight.Enabled = False
            txt_UserWidth.Enabled = False
        Else
            cmb_PaperSize.Enabled = True
            If cmb_PaperSize.SelectedIndex = 0 Then
                txt_UserHeight.Enabled = True
                txt_UserWidth.Enabled = True
            End If
        End If
        Convert = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
        Convert.SetValue("UseOriginalSize", chk_OrigSize.Checked)
        Convert.Close()
    End Sub

    ''' <summary>
    ''' Numeric text is saved as an integer, and CInt rounds any fractional part. Non-numeric text
    ''' is cleared. The cleared box raises TextChanged again, but empty text is not numeric and is
    ''' already empty, so clearing again changes nothing.
    ''' </summary>
    Private Sub txt_UserWidth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_UserWidth.TextChanged
        Dim Convert As RegistryKey

        If IsNumeric(txt_UserWidth.Text) Then

            Convert = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
            Convert.SetValue("UserWidth", CInt(txt_UserWidth.Text))
            Convert.Close()
        Else
            txt_UserWidth.Clear()
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on the button being unchecked as well as the one being checked, so the
    ''' If limits the work to the newly selected depth. At 1 bit, grayscale is unchecked and
    ''' disabled.
    ''' </summary>
    Private Sub rdb_1Bit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdb_1Bit.CheckedChanged
        Dim ColorDepthReg As RegistryKey

        If rdb_1Bit.Checked Then
            ColorDepthReg = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
            ColorDepthReg.SetValue("ColorDepth", 1)
            ColorDepth = 1
            ColorDepthReg.Close()
            chk_Grayscale.Checked = False
            chk_Grayscale.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' At 4 bits per pixel, grayscale output is switched off and disabled, the same as at 1 bit.
    ''' </summary>
    Private Sub rdb_4Bit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdb_4Bit.CheckedChanged
        Dim ColorDepthReg As RegistryKey

        If rdb_4Bit.Checked Then
            ColorDepthReg = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
            ColorDepthReg.SetValue("ColorDepth", 4)
            ColorDepth = 4
            ColorDepthReg.Close()
            chk_Grayscale.Checked = False
            chk_Grayscale.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only 8 bits per pixel allows grayscale, and only when the format index is below 6. This uses
    ''' the same limit as the format combo, so an 8-bit setting cannot re-enable grayscale for a
    ''' format that has none.
    ''' </summary>
    Private Sub rdb_8Bit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdb_8Bit.CheckedChanged
        Dim ColorDepthReg As RegistryKey

        If rdb_8Bit.Checked Then
            ColorDepthReg = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
            ColorDepthReg.SetValue("ColorDepth", 8)
            ColorDepth = 8
            ColorDepthReg.Close()
            If cmb_TargetFormat.SelectedIndex < 6 Then
                chk_Grayscale.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' At 24 bits per pixel, grayscale is switched off and disabled.
    ''' </summary>
    Private Sub rdb_24Bit_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdb_24Bit.CheckedChanged
        Dim ColorDepthReg As RegistryKey

        If rdb_24Bit.Checked Then
            ColorDepthReg = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
            ColorDepthReg.SetValue("ColorDepth", 24)
            ColorDepth = 24
            ColorDepthReg.Close()
            chk_Grayscale.Checked = False
            chk_Grayscale.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Also runs when the format or colour-depth handlers uncheck the box from code, so those
    ''' changes are saved too.
    ''' </summary>
    Private Sub chk_Grayscale_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_Grayscale.CheckedChanged
        Dim Convert As RegistryKey

        Convert = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
        Convert.SetValue("UseGrayscale", chk_Grayscale.Checked)
        Convert.Close()
    End Sub

    ''' <summary>
    ''' Makes the same decisions as WriteINIFile, but writes the values under the current user's
    ''' "VcView Convert\Export" registry key instead of a file. Custom height and width are stored
    ''' as the raw text.
    ''' </summary>
    Private Sub WriteINIReg()
        Dim Export As RegistryKey

        Export = Registry.CurrentUser.OpenSubKey("software\\TALSAREN\\VcView Convert\\Export", True)
        If cmb_TargetFormat.SelectedIndex < 10 Then
            Export.SetValue("RasterBitsPerPixel", CInt(ColorDepth))
            Export.SetValue("RasterDPI", System.Convert.ToInt32(NumericUpDown1.Value))
        End If
        If chk_OrigSize.Checked Then
            Export.SetValue("Scale", 100)
            Export.SetValue("ScalingType", 0)
        ElseIf Not chk_OrigSize.Checked And cmb_PaperSize.SelectedIndex > 0 Then
            Export.SetValue("ScalingType", 1)
            Export.SetValue("PaperIndex", cmb_PaperSize.SelectedIndex)
        ElseIf Not chk_OrigSize.Checked And cmb_PaperSize.SelectedIndex = 0 Then
            Export.SetValue("ScalingType", 2)
            Export.SetValue("UserHeight", txt_UserHeight.Text)
            Export.SetValue("UserWidth", txt_UserWidth.Text)
        End If
        Export.Close()
    End Sub

    ''' <summary>
    ''' Adds files chosen in a multi-select dialog to the batch list. The dialog opens in the last
    ''' remembered folder, or My Documents when none is stored.
    ''' </summary>
    Private Sub cmd_AddBatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_AddBatch.Click
        Dim Lastdir As RegistryKey = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Batch", True)
        Dim tmpstr As String

        dlg_OpenBatchFile.InitialDirectory = CType(Lastdir.GetValue("LastDir", _
         Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)), String)

        If dlg_OpenBatchFile.ShowDialog() = DialogResult.OK Then
            lst_Batch.Items.AddRange(dlg_OpenBatchFile.FileNames)
            tmpstr = (CType(lst_Batch.Items(0), String))
            ' This keeps the folder part including the trailing path separator, e.g. "C:\Plans\a.dwg"
            ' gives "C:\Plans\". It is taken from the first list entry.
            tmpstr = tmpstr.Substring(0, tmpstr.LastIndexOf(System.IO.Path.DirectorySeparatorChar) + 1)
            Lastdir.SetValue("LastDir", tmpstr)
        End If
        Lastdir.Close()
        ' Checked even when the dialog is cancelled, so an existing list keeps the start button
        ' enabled.
        If lst_Batch.Items.Count > 0 Then
            cmd_BatchStart.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected entry and keeps a selection at the same position. For example, removing
    ''' index 2 of three items leaves two items, so the selection moves back to index 1. Removing
    ''' index 0 selects the item that moved up into index 0. When the list becomes empty, nothing is
    ''' selected.
    ''' </summary>
    Private Sub cmd_RemBatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_RemBatch.Click
        Dim intSelIndex As Integer

        intSelIndex = lst_Batch.SelectedIndex
        lst_Batch.Items.RemoveAt(intSelIndex)
        If intSelIndex = lst_Batch.Items.Count Then
            intSelIndex -= 1
        End If
        If lst_Batch.Items.Count > 0 Then lst_Batch.SelectedIndex = intSelIndex
    End Sub

    ''' <summary>
    ''' An index below 1 covers both no selection (-1) and the top item. Otherwise the item is
    ''' removed and re-inserted one place higher, so index 2 becomes index 1, and it is then
    ''' selected again because removal clears the selection.
    ''' </summary>
    Private Sub cmd_BatchUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_BatchUp.Click
        Dim intSelIndex As Integer
        Dim strTempItem As String

        intSelIndex = lst_Batch.SelectedIndex
        If intSelIndex < 1 Then Exit Sub
        strTempItem = CType(lst_Batch.SelectedItem, String)
        lst_Batch.Items.RemoveAt(intSelIndex)
        lst_Batch.Items.Insert(intSelIndex - 1, strTempItem)
        lst_Batch.SelectedIndex = intSelIndex - 1
    End Sub

    ''' <summary>
    ''' Stops when nothing is selected or the last item is selected. For example, with four items,
    ''' index 3 cannot move further down.
    ''' </summary>
    Private Sub cmd_BatchDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_BatchDown.Click
        Dim intSelIndex As Integer
        Dim strTempItem As String

        intSelIndex = lst_Batch.SelectedIndex
        If intSelIndex < 0 Or intSelIndex >= lst_Batch.Items.Count - 1 Then Exit Sub
        strTempItem = CType(lst_Batch.SelectedItem, String)
        lst_Batch.Items.RemoveAt(intSelIndex)
        lst_Batch.Items.Insert(intSelIndex + 1, strTempItem)
        lst_Batch.SelectedIndex = intSelIndex + 1
    End Sub

    ''' <summary>
    ''' Keeps the list buttons consistent: remove needs a selection, moving needs a selection and at
    ''' least two items, and start and clear need a non-empty list.
    ''' </summary>
    Private Sub lst_Batch_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst_Batch.SelectedIndexChanged
        If lst_Batch.SelectedIndex > -1 Then
            cmd_RemBatch.Enabled = True
            If lst_Batch.Items.Count > 1 Then
                cmd_BatchUp.Enabled = True
                cmd_BatchDown.Enabled = True
            Else
                cmd_BatchUp.Enabled = False
                cmd_BatchDown.Enabled = False
            End If
        Else
            cmd_RemBatch.Enabled = False
            cmd_BatchUp.Enabled = False
            cmd_BatchDown.Enabled = False
        End If
        If lst_Batch.Items.Count = 0 Then
            cmd_BatchStart.Enabled = False
            cmd_ClearList.Enabled = False
        Else
            cmd_BatchStart.Enabled = True
            cmd_ClearList.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation only while the folder watcher is raising events. When it is not,
    ''' userReply stays Ok and the batch starts without a prompt.
    ''' </summary>
    Private Sub cmd_BatchStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_BatchStart.Click
        Dim strFilename As String
        Dim userReply As MsgBoxResult = MsgBoxResult.Ok

        If FileSystemWatcher1.EnableRaisingEvents = True Then
            userReply = MsgBox("Starten der Stapelverarbeitung deaktiviert die Überwachung des Verzeichnisses. Trotzdem starten?", MsgBoxStyle.OKCancel Or MsgBoxStyle.Question, "Überwachung deaktivieren?")
        End If
        If userReply = MsgBoxResult.Ok Then
            FileSystemWatcher1.EnableRaisingEvents = False
            cmd_Start.Enabled = False
            cmd_Stop.Enabled = False
            ' Files are converted one after another in list order, on the calling thread, into the
            ' batch output folder.
            For Each strFilename In lst_Batch.Items
                Convert(strFilename, txt_OutputDir.Text, False)
            Next
            ' Only Start is enabled again. The watcher and the Stop button stay off until
            ' monitoring is started.
            cmd_Start.Enabled = True
        End If
    End Sub

#End Region

#Region " Output Tab "

    ''' <summary>
    ''' The folder dialog opens at the current batch output path. Accepting it changes the text box,
    ''' whose TextChanged handler saves the path.
    ''' </summary>
    Private Sub cmd_BrowseOutput_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_BrowseOutput.Click
        FolderBrowserDialog1.SelectedPath = txt_OutputDir.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            txt_OutputDir.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Same as the batch browse button, but for the default output folder.
    ''' </summary>
    Private Sub cmd_BrowseOutputDef_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_BrowseOutputDef.Click
        FolderBrowserDialog1.SelectedPath = txt_DefaultOutputDir.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            txt_DefaultOutputDir.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Saves the path only when the folder exists. When typing "C:\Out" one character at a time,
    ''' "C:\" is saved, "C:\O" is not, and the full path is saved once it matches an existing
    ''' folder.
    ''' </summary>
    Private Sub txt_DefaultOutputDir_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DefaultOutputDir.TextChanged
        Dim Convert As RegistryKey

        If System.IO.Directory.Exists(txt_DefaultOutputDir.Text) = True Then
            Convert = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Convert", True)
            Convert.SetValue("OutputDirectory", txt_DefaultOutputDir.Text)
            Convert.Close()
        End If
    End Sub

    ''' <summary>
    ''' The batch output folder follows the same exists-check rule, but is stored under the Batch
    ''' key.
    ''' </summary>
    Private Sub txt_OutputDir_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_OutputDir.TextChanged
        Dim Batch As RegistryKey

        If System.IO.Directory.Exists(txt_OutputDir.Text) Then
            Batch = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert\\Batch", True)
            Batch.SetValue("OutputDirectory", txt_OutputDir.Text)
            Batch.Close()
        End If
    End Sub

#End Region

#Region "Menü"

    ''' <summary>
    ''' Empties the batch list and disables every button that needs items, setting them directly
    ''' instead of leaving it to the selection handler.
    ''' </summary>
    Private Sub cmd_ClearList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_ClearList.Click
        lst_Batch.Items.Clear()
        cmd_BatchUp.Enabled = False
        cmd_BatchDown.Enabled = False
        cmd_RemBatch.Enabled = False
        cmd_BatchStart.Enabled = False
        cmd_ClearList.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens the help file named by HelpProvider1 at its table of contents.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Help.ShowHelp(Me, Me.HelpProvider1.HelpNamespace, HelpNavigator.TableOfContents)
    End Sub

    ''' <summary>
    ''' Opens the same help file at its index.
    ''' </summary>
    Private Sub MenuItem8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Help.ShowHelp(Me, Me.HelpProvider1.HelpNamespace, HelpNavigator.Index)
    End Sub

    ''' <summary>
    ''' Opens the same help file at its search page.
    ''' </summary>
    Private Sub MenuItem10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Help.ShowHelp(Me, Me.HelpProvider1.HelpNamespace, HelpNavigator.Find)
    End Sub
#End Region

End Class
