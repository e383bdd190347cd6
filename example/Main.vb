' Plays the business program's menu: sets the session values from App.config and runs the
' System Configuration form.
Module Main
    Sub Main()
        Dim xSet = ConfigurationManager.AppSettings
        dsnCompType = xSet("dsnCompType")
        dsnCompStr = xSet("dsnCompStr")
        sCompName = xSet("sCompName")
        sUserId = xSet("sUserId")
        sBranCode = xSet("sBranCode")
        sMenudesc = xSet("sMenudesc")
        sComponentPath = IO.Path.GetDirectoryName(GetType(ADSetup).Assembly.Location)
        Application.EnableVisualStyles()
        Application.Run(New ADSetup)
    End Sub
End Module
