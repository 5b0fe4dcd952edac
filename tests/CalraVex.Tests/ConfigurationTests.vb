Imports Microsoft.Win32

Public Class ConfigurationTests
    ' Named as the program names it: Mono keeps the values of each spelling of the name apart
    ' until its key is closed.
    Const CONFIG_KEY As String = "Software\Plus\DALREBEXClient\Config"
    ''' <summary>
    ''' Per-user Run key, whose values name programs started at logon.
    ''' </summary>
    Const RUN_KEY As String = "Software\Microsoft\Windows\CurrentVersion\Run"

    ''' <summary>
    ''' Every field gets a non-default value so a load can tell saved values from defaults. The
    ''' argument chooses whether the save writes or removes the Run entry.
    ''' </summary>
    Private Function savedConfig(ByVal launchWithWindows As String) As DALREBEXClientConfig
        Dim config As New DALREBEXClientConfig
        config.dalrebexWebServiceURL = "http://127.0.0.1:1/PMFWS"
        config.dalrebexUserName = "mario"
        config.dalrebexPassword = "segreta"
        config.logFileName = "prova.log"
        config.lastMessageType = "SMS PRO"
        config.lastSenderName = "Negozio"
        config.LaunchWithWindows = launchWithWindows
        config.saveConfiguration()
        Return config
    End Function

    <Fact>
    Public Sub SavedValuesLoadBack()
        savedConfig("0")
        ' A fresh instance, so the values can only come from the registry.
        Dim loaded As New DALREBEXClientConfig
        loaded.loadConfiguration()
        Assert.Equal("http://127.0.0.1:1/PMFWS", loaded.dalrebexWebServiceURL)
        Assert.Equal("mario", loaded.dalrebexUserName)
        Assert.Equal("segreta", loaded.dalrebexPassword)
        Assert.Equal("prova.log", loaded.logFileName)
        Assert.Equal("SMS PRO", loaded.lastMessageType)
        Assert.Equal("Negozio", loaded.lastSenderName)
        Assert.Equal("0", loaded.LaunchWithWindows)
        ' The password is not kept as it was typed.
        Dim stored As String = Registry.CurrentUser.OpenSubKey(CONFIG_KEY).GetValue("dalrebexPassword")
        ' Fails if the stored value is empty or contains the typed password.
        Assert.False(String.IsNullOrEmpty(stored) OrElse stored.Contains("segreta"))
    End Sub

    <Fact>
    Public Sub PasswordSavedInPlainTextStillLoads()
        savedConfig("0")
        ' Overwrites the stored password with plain text to check that load returns such a value
        ' as it stands.
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(CONFIG_KEY, True)
            key.SetValue("dalrebexPassword", "vecchia")
        End Using
        Dim loaded As New DALREBEXClientConfig
        loaded.loadConfiguration()
        Assert.Equal("vecchia", loaded.dalrebexPassword)
    End Sub

    <Fact>
    Public Sub MissingKeyLoadsDefaults()
        savedConfig("0")
        ' Deleting the whole key leaves load nothing to read, so each field must fall back to its
        ' default.
        Registry.CurrentUser.DeleteSubKeyTree(CONFIG_KEY)
        Dim loaded As New DALREBEXClientConfig
        loaded.loadConfiguration()
        Assert.Equal("", loaded.dalrebexUserName)
        Assert.Equal("", loaded.dalrebexPassword)
        Assert.Equal("http://sms-gateway.example/dalrebexWebService/PMFWS?wsdl", loaded.dalrebexWebServiceURL)
        Assert.Equal("DALREBEXClient.log", loaded.logFileName)
        Assert.Equal("SMS", loaded.lastMessageType)
        Assert.Equal("", loaded.lastSenderName)
        Assert.Equal("0", loaded.LaunchWithWindows)
    End Sub

    <Fact>
    Public Sub LaunchWithWindowsWritesAndRemovesTheRunEntry()
        savedConfig("1")
        ' With "1" the save writes the executable's path under the program's value name. With "0"
        ' the value is removed, so GetValue returns Nothing.
        Assert.Equal(Application.ExecutablePath, Registry.CurrentUser.OpenSubKey(RUN_KEY).GetValue("DALREBEXClient"))
        savedConfig("0")
        Assert.Null(Registry.CurrentUser.OpenSubKey(RUN_KEY).GetValue("DALREBEXClient"))
    End Sub
End Class
