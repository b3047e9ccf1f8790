' Declares part of a Windows Forms window: its buttons, picture boxes and labels are WithEvents
' fields, so methods marked Handles can bind to their events.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports WMPLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MortgageReduction2011
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Starts as Nothing because it has no initializer, and Dim at class level makes it Private to
    ''' this class.
    ''' </summary>
    Dim ResourceFilePathPrefix As String

End Class
