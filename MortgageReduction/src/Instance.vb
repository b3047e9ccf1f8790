''' <summary>
''' Holds only shared step state. The private constructor and NotInheritable mean it is never
''' instantiated or subclassed.
''' </summary>
Public NotInheritable Class Instance
    '-------------------------------------------------
    ' Hardship Test
    Public Shared IntegerA As Double
    Public Shared a As String = ""
    Public Shared CarLocation As String = ""
    Public Shared HardshipPage As String = "Opening" ' Hardship page that we are currently on.
    Public Shared BooleanCheck As Boolean = False 'Checks if the user went through every page

    ' Journey check
    Public Shared JourneyCheck As String = ""    'Use to differentiate the properties based on table.
    Public Shared Startup As Boolean = False
    Public Shared load As Boolean = False
    '----------------------------------------------------

    Private Sub New()
    End Sub

End Class
