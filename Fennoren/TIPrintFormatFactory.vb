Imports System.Configuration

Namespace Shopaid.Interfaces
    ''' <summary>
    ''' Creates the print format chosen by name. The application's appSettings map each format name
    ''' to the type that prints it, as "Namespace.Class, Assembly".
    ''' </summary>
    Public Class TIPrintFormatFactory
        Public Shared Function PlugFormat(ByVal formatName As String) As ITIPrint
            Dim formatType As Type = Type.GetType(ConfigurationManager.AppSettings(formatName), True)
            Return CType(Activator.CreateInstance(formatType), ITIPrint)
        End Function
    End Class
End Namespace
