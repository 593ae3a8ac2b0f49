Option Strict Off
Option Explicit On

''' <summary>
''' Info dialog of the Help menu: the program's name and the file version that CheckRegistered
''' compares a serial with.
''' </summary>
Public Class frm_About
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbl_Name As System.Windows.Forms.Label
    Friend WithEvents lbl_Version As System.Windows.Forms.Label
    Friend WithEvents cmd_OK As System.Windows.Forms.Button

    Public Sub New()
        Dim Version As FileVersionInfo
        InitializeComponent()
        ' Reads the version resource of the running assembly's file; ProductName and FileVersion
        ' both come from that resource.
        Version = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        lbl_Name.Text = Version.ProductName
        lbl_Version.Text = "Version " & Version.FileVersion
    End Sub

    Private Sub InitializeComponent()
        Me.lbl_Name = New System.Windows.Forms.Label
        Me.lbl_Version = New System.Windows.Forms.Label
        Me.cmd_OK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.lbl_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name.Location = New System.Drawing.Point(16, 16)
        Me.lbl_Name.Name = "lbl_Name"
        Me.lbl_Name.Size = New System.Drawing.Size(264, 24)
        Me.lbl_Name.TabIndex = 0
        Me.lbl_Version.Location = New System.Drawing.Point(16, 48)
        Me.lbl_Version.Name = "lbl_Version"
        Me.lbl_Version.Size = New System.Drawing.Size(264, 20)
        Me.lbl_Version.TabIndex = 1
        Me.cmd_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmd_OK.Location = New System.Drawing.Point(200, 80)
        Me.cmd_OK.Name = "cmd_OK"
        Me.cmd_OK.Size = New System.Drawing.Size(80, 24)
        Me.cmd_OK.TabIndex = 2
        Me.cmd_OK.Text = "OK"
        Me.AcceptButton = Me.cmd_OK
        Me.ClientSize = New System.Drawing.Size(296, 116)
        Me.Controls.Add(Me.lbl_Name)
        Me.Controls.Add(Me.lbl_Version)
        Me.Controls.Add(Me.cmd_OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_About"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' MenuItem4_Click shows this form modeless with Show, where the OK button's DialogResult alone
    ''' would not close it, so Close is called here.
    ''' </summary>
    Private Sub cmd_OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_OK.Click
        Me.Close()
    End Sub

End Class
