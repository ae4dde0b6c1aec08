Public Class Main_Parent

End Class
