''' <summary>
''' Holds only shared step state. The private constructor and NotInheritable mean it is never
''' instantiated or subclassed.
''' </summary>
Public NotInheritable Class Instance
    '-------------------------------------------------
    ' Hardship Test
    Public Shared PreviousValue As Double
    Public Shared CurrentPage As String = ""
    Public Shared CarLocation As String = ""
    Public Shared HardshipPage As String = "Opening" ' Hardship page that we are currently on.
    Public Shared Exiting As Boolean = False 'Set when the wizard closes itself: no exit prompt, and Load stops.

    ' Journey check
    Public Shared JourneyCheck As String = ""    'The Journey dialog's choice: "Journey" or "Mortgage"; empty until one is made.
    Public Shared Startup As Boolean = False
    Public Shared load As Boolean = False
    '----------------------------------------------------

    Private Sub New()
    End Sub

End Class
