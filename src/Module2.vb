Imports System.Configuration

''' <summary>
''' Read once from the appSettings key "myUrl"; Nothing if the key is absent.
''' </summary>
Module Module2
    Public myUrl As String = ConfigurationManager.AppSettings("myUrl")
End Module
