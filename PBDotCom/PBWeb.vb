Imports PBDotCom.PlotBuilderWeb
Public Class PBWeb
    Public Function getLatestVersion() As String
        ' Each call builds a fresh proxy, makes one blocking SOAP request to the configured
        ' service URL and disposes the proxy, and any exception from the request reaches the
        ' caller.
        Dim UpgradeChek As PlotBuilderUpgradeCheck = New PlotBuilderUpgradeCheck
        Dim version As String = UpgradeChek.GetCurrentVersion
        UpgradeChek.Dispose()
        Return version
    End Function

    Public Function getUpdateMessage() As String
        ' Same pattern as getLatestVersion, so the two calls share no proxy and each pays its own
        ' connection setup.
        Dim UpgradeChek As PlotBuilderUpgradeCheck = New PlotBuilderUpgradeCheck
        Dim message As String = UpgradeChek.GetUpdateMessage
        UpgradeChek.Dispose()
        Return message
    End Function

End Class
