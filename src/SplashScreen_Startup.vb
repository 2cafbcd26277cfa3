Partial Public NotInheritable Class SplashScreen_Startup
    Inherits System.Windows.Forms.Form
End Class
