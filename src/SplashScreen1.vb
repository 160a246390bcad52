''' <summary>
''' NotInheritable class whose body here declares no members or behaviour.
''' </summary>
Public NotInheritable Class SplashScreen1

End Class
