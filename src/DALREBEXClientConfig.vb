' Loads and saves the client's settings in one per-user registry key, and keeps the Windows Run
' entry in step with the startup flag. loadConfiguration fills the Friend fields from that key, or
' from built-in defaults when the key is missing. saveConfiguration writes the same fields back,
' so callers change the fields between the two calls.
Imports Microsoft.Win32
Imports System.Security.Cryptography

''' <summary>
''' Holds the client settings kept under the current user's registry hive. Every value is a string,
''' including the startup flag, which is compared against "1". The password is kept protected for
''' the current user (ProtectedData), as Base64.
''' </summary>
Public Class DALREBEXClientConfig
    Dim REG_KEYS As String = "Software\Plus\DALREBEXClient\Config"
    ''' <summary>
    ''' Per-user Run key, whose values Windows starts at sign-in; only the value named
    ''' DALREBEXClient is touched.
    ''' </summary>
    Dim REG_MS_WIN_CV_RUN = "Software\Microsoft\Windows\CurrentVersion\Run"

    Friend dalrebexWebServiceURL As String
    Friend dalrebexUserName As String
    Friend dalrebexPassword As String
    Friend logFileName As String
    Friend lastMessageType As String
    Friend lastSenderName As String
    Friend LaunchWithWindows As String


    Friend Sub loadConfiguration()

        Dim Key As RegistryKey = Registry.CurrentUser.OpenSubKey(REG_KEYS, True)
        ' When the key is missing, the Else branch assigns the same defaults as the GetValue
        ' calls, so a default changed in one place must also be changed in the other.
        If Key IsNot Nothing Then
            dalrebexUserName = CType(Key.GetValue("dalrebexUserName", ""), String)
            dalrebexPassword = CType(Key.GetValue("dalrebexPassword", ""), String)
            Try
                ' If decryption fails, for example for a value protected under another Windows
                ' account, the field keeps the stored Base64 text.
                dalrebexPassword = Text.Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(dalrebexPassword), Nothing, DataProtectionScope.CurrentUser))
            Catch ex As FormatException
                ' A password saved before it was protected is read as it was typed.
            Catch ex As CryptographicException
            End Try
            dalrebexWebServiceURL = CType(Key.GetValue("dalrebexWebServiceURL", "http://sms-gateway.example/dalrebexWebService/PMFWS?wsdl"), String)
            logFileName = CType(Key.GetValue("LogFileName", "DALREBEXClient.log"), String)
            lastMessageType = CType(Key.GetValue("LastMessageType", "SMS"), String)
            lastSenderName = CType(Key.GetValue("LastSenderName", ""), String)
            LaunchWithWindows = CType(Key.GetValue("LaunchWithWindows", "0"), String)
            Key.Close()
        Else
            dalrebexUserName = ""
            dalrebexPassword = ""
            dalrebexWebServiceURL = "http://sms-gateway.example/dalrebexWebService/PMFWS?wsdl"
            logFileName = "DALREBEXClient.log"
            lastMessageType = "SMS"
            lastSenderName = ""
            LaunchWithWindows = "0"
        End If

    End Sub

    Friend Sub saveConfiguration()
        Dim Key As RegistryKey = Registry.CurrentUser.OpenSubKey(REG_KEYS, True)
        If Key IsNot Nothing Then Key.Close()
        Key = Registry.CurrentUser.CreateSubKey(REG_KEYS)
        Key.SetValue("dalrebexUserName", dalrebexUserName)
        ' The password is protected again on every save, so the field must hold the plain password
        ' here; loadConfiguration is what turns it back.
        Key.SetValue("dalrebexPassword", Convert.ToBase64String(ProtectedData.Protect(Text.Encoding.UTF8.GetBytes(dalrebexPassword), Nothing, DataProtectionScope.CurrentUser)))
        Key.SetValue("dalrebexWebServiceURL", dalrebexWebServiceURL)
        Key.SetValue("LogFileName", logFileName)
        Key.SetValue("LastMessageType", lastMessageType)
        Key.SetValue("LastSenderName", lastSenderName)
        Key.SetValue("LaunchWithWindows", LaunchWithWindows)
        Key.Close()

        ' Only "1" turns startup on; "0", an empty string or anything else removes the Run value.
        If LaunchWithWindows = "1" Then
            Key = Registry.CurrentUser.OpenSubKey(REG_MS_WIN_CV_RUN, True)
            ' Stores the running executable's path, so after the program moves, the entry points
            ' to the old path until the next save with the flag on.
            Key.SetValue("DALREBEXClient", Application.ExecutablePath)
            Key.Close()
        Else
            Key = Registry.CurrentUser.OpenSubKey(REG_MS_WIN_CV_RUN, True)
            ' False suppresses the error when the value is already absent.
            Key.DeleteValue("DALREBEXClient", False)
            Key.Close()
        End If

    End Sub
End Class
