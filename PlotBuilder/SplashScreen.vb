''' <summary>
''' The designer part of this partial class supplies the Form base and labels.
''' </summary>
Public NotInheritable Class SplashScreen

End Class
