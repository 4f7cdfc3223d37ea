''' <summary>
''' Start screen: My.Application shows it while obvobex loads (MinimumSplashScreenDisplayTime 2000 ms);
''' the splash image is set in the designer; this form adds no code.
''' </summary>
Public NotInheritable Class SplashScreen1

End Class
