' Points the program at the stand-ins for company HS61 (index 1): the SqlServer stand-in on
' SQLSERVER_PORT and the HP3000 ODBC stand-in on this machine.
Friend Module StandIn

    Friend Sub UseCompanyHS61()
        Dim port = Environment.GetEnvironmentVariable("SQLSERVER_PORT")
        ZenvoMex.Profiler.SQLServerName = "127.0.0.1," & If(String.IsNullOrEmpty(port), "1433", port)
        ZenvoMex.Profiler.SQLUserName = "sa"
        ZenvoMex.Profiler.SQLPassword = "sa"
        SaveSetting("DALREREL", "CurrentSettings", "CurrentCompanyIndex", "1")
        SaveSetting("DALREREL", "CurrentSettings", "CurrentCatalog", "HS61")
        SaveSetting("DALREREL", "CurrentSettings", "CurrentCompany", "HS61")
        SaveSetting("DALREREL", "CompanySettings1", "HPODBCType", "ODBCse")
        SaveSetting("DALREREL", "CompanySettings1", "HPIPAddress", "127.0.0.1")
        SaveSetting("DALREREL", "CompanySettings1", "HPAccount", "HS61")
        SaveSetting("DALREREL", "CompanySettings1", "CompanyName", "Example Apparel Co.")
    End Sub

End Module
