' Sets startup values before the base initialization runs: the point field gets 480 by 320, and
' the splash screen stays at least 2000 ms.
Namespace My
Partial Friend Class MyApplication
    Private punto As Point

    Protected Overrides Function OnInitialize(ByVal commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
        Me.punto.X = 480
        Me.punto.Y = 320
        Me.MinimumSplashScreenDisplayTime = 2000
        Return MyBase.OnInitialize(commandLineArgs)
    End Function
End Class
End Namespace
