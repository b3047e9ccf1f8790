''' <summary>
''' Shown by Save when the user has no name yet: a save file is named after the user, so a name
''' is needed to save.
''' </summary>
Public Class SavePopUp
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Dim message As New Label
        message.Text = "Please enter your name before saving."
        message.Dock = DockStyle.Fill
        message.TextAlign = ContentAlignment.MiddleCenter
        Controls.Add(message)
        Text = "Save"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(300, 100)
    End Sub

End Class
