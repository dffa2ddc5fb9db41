' Asks the upgrade service named in App.config for the latest version and the update message.
Module UpgradeCheck

    Sub Main()
        Dim web As New PBDotCom.PBWeb()
        Console.WriteLine("Latest version: " & web.getLatestVersion())
        Console.WriteLine("Update message: " & web.getUpdateMessage())
    End Sub

End Module
