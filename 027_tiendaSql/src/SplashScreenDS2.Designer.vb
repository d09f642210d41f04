Namespace tienda_Sql
Friend Class SplashScreenDS2
End Class
End Namespace
