' Declares a partial Windows Forms window class based on a DotNetBar ribbon form, keeping string
' state in public fields that any code holding a Form1 reference can read or set.
Imports System.Security.Cryptography
Imports Microsoft.Win32.SafeHandles
Imports System.Data.SqlServerCe
Imports Microsoft.VisualBasic.FileIO
Imports System.ComponentModel
Imports System.Media
Imports System.Drawing.Printing
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    ''' <summary>
    ''' Each of these eleven String fields starts as Nothing until it is assigned, so any code
    ''' reading one must allow for a null value.
    ''' </summary>
    Public DruckText As String
    Public DownloadPfad As String
    Public Kaufdatum As String
    Public Erneuerungsdatum As String
    Public PfadInstall As String
    Public Privat As String
    Public Geschaeftlich As String
    Public Lizenzart As String
    Public Bild64 As String
    Public ExportTXT As String
    Public ExportHTML As String

    'Wichtig für den Windows Form-Designer.
    Private components As System.ComponentModel.IContainer

End Class
