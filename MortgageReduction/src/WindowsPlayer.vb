''' <summary>
''' The form shown beside the results page (Page10 forward, Page12 back) and closed by Back from
''' Page11.
''' </summary>
Public Class WindowsPlayer
    Inherits System.Windows.Forms.Form

End Class
