Imports System.Configuration
Imports System.Reflection

' The program's settings (App.config), what the machine and the assembly tell of it, and the
' licence state that the licence service reports.
Public Module AppSettings

    Public Property HelpUrl As String = ConfigurationManager.AppSettings(NameOf(HelpUrl))
    Public Property ServiceUrl As String = ConfigurationManager.AppSettings(NameOf(ServiceUrl))
    Public Property ProductCode As String = ConfigurationManager.AppSettings(NameOf(ProductCode))
    Public Property LicenseKey As String = ConfigurationManager.AppSettings(NameOf(LicenseKey))

    Public ReadOnly Property MachineId As String = Environment.MachineName
    Public ReadOnly Property AppVersion As String = Assembly.GetExecutingAssembly().GetName().Version.ToString()
    Public ReadOnly Property CurrentBuild As Integer = Assembly.GetExecutingAssembly().GetName().Version.Build

    Public Property IsRegistered As Boolean
    Public Property StatusText As String
    Public Property ExpiryText As String

End Module
