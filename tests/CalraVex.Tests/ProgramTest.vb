Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.ServiceModel
Imports CalraVex.ServiceReference1

''' <summary>
''' Base of the tests that run the program's jobs: starts the stand-in service on a free loopback
''' port, saves the settings pointing at it, and disposes the forms' default instances afterwards.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly service As PMFWSClient
    Private ReadOnly stub As Process
    ''' <summary>What the stand-in writes: its start line, then one line for each message sent.</summary>
    Private ReadOnly output As New List(Of String)
    ''' <summary>The windows that the test reached, disposed with it whichever thread ends it.</summary>
    Private ReadOnly windows As New List(Of Form)
    ''' <summary>The windows being handed to an onDialog, which a nested withDialogs leaves alone.</summary>
    Private Shared ReadOnly handling As New List(Of Form)
    Private Shared ReadOnly messageBoxText As FieldInfo = GetType(Form).Assembly.GetType("System.Windows.Forms.MessageBox+MessageBoxForm").GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)

    Protected Sub New()
        ' The program's own start, which makes Form1's default instance the main form.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Global.CalraVex.My.MyProject.Application, Nothing)
        reached(Global.CalraVex.My.MyProject.Forms.Form1)
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim stubExe As String = Path.Combine(Path.GetDirectoryName(GetType(ProgramTest).Assembly.Location), "DalrebexStub.exe")
        stub = New Process With {.StartInfo = New ProcessStartInfo("mono", """" & stubExe & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True}}
        AddHandler stub.OutputDataReceived, Sub(sender, e)
                                                If e.Data IsNot Nothing Then SyncLock output : output.Add(e.Data) : End SyncLock
                                            End Sub
        stub.Start()
        stub.BeginOutputReadLine()
        waitFor(1)
        service = New PMFWSClient(New BasicHttpBinding, New EndpointAddress("http://127.0.0.1:" & port & "/PMFWS"))
        saveSettings("demo", "demo", "SMS PRO", "Negozio", "http://127.0.0.1:" & port & "/PMFWS?wsdl")
    End Sub

    ''' <summary>Waits up to 20 seconds for the stand-in to have written count lines.</summary>
    Private Sub waitFor(ByVal count As Integer)
        Dim deadline As Date = Date.Now.AddSeconds(20)
        While output.Count < count AndAlso Date.Now < deadline
            Threading.Thread.Sleep(50)
        End While
    End Sub

    Protected Sub saveSettings(ByVal user As String, ByVal password As String, Optional ByVal lastMessageType As String = "SMS", Optional ByVal lastSenderName As String = "", Optional ByVal url As String = Nothing)
        Dim config As New DALREBEXClientConfig
        config.loadConfiguration()
        config.dalrebexUserName = user
        config.dalrebexPassword = password
        config.lastMessageType = lastMessageType
        config.lastSenderName = lastSenderName
        If url IsNot Nothing Then config.dalrebexWebServiceURL = url
        config.saveConfiguration()
    End Sub

    Protected Shared Function savedSettings() As DALREBEXClientConfig
        Dim config As New DALREBEXClientConfig
        config.loadConfiguration()
        Return config
    End Function

    ''' <summary>The running window, as the program reaches it.</summary>
    Protected ReadOnly Property form1 As Form1
        Get
            Return reached(Global.CalraVex.My.MyProject.Forms.Form1)
        End Get
    End Property

    Protected ReadOnly Property addressBook As AddressBook
        Get
            Return reached(Global.CalraVex.My.MyProject.Forms.AddressBook)
        End Get
    End Property

    Private Function reached(Of T As Form)(ByVal window As T) As T
        If Not windows.Contains(window) Then windows.Add(window)
        Return window
    End Function

    ''' <summary>Shows the window as the program's start does, which logs in and preloads.</summary>
    Protected Function started() As Form1
        form1.Show()
        Return form1
    End Function

    Protected Function addList(ByVal name As String) As dalrebexContactsLists
        Dim id As Integer = service.createContactsList("demo", "demo", name, "descrizione di " & name)
        Return New dalrebexContactsLists With {.contactsListId = id, .contactsListIdSpecified = True, .contactsListName = name}
    End Function

    Protected Function addContact(ByVal firstName As String, ByVal lastName As String, ByVal phone As String, ByVal ParamArray lists() As dalrebexContactsLists) As Integer
        Return service.createContact("demo", "demo", New dalrebexContacts With {.firstName = firstName, .lastName = lastName, .phoneNumber = phone, .dalrebexContactsListsList = lists})
    End Function

    ''' <summary>The messages that the stand-in accepted, once it has written count of them.</summary>
    Protected Function sentLines(ByVal count As Integer) As String()
        waitFor(count + 1)
        SyncLock output
            Return output.Skip(1).ToArray()
        End SyncLock
    End Function

    ''' <summary>
    ''' Runs action, answering each message box that it opens with answer and handing each other
    ''' modal window to onDialog, which must close it. Returns the message boxes' texts.
    ''' </summary>
    Friend Shared Function withDialogs(ByVal answer As DialogResult, ByVal action As Action, Optional ByVal onDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If Not f.Modal OrElse handling.Contains(f) Then Continue For
                                       handling.Add(f)
                                       If messageBoxText.DeclaringType.IsInstanceOfType(f) Then
                                           texts.Add(CStr(messageBoxText.GetValue(f)))
                                           f.DialogResult = answer
                                       Else
                                           onDialog(f)
                                       End If
                                       handling.Remove(f)
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window As Form In windows
            ' A tray icon disposed while shown is finalized again at exit, where Mono fails.
            If TypeOf window Is Form1 Then DirectCast(window, Form1).NotifyIcon1.Visible = False
            window.Dispose()
        Next
        service.Abort()
        stub.Kill()
    End Sub
End Class

