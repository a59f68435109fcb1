''' <summary>
''' A bank account; <see cref="KbcMain.transactions"/> holds a list of them.
''' </summary>
Public Class Rekening
End Class
