''' <summary>
''' An empty public class with no fields, methods or state.
''' </summary>
Public Class SplashTempLoad

End Class
