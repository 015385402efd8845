Public Class Reports

End Class
