' Reads string values from the application's appSettings once, into shared fields any code can
' read without an instance.
Imports System.Configuration
Imports System.Data
Imports System.Data.SqlClient
Public Class AppConfigReader
    ''' <summary>
    ''' Shared initializers run in declaration order on first use of the class, so this reader
    ''' exists before the fields below use it; a missing key makes GetValue throw.
    ''' </summary>
    Public Shared aSettingReader As New AppSettingsReader
    Public Shared strConnection As String = aSettingReader.GetValue("MyDBConnectionString", GetType(System.String))
    Public Shared setCompanyName1 As String = aSettingReader.GetValue("setCompanyName1", GetType(System.String))
    Public Shared setCompanyName2 As String = aSettingReader.GetValue("setCompanyName2", GetType(System.String))
    Public Shared setAppVer As String = aSettingReader.GetValue("setAppVer", GetType(System.String))
    Public Shared setLogoSmall As String = aSettingReader.GetValue("setLogoSmall", GetType(System.String))
    Public Shared setLogoMedium As String = aSettingReader.GetValue("setLogoMedium", GetType(System.String))
    Public Shared setLogoLarge As String = aSettingReader.GetValue("setLogoLarge", GetType(System.String))

    ''' <summary>
    ''' The field name differs from its key, setBatasLulusSMA.
    ''' </summary>
    Public Shared myBatasLulusSMA As String = aSettingReader.GetValue("setBatasLulusSMA", GetType(System.String))

End Class
