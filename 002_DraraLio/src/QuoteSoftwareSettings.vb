' Keeps user preferences as public fields: default quote folder and application state, a
' remembered agent name, a report banner option, last window state and position, and a feature
' switch. Fields without initializers take their type defaults.
Imports DrariNoRateEngine
Public Class QuoteSoftwareSettings
    '-----------------------------------------------------------------------------------------
    Public DefaultLocationForQuotes As String
    Public DefaultApplicationState As DrariNoRateEngine.Enums.State
    Public RememberAgentChecked As Boolean = False
    Public RememberAgentFullname As String
    Public RemoveDarkReportBanners As Boolean
    Public LastWindowState As System.Windows.Forms.FormWindowState
    Public LastWindowTop As Integer
    Public LastWindowLeft As Integer
    Public EnableProductWISE As Boolean = False
    '-----------------------------------------------------------------------------------------
End Class
