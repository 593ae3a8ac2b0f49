#Region " Imports "
Imports GdPicturePro5
Imports System.Drawing.Imaging
#End Region

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form
#Region " Windows Form-Designer Generated Code "
#End Region
End Class
