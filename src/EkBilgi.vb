''' <summary>
''' Holds no code of its own; the Yardım test expects it shown titled Yardım.
''' </summary>
Public Class EkBilgi

End Class
