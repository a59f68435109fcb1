''' <summary>
''' The program's own assembly information, as the About box shows it.
''' </summary>
Public Module ApplicationInfo
    ''' <summary>
    ''' Falls back to the assembly name without its extension when the Title attribute is empty, so
    ''' the caption still gets a name.
    ''' </summary>
    Public Function GetApplicationTitle() As String
        If My.Application.Info.Title <> "" Then
            Return My.Application.Info.Title
        End If
        Return System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
    End Function

    Public Function GetProductName() As String
        Return My.Application.Info.ProductName
    End Function

    Public Function GetVersion() As String
        Return String.Format("Version {0}", My.Application.Info.Version.ToString)
    End Function

    Public Function GetCopyRight() As String
        Return My.Application.Info.Copyright
    End Function

    Public Function GetCompanyName() As String
        Return My.Application.Info.CompanyName
    End Function

    Public Function GetDescription() As String
        Return My.Application.Info.Description
    End Function
End Module
