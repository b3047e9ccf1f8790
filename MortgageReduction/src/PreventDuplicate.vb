''' <summary>
''' Lets only one copy of the wizard run. Each copy holds a lock on Running.lock in the Mortgage
''' Reduction Files folder for as long as it runs; a second copy finds the lock taken, tells the
''' user and ends, without the exit prompt.
''' </summary>
Public Class PreventDuplicate

    ' Kept open for the life of the process: closing it would release the lock.
    Private Shared running As System.IO.FileStream

    Public Sub Main()
        Dim lockFile As New System.IO.FileStream(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Mortgage Reduction Files\Running.lock", System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.ReadWrite, System.IO.FileShare.ReadWrite)
        Try
            lockFile.Lock(0, 1)
            running = lockFile
        Catch ex As System.IO.IOException
            lockFile.Close()
            MsgBox("Mortgage Reduction is already running.", MsgBoxStyle.Information, "Mortgage Reduction")
            Instance.Exiting = True
            Application.Exit()
        End Try
    End Sub

End Class
