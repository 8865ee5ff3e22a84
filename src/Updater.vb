' Holds plain data shapes for version details and advertisement entries; neither class has logic
' or validation.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports System.Windows

Public Class VersionInfo
    Public Property latest_version As String
    Public Property release_date As String
    Public Property download_url As String
    Public Property changelog As String
End Class

Public Class AdItem
    Public Property Text As String
    Public Property TargetUrl As String
    Public Property Enabled As Boolean
    ''' <summary>
    ''' DisplayTime is an Integer, and nothing here sets its unit or limits its range.
    ''' </summary>
    Public Property DisplayTime As Integer
End Class
