Namespace My

    ''' <summary>
    ''' The wizard's start: MortgageReduction2011 is the main form. The program ends when its last
    ''' form closes, because the wizard may open the journey system's window in this process before
    ''' it closes its main form.
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Mortgage_Reduction.MortgageReduction2011
            ' Its window is made before its Load disables it for the licence: under Mono a window made
            ' disabled stays deaf to the mouse after the form is enabled again.
            Dim window As IntPtr = Me.MainForm.Handle
        End Sub
    End Class

End Namespace
