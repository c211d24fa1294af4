Public Class UserControl1

End Class
