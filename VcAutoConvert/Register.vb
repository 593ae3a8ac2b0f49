Option Strict Off
Option Explicit On

Imports Microsoft.Win32

''' <summary>
''' Registration dialog of the Help menu. It only stores the serial as the value Serial of the
''' program's key; frm_Main_Load reads it and CheckRegistered judges it at the next start.
''' </summary>
Public Class Register
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbl_Serial As System.Windows.Forms.Label
    Friend WithEvents txt_Serial As System.Windows.Forms.TextBox
    Friend WithEvents cmd_OK As System.Windows.Forms.Button
    Friend WithEvents cmd_Cancel As System.Windows.Forms.Button

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lbl_Serial = New System.Windows.Forms.Label
        Me.txt_Serial = New System.Windows.Forms.TextBox
        Me.cmd_OK = New System.Windows.Forms.Button
        Me.cmd_Cancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.lbl_Serial.Location = New System.Drawing.Point(16, 16)
        Me.lbl_Serial.Name = "lbl_Serial"
        Me.lbl_Serial.Size = New System.Drawing.Size(264, 20)
        Me.lbl_Serial.TabIndex = 0
        Me.lbl_Serial.Text = "Seriennummer:"
        Me.txt_Serial.Location = New System.Drawing.Point(16, 40)
        Me.txt_Serial.Name = "txt_Serial"
        Me.txt_Serial.Size = New System.Drawing.Size(264, 20)
        Me.txt_Serial.TabIndex = 1
        Me.cmd_OK.Location = New System.Drawing.Point(112, 76)
        Me.cmd_OK.Name = "cmd_OK"
        Me.cmd_OK.Size = New System.Drawing.Size(80, 24)
        Me.cmd_OK.TabIndex = 2
        Me.cmd_OK.Text = "OK"
        Me.cmd_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd_Cancel.Location = New System.Drawing.Point(200, 76)
        Me.cmd_Cancel.Name = "cmd_Cancel"
        Me.cmd_Cancel.Size = New System.Drawing.Size(80, 24)
        Me.cmd_Cancel.TabIndex = 3
        Me.cmd_Cancel.Text = "Abbrechen"
        Me.AcceptButton = Me.cmd_OK
        Me.CancelButton = Me.cmd_Cancel
        Me.ClientSize = New System.Drawing.Size(296, 112)
        Me.Controls.Add(Me.lbl_Serial)
        Me.Controls.Add(Me.txt_Serial)
        Me.Controls.Add(Me.cmd_OK)
        Me.Controls.Add(Me.cmd_Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Register"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registrieren"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Private Sub cmd_OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_OK.Click
        Dim RegistrySubKey As RegistryKey
        ' Opened with write access, because SetValue on a key opened read-only throws; this is the
        ' same key frm_Main_Load reads Serial from.
        RegistrySubKey = Registry.LocalMachine.OpenSubKey("software\\TALSAREN\\VcAutoConvert", True)
        ' Replaces any earlier serial with the text exactly as typed, so "va-gx-…" fails the exact
        ' "VA" comparison in CheckRegistered.
        RegistrySubKey.SetValue("Serial", txt_Serial.Text)
        RegistrySubKey.Close()
        MsgBox("Die Seriennummer wurde gespeichert. Sie wird beim nächsten Start des Programms geprüft.", MsgBoxStyle.Information, "Registrieren")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel's DialogResult closes the form only when it is shown modally, and MenuItem5_Click
    ''' uses Show, so this explicit Close is what dismisses it.
    ''' </summary>
    Private Sub cmd_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_Cancel.Click
        Me.Close()
    End Sub

End Class
