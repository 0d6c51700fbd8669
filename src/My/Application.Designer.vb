Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.ApplicationDefined)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RenvaTro.RENVATRO_Main
        End Sub

        ''' <summary>
        ''' Stand-in for ClickOnce deployment, which Mono does not have: the version is the
        ''' assembly's own.
        ''' </summary>
        Public Shadows ReadOnly Property Deployment() As DeploymentInfo
            Get
                Return New DeploymentInfo With {.CurrentVersion = Me.Info.Version}
            End Get
        End Property

        Public Class DeploymentInfo
            Public Property CurrentVersion As Version
        End Class
    End Class

End Namespace
