Imports System.IO

Public Class FastWriter
    Implements IFastWriter
    Private streamWriter As StreamWriter

    ''' <summary>
    ''' Initialises a new instance of <see cref="FastWriter"/> with the given file path.
    ''' </summary>
    ''' <param name="filePath">Path to the target file</param>
    Public Sub New(ByVal filePath As String)
        ' File.CreateText overwrites any existing file at this path and writes UTF-8.
        streamWriter = File.CreateText(filePath)
    End Sub

    ''' <summary>
    ''' Does nothing, only used to adhere to the <see cref="IFastWriter"/> interface.
    ''' </summary>
    ''' <remarks>There is no need to put any text at the beginning of a CSV file.</remarks>
    Public Sub WriteBeginRecord() Implements IFastWriter.WriteBeginRecord
    End Sub

    ''' <summary>
    ''' Writes a string value for a single field.
    ''' </summary>
    ''' <param name="value">Value to write</param>
    Public Sub WriteFieldValue(ByVal value As String) Implements IFastWriter.WriteFieldValue
        ' Values are written exactly as given, with no quoting, so callers must not pass commas or
        ' line breaks inside a value.
        streamWriter.Write(value)
    End Sub

    ''' <summary>
    ''' Writes a new line after a record
    ''' </summary>
    Public Sub WriteEndRecord() Implements IFastWriter.WriteEndRecord
        streamWriter.WriteLine()
    End Sub

    ''' <summary>
    ''' Writes a comma to seperate two fields within a record.
    ''' </summary>
    Public Sub WriteFieldSeperator() Implements IFastWriter.WriteFieldSeperator
        streamWriter.Write(",")
    End Sub

    ''' <summary>
    ''' Flushes the internal StreamWriter, closing the file.
    ''' </summary>
    Public Sub Close()
        ' Close flushes buffered text. Without it, the end of the file may never be written.
        streamWriter.Close()
    End Sub
End Class
