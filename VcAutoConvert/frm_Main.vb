' Main form class and the program's entry point: Main runs a message loop on a new instance of it
' until that form closes. The constructor reads two saved integers from the machine-wide registry,
' builds the designer controls, writes both integers back, fills the target-format combo box and
' points the help provider at a help file. Option Strict Off lets the rest of the class use
' implicit narrowing conversions and late binding. Form-level fields hold flags and byte settings
' shared by the class's other members.
Option Strict Off
Option Explicit On 
Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets members of this partial class attach to these controls with Handles clauses.
    ''' Each field is Nothing until assigned, so the constructor touches controls only after
    ''' InitializeComponent.
    ''' </summary>
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tb_Batch As System.Windows.Forms.TabPage
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents chk_Grayscale As System.Windows.Forms.CheckBox
    Friend WithEvents rdb_4Bit As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_8Bit As System.Windows.Forms.RadioButton
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdb_24Bit As System.Windows.Forms.RadioButton
    Friend WithEvents num_Green As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_Red As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt_OutputDir As System.Windows.Forms.TextBox
    Friend WithEvents rdb_1Bit As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents cmd_ClearList As System.Windows.Forms.Button
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_BrowseOutput As System.Windows.Forms.Button
    Friend WithEvents chk_AutoStart As System.Windows.Forms.CheckBox
    Friend WithEvents txt_UserHeight As System.Windows.Forms.TextBox
    Friend WithEvents chk_KillSource As System.Windows.Forms.CheckBox
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents chk_Watermark As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmb_TargetFormat As System.Windows.Forms.ComboBox
    Friend WithEvents EventLog1 As System.Diagnostics.EventLog
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents cmd_Stop As System.Windows.Forms.Button
    Friend WithEvents cmd_Start As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmd_Browse_Logo As System.Windows.Forms.Button
    Friend WithEvents txt_Logo As System.Windows.Forms.TextBox
    Friend WithEvents cmd_Browse_Convert As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_Convert As System.Windows.Forms.TextBox
    Friend WithEvents txt_DefaultOutputDir As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Convert As System.Windows.Forms.Label
    Friend WithEvents cmd_BrowseOutputDef As System.Windows.Forms.Button
    Friend WithEvents txt_Extension As System.Windows.Forms.TextBox
    Friend WithEvents chk_Subdir As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_Browse_Monitor As System.Windows.Forms.Button
    Friend WithEvents txt_Monitor As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Directory As System.Windows.Forms.Label
    Friend WithEvents tb_Watermark As System.Windows.Forms.TabPage
    Friend WithEvents tb_Convert As System.Windows.Forms.TabPage
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tb_Monitor As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmd_Color As System.Windows.Forms.Button
    Friend WithEvents num_Blue As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents chk_Logging As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Debug As System.Windows.Forms.CheckBox
    Friend WithEvents AxGdViewer1 As AxGdPicturePro5.AxGdViewer
    Friend WithEvents cmd_BatchUp As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmd_RemBatch As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_AddBatch As System.Windows.Forms.Button
    Friend WithEvents cmb_PaperSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lst_Batch As System.Windows.Forms.ListBox
    Friend WithEvents chk_OrigSize As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_BatchDown As System.Windows.Forms.Button
    Friend WithEvents txt_UserWidth As System.Windows.Forms.TextBox
    Friend WithEvents cmd_BatchStart As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents dlg_OpenBatchFile As System.Windows.Forms.OpenFileDialog
#End Region
    ''' <summary>
    ''' Fields without an initializer start at the type default, so Alpha, Red, Green and Blue are 0
    ''' and Logging and Debug are False. Watermark insertion starts on, colour depth starts at 8,
    ''' and the error and initialization flags start off.
    ''' </summary>
    Dim isRegistered As Boolean = False 'Flag zur Registrierung
    Dim insertWatermark As Boolean = True
    ''' <summary>
    ''' Byte fields hold only 0 to 255; assigning a larger value raises an overflow error at run
    ''' time.
    ''' </summary>
    Dim Alpha As Byte
    Dim Red As Byte
    Dim Green As Byte
    Dim Blue As Byte
    Dim ColorDepth As Byte = 8
    Dim Logging As Boolean
    Dim Debug As Boolean
    Dim CriticalError As Boolean = False
    Dim isInitialized As Boolean = False


    ''' <summary>
    ''' The name has no folder part.
    ''' </summary>
    Private Const INIFile As String = "VcAutoConvert.ini"     'Dateiname der INI-Datei

    ''' <summary>
    ''' Stays Nothing unless something creates it, which is why Dispose checks it before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region " Code generated by Microsoft Visual Basic .NET Designer "

    Public Sub New()
        Dim type As Integer, Papertype As Integer
        Dim key As Microsoft.Win32.RegistryKey
        ' Opened writable for the write-back below; a first start creates the key under HKLM.
        key = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("software\\TALSAREN\\VcAutoConvert\\Convert")
        ' GetValue returns the default 0 when the value is missing, so on a first start both reads
        ' give 0. CInt raises an error if a stored value cannot be converted to an integer.
        type = CInt(key.GetValue("TargetFormat", 0)) 'Sichert TargetFormayt
        Papertype = CInt(key.GetValue("PaperIndex", 0)) 'Sichert Papierformat
        InitializeComponent()
        ' The values read before InitializeComponent are written back here, so any change made to
        ' them while the controls were built is replaced by the earlier values. On a first start
        ' this creates both values as 0.
        key.SetValue("TargetFormat", type)
        key.SetValue("PaperIndex", Papertype)
        key.Close()
        ' AddRange appends after any items already in the list, and the combo box exists only
        ' after InitializeComponent, so this call must stay below it.
        cmb_TargetFormat.Items.AddRange(New VcFileType().GetNames())            'Füllt Combobox mit Namen der Grafikformate, für die es DLLs gibt.
        ' GetFullPath resolves the bare name against the process's current directory, not
        ' necessarily the executable's folder.
        HelpProvider1.HelpNamespace = System.IO.Path.GetFullPath("VcAutoConvert.chm")
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True for an explicit Dispose call and False from the finalizer, where
        ' managed components must not be touched because they may already be finalized.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Called on both paths so the base form always releases its window resources.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Windows Forms, the ActiveX viewer control and the common file and folder dialogs all require
    ''' a single-threaded apartment on the UI thread.
    ''' </summary>
    <System.STAThread()> _
    Public Shared Sub Main()
        ' Run shows the form and blocks until it closes; when Run returns, Main returns and the
        ' program ends.
        System.Windows.Forms.Application.Run(New frm_Main())
    End Sub

#End Region


End Class
