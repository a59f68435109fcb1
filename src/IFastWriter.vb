''' <summary>
''' Writes records field by field; <see cref="FastWriter"/> writes them to a text file.
''' </summary>
Public Interface IFastWriter
    Sub WriteBeginRecord()
    Sub WriteFieldValue(ByVal value As String)
    Sub WriteEndRecord()
    Sub WriteFieldSeperator()
End Interface
