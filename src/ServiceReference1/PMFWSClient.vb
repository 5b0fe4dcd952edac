Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' Typed client for the PMFWS contract. Every operation appears twice. One method takes the
    ''' request object, implements the interface member and forwards straight to the channel. The
    ''' other is a flattened overload that fills the request from separate arguments, calls through
    ''' the interface and unpacks the response. The class keeps no credentials or session of its
    ''' own, so every authenticated call must be given the username and password again. ClientBase
    ''' opens the channel on the first call if Open was not called. After a communication failure
    ''' the channel can enter the Faulted state. From then on every call on this instance fails and
    ''' Close throws, so the instance has to be aborted and replaced rather than reused.
    ''' DebuggerStepThrough makes Step Into pass over these methods instead of stopping inside them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class PMFWSClient
        Inherits System.ServiceModel.ClientBase(Of CalraVex.ServiceReference1.PMFWS)
        Implements CalraVex.ServiceReference1.PMFWS
        
        ''' <summary>
        ''' Takes binding and address from the configuration endpoint declared for this contract.
        ''' Construction throws if the configuration has no such endpoint, or has several and none
        ''' is chosen by name.
        ''' </summary>
        Public Sub New()
            ' Leaves all setup to ClientBase, which looks for the configured endpoint whose
            ' contract matches PMFWS, the generic argument of the base class. Construction sends
            ' no message. A service that cannot be reached is therefore reported by the first
            ' operation call, not here, so a successful New says nothing about connectivity.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configuration endpoint by its name. A name that matches no endpoint makes
        ''' construction throw.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name is matched against endpoint names in configuration, not against addresses
            ' or contract text. Two instances built with different names can talk to different
            ' services through this same class, each with its own binding settings. Renaming an
            ' endpoint in configuration means updating every caller that passes the old name.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named configuration endpoint but sends to
        ''' remoteAddress instead of the configured address. The string must be a valid absolute
        ''' URI, or construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' ClientBase turns the string into an EndpointAddress before use. Only the address is
            ' replaced. Binding, timeouts and behaviors still come from the named endpoint, so
            ' configuration must still contain that name even though the address is supplied here.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, except that an EndpointAddress object supplies the target
        ''' address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Use this form when the target needs more than a plain URI, because an
            ' EndpointAddress object can also carry address headers and an identity. The object
            ' goes to ClientBase as passed. The endpoint name still selects binding and behaviors
            ' from configuration, as with the string form.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration at all. Timeouts and message size limits come only from the
        ''' binding object passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The binding and the address are the only inputs, so each must be a usable object.
            ' When several clients must share timeouts or message size limits, the caller has to
            ' give each of them a binding with those settings, since nothing is looked up by name.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Attributed Advanced so editors hide it from default completion lists. Each flattened
        ''' overload below funnels into its request-object twin through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function sendMessageToPhoneNumbers(ByVal request As CalraVex.ServiceReference1.sendMessageToPhoneNumbersRequest) As CalraVex.ServiceReference1.sendMessageToPhoneNumbersResponse Implements CalraVex.ServiceReference1.PMFWS.sendMessageToPhoneNumbers
            ' MyBase.Channel is the proxy that ClientBase built for PMFWS. Any transport exception
            ' or service fault propagates out of here unchanged, and no retry happens.
            Return MyBase.Channel.sendMessageToPhoneNumbers(request)
        End Function
        
        ''' <summary>
        ''' This overload takes a single dalrebexMessages, unlike sendMessages, which takes an array, but
        ''' it still returns an array of dalrebexMessages. The exit code and error text arrive through
        ''' the ByRef parameters alongside that array.
        ''' </summary>
        Public Function sendMessageToPhoneNumbers(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages As CalraVex.ServiceReference1.dalrebexMessages, ByVal jobType As String, ByRef exitCode As Integer, ByRef errorDescrption As String) As CalraVex.ServiceReference1.dalrebexMessages()
            ' Arguments are copied into the request as given. There is no check for Nothing, empty
            ' strings or empty arrays, so such values reach the service unchanged.
            Dim inValue As CalraVex.ServiceReference1.sendMessageToPhoneNumbersRequest = New CalraVex.ServiceReference1.sendMessageToPhoneNumbersRequest()
            ' The five assignments can come in any order. The request stays an object in memory
            ' until the interface call below hands it to the channel, so if any of these lines
            ' throws, no partial request reaches the service.
            inValue.username = username
            ' The password sits in the request object like any other field. How it is protected on
            ' the wire is decided by the binding chosen at construction, not by anything in this
            ' method.
            inValue.password = password
            inValue.jobName = jobName
            ' Only one message object fits here. The array-taking operations, such as
            ' sendMessages, use their own request classes, so moving a caller from this form to
            ' the array form changes which request class is built, not just the argument's type.
            inValue.dalrebexMessages = dalrebexMessages
            ' jobType is copied without validation. A misspelled value goes out exactly as typed,
            ' and any rejection can only come from the service side.
            inValue.jobType = jobType
            ' The call goes through a cast to PMFWS instead of plain overload resolution on Me.
            ' That way it always lands on the interface implementation, including where that
            ' implementation has a prefixed name.
            Dim retVal As CalraVex.ServiceReference1.sendMessageToPhoneNumbersResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).sendMessageToPhoneNumbers(inValue)
            ' exitCode and errorDescrption are assigned only after the service call has returned.
            ' If the call throws, the caller's variables keep whatever they held before. They must
            ' not be read as the outcome of a failed call.
            exitCode = retVal.exitCode
            errorDescrption = retVal.errorDescrption
            ' The array is handed back exactly as the response carried it. No copy is made and no
            ' check for Nothing happens here.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the delayed phone-number send. The flattened overload below
        ''' reaches it through the PMFWS cast, so any code added inside this method, such as logging
        ''' or timing, also runs for calls made through that overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function sendDelayedMessageToPhoneNumbers(ByVal request As CalraVex.ServiceReference1.sendDelayedMessageToPhoneNumbersRequest) As CalraVex.ServiceReference1.sendDelayedMessageToPhoneNumbersResponse Implements CalraVex.ServiceReference1.PMFWS.sendDelayedMessageToPhoneNumbers
            ' The request passes to the channel without inspection. A transport error or a service
            ' fault leaves this method as an exception, and no response object exists for the
            ' caller to read in that case.
            Return MyBase.Channel.sendDelayedMessageToPhoneNumbers(request)
        End Function
        
        ''' <summary>
        ''' Same shape as sendMessageToPhoneNumbers: one dalrebexMessages in, an array out, with exit
        ''' code and error text through ByRef.
        ''' </summary>
        Public Function sendDelayedMessageToPhoneNumbers(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages As CalraVex.ServiceReference1.dalrebexMessages, ByVal jobType As String, ByRef exitCode As Integer, ByRef errorDescrption As String) As CalraVex.ServiceReference1.dalrebexMessages()
            ' A fresh request object is built on every call, so no field value from an earlier
            ' call on the same client can leak into this one.
            Dim inValue As CalraVex.ServiceReference1.sendDelayedMessageToPhoneNumbersRequest = New CalraVex.ServiceReference1.sendDelayedMessageToPhoneNumbersRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobName = jobName
            inValue.dalrebexMessages = dalrebexMessages
            inValue.jobType = jobType
            ' The interface call lands on the request-object method just above. Under Option
            ' Strict this cast needs no runtime check to succeed, because the class itself
            ' implements PMFWS, so CType from Me to the interface cannot fail.
            Dim retVal As CalraVex.ServiceReference1.sendDelayedMessageToPhoneNumbersResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).sendDelayedMessageToPhoneNumbers(inValue)
            exitCode = retVal.exitCode
            errorDescrption = retVal.errorDescrption
            ' The brackets in [return] let the response member named return be used as an
            ' identifier, since Return is a Visual Basic keyword. The same escaping appears
            ' wherever a response's result is read.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Implements the contract's sendDelayedMessagesToContactsIds. Its request type is
        ''' different from the one sendMessagesToContactsIds uses, even though the flattened
        ''' overloads take the same arguments, so a request object built for one cannot be passed to
        ''' the other.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function sendDelayedMessagesToContactsIds(ByVal request As CalraVex.ServiceReference1.sendDelayedMessagesToContactsIdsRequest) As CalraVex.ServiceReference1.sendDelayedMessagesToContactsIdsResponse Implements CalraVex.ServiceReference1.PMFWS.sendDelayedMessagesToContactsIds
            ' Unchanged hand-off to the channel. Whatever response the service produces, including
            ' one whose return member is Nothing, goes back to the caller untouched.
            Return MyBase.Channel.sendDelayedMessagesToContactsIds(request)
        End Function
        
        ''' <summary>
        ''' Takes one dalrebexMessages, even though the operation name is plural, and returns an array.
        ''' </summary>
        Public Function sendDelayedMessagesToContactsIds(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages As CalraVex.ServiceReference1.dalrebexMessages, ByVal jobType As String, ByRef exitCode As Integer, ByRef errorDescrption As String) As CalraVex.ServiceReference1.dalrebexMessages()
            ' The argument list matches sendMessagesToContactsIds exactly. Only the request and
            ' response classes differ, and with them the operation invoked, so exchanging the two
            ' method names at a call site compiles without warning and sends the other operation.
            Dim inValue As CalraVex.ServiceReference1.sendDelayedMessagesToContactsIdsRequest = New CalraVex.ServiceReference1.sendDelayedMessagesToContactsIdsRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobName = jobName
            inValue.dalrebexMessages = dalrebexMessages
            inValue.jobType = jobType
            ' Dispatch goes through the PMFWS interface to the Implements method above. If the
            ' channel has faulted, this line throws, and none of the three results below is
            ' produced.
            Dim retVal As CalraVex.ServiceReference1.sendDelayedMessagesToContactsIdsResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).sendDelayedMessagesToContactsIds(inValue)
            exitCode = retVal.exitCode
            errorDescrption = retVal.errorDescrption
            ' Nothing or an empty array is returned as received, so callers that iterate the
            ' result must handle both. Example: a For Each over Nothing throws
            ' NullReferenceException, while one over an empty array simply runs zero times.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form for adding one contact to one list. It is a plain pass-through, so a
        ''' caller that already holds an associateContactToContactsListRequest can call it and skip
        ''' the copying done by the flattened overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function associateContactToContactsList(ByVal request As CalraVex.ServiceReference1.associateContactToContactsListRequest) As CalraVex.ServiceReference1.associateContactToContactsListResponse Implements CalraVex.ServiceReference1.PMFWS.associateContactToContactsList
            ' Any exception from the channel propagates first to the flattened overload and from
            ' there to its caller, with no wrapping or translation on the way.
            Return MyBase.Channel.associateContactToContactsList(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's Integer status as is. No meaning is assigned to its values here.
        ''' </summary>
        Public Function associateContactToContactsList(ByVal username As String, ByVal password As String, ByVal contactId As Integer, ByVal contactsListId As Integer) As Integer
            ' Two Integer ids of the same type sit side by side. Example:
            ' associateContactToContactsList(u, p, 7, 3) sends contactId 7 and contactsListId 3.
            ' Swapping the arguments still compiles and would send contact 3 to list 7, so named
            ' arguments at the call site make the intent checkable.
            Dim inValue As CalraVex.ServiceReference1.associateContactToContactsListRequest = New CalraVex.ServiceReference1.associateContactToContactsListRequest()
            inValue.username = username
            inValue.password = password
            inValue.contactId = contactId
            inValue.contactsListId = contactsListId
            Dim retVal As CalraVex.ServiceReference1.associateContactToContactsListResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).associateContactToContactsList(inValue)
            ' The Integer comes straight from the response. If the caller passed Nothing for
            ' either id, Visual Basic already turned it into 0 when binding the Integer parameter,
            ' so the service received 0 rather than an absent value.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the bulk association. Like every request-object method in this
        ''' class, it adds nothing beyond the single channel call, so changing behavior for both
        ''' call styles is done here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function associateContactsToContactsList(ByVal request As CalraVex.ServiceReference1.associateContactsToContactsListRequest) As CalraVex.ServiceReference1.associateContactsToContactsListResponse Implements CalraVex.ServiceReference1.PMFWS.associateContactsToContactsList
            ' The request, including its contactsIds array, reaches the channel exactly as the
            ' caller or the flattened overload built it.
            Return MyBase.Channel.associateContactsToContactsList(request)
        End Function
        
        ''' <summary>
        ''' All contact ids go in one request for one list. An empty array or Nothing is forwarded
        ''' unchanged.
        ''' </summary>
        Public Function associateContactsToContactsList(ByVal username As String, ByVal password As String, ByVal contactsIds() As Integer, ByVal contactsListId As Integer) As Integer
            ' One request per call, however many ids the array holds. Example: contactsIds = {4,
            ' 9, 12} with contactsListId 2 produces one service call carrying all three ids and
            ' yields one Integer for the whole batch.
            Dim inValue As CalraVex.ServiceReference1.associateContactsToContactsListRequest = New CalraVex.ServiceReference1.associateContactsToContactsListRequest()
            inValue.username = username
            inValue.password = password
            ' The array is attached without being inspected, sorted or deduplicated, so an id
            ' repeated in the input is sent repeated.
            inValue.contactsIds = contactsIds
            inValue.contactsListId = contactsListId
            Dim retVal As CalraVex.ServiceReference1.associateContactsToContactsListResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).associateContactsToContactsList(inValue)
            ' A single Integer comes back for the whole array, so this wrapper offers no outcome
            ' per id. A caller that needs one has to make separate calls with
            ' associateContactToContactsList.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the message count query over a list of jobs. The flattened
        ''' overload below builds its request and arrives here through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findAllJobsMessagesCountByUser(ByVal request As CalraVex.ServiceReference1.findAllJobsMessagesCountByUserRequest) As CalraVex.ServiceReference1.findAllJobsMessagesCountByUserResponse Implements CalraVex.ServiceReference1.PMFWS.findAllJobsMessagesCountByUser
            ' No caching happens here. Each call reaches the service, even when the same jobsList
            ' is asked about twice in a row.
            Return MyBase.Channel.findAllJobsMessagesCountByUser(request)
        End Function
        
        ''' <summary>
        ''' One call covers the whole jobsList and yields an array of jobsMessagesCountBean.
        ''' </summary>
        Public Function findAllJobsMessagesCountByUser(ByVal username As String, ByVal password As String, ByVal jobsList() As CalraVex.ServiceReference1.dalrebexJobs) As CalraVex.ServiceReference1.jobsMessagesCountBean()
            ' jobsList is a caller-built array of dalrebexJobs objects. This method reads nothing
            ' from them and only attaches the array to the request.
            Dim inValue As CalraVex.ServiceReference1.findAllJobsMessagesCountByUserRequest = New CalraVex.ServiceReference1.findAllJobsMessagesCountByUserRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobsList = jobsList
            Dim retVal As CalraVex.ServiceReference1.findAllJobsMessagesCountByUserResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findAllJobsMessagesCountByUser(inValue)
            ' The jobsMessagesCountBean array is returned as received. This code does not pair its
            ' entries with jobsList, so matching input jobs to output counts is left to the
            ' caller.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the carrier query that returns minutes. getTTSAttemptsByCarrier
        ''' takes the same flattened arguments but uses its own request type, so the two cannot
        ''' share request objects.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getTTSGivingUpMinutesByCarrier(ByVal request As CalraVex.ServiceReference1.getTTSGivingUpMinutesByCarrierRequest) As CalraVex.ServiceReference1.getTTSGivingUpMinutesByCarrierResponse Implements CalraVex.ServiceReference1.PMFWS.getTTSGivingUpMinutesByCarrier
            ' Returns the whole response object. The flattened overload then extracts only its
            ' return member.
            Return MyBase.Channel.getTTSGivingUpMinutesByCarrier(request)
        End Function
        
        ''' <summary>
        ''' carrierId is forwarded unchanged, and the Integer result is returned without
        ''' interpretation.
        ''' </summary>
        Public Function getTTSGivingUpMinutesByCarrier(ByVal username As String, ByVal password As String, ByVal carrierId As Integer) As Integer
            ' carrierId is the only field beyond the credentials. A carrier id of 0, which is also
            ' what a Nothing argument becomes for an Integer parameter, is sent like any other
            ' value.
            Dim inValue As CalraVex.ServiceReference1.getTTSGivingUpMinutesByCarrierRequest = New CalraVex.ServiceReference1.getTTSGivingUpMinutesByCarrierRequest()
            inValue.username = username
            inValue.password = password
            inValue.carrierId = carrierId
            Dim retVal As CalraVex.ServiceReference1.getTTSGivingUpMinutesByCarrierResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getTTSGivingUpMinutesByCarrier(inValue)
            ' Returned without caching, so each call makes a new round trip, even for a carrier
            ' that was asked about moments before.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the job recall covering incomplete and no-answer messages.
        ''' recallIncompleteMessagesByJob has the same argument shape but is a separate contract
        ''' operation with its own request type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function recallIncompleteAndNoAnswerMessagesByJob(ByVal request As CalraVex.ServiceReference1.recallIncompleteAndNoAnswerMessagesByJobRequest) As CalraVex.ServiceReference1.recallIncompleteAndNoAnswerMessagesByJobResponse Implements CalraVex.ServiceReference1.PMFWS.recallIncompleteAndNoAnswerMessagesByJob
            ' An exception here yields no response object, so this code cannot tell whether the
            ' service acted before the failure. A caller that retries after an exception has to
            ' settle that question on its own.
            Return MyBase.Channel.recallIncompleteAndNoAnswerMessagesByJob(request)
        End Function
        
        ''' <summary>
        ''' Acts on a whole job identified by jobId. The Integer result is returned without
        ''' interpretation.
        ''' </summary>
        Public Function recallIncompleteAndNoAnswerMessagesByJob(ByVal username As String, ByVal password As String, ByVal jobId As Integer) As Integer
            ' Only credentials and jobId are sent. Which messages the recall touches is decided
            ' entirely by the service, since no message data is in this request.
            Dim inValue As CalraVex.ServiceReference1.recallIncompleteAndNoAnswerMessagesByJobRequest = New CalraVex.ServiceReference1.recallIncompleteAndNoAnswerMessagesByJobRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobId = jobId
            Dim retVal As CalraVex.ServiceReference1.recallIncompleteAndNoAnswerMessagesByJobResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).recallIncompleteAndNoAnswerMessagesByJob(inValue)
            ' The Integer is handed back as is. This method neither compares it with anything nor
            ' throws on any particular value, so a status that means failure arrives as an
            ' ordinary return.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the recall named with SMS. Its request type is separate from
        ''' those of the other recall operations, even though the flattened overload fills the same
        ''' three fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function recallIncompleteTTSJobsWithSMS(ByVal request As CalraVex.ServiceReference1.recallIncompleteTTSJobsWithSMSRequest) As CalraVex.ServiceReference1.recallIncompleteTTSJobsWithSMSResponse Implements CalraVex.ServiceReference1.PMFWS.recallIncompleteTTSJobsWithSMS
            ' Forwards the request unchanged. A fault raised by the service surfaces here as an
            ' exception.
            Return MyBase.Channel.recallIncompleteTTSJobsWithSMS(request)
        End Function
        
        ''' <summary>
        ''' Takes the same jobId-only request as the other recall operations.
        ''' </summary>
        Public Function recallIncompleteTTSJobsWithSMS(ByVal username As String, ByVal password As String, ByVal jobId As Integer) As Integer
            ' A new request object per call. Nothing is shared with the other recall methods, so
            ' calling several of them for one job sends several independent requests.
            Dim inValue As CalraVex.ServiceReference1.recallIncompleteTTSJobsWithSMSRequest = New CalraVex.ServiceReference1.recallIncompleteTTSJobsWithSMSRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobId = jobId
            Dim retVal As CalraVex.ServiceReference1.recallIncompleteTTSJobsWithSMSResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).recallIncompleteTTSJobsWithSMS(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the store operation for a job. It forwards the request object
        ''' without reading or changing any of its fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function storeTTSIncompleteMessagesByJob(ByVal request As CalraVex.ServiceReference1.storeTTSIncompleteMessagesByJobRequest) As CalraVex.ServiceReference1.storeTTSIncompleteMessagesByJobResponse Implements CalraVex.ServiceReference1.PMFWS.storeTTSIncompleteMessagesByJob
            Return MyBase.Channel.storeTTSIncompleteMessagesByJob(request)
        End Function
        
        ''' <summary>
        ''' Takes only credentials and jobId, like the recall operations.
        ''' </summary>
        Public Function storeTTSIncompleteMessagesByJob(ByVal username As String, ByVal password As String, ByVal jobId As Integer) As Integer
            ' Only the job id selects what is stored. No message data travels with this request.
            Dim inValue As CalraVex.ServiceReference1.storeTTSIncompleteMessagesByJobRequest = New CalraVex.ServiceReference1.storeTTSIncompleteMessagesByJobRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobId = jobId
            Dim retVal As CalraVex.ServiceReference1.storeTTSIncompleteMessagesByJobResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).storeTTSIncompleteMessagesByJob(inValue)
            ' Example: storeTTSIncompleteMessagesByJob(u, p, 0) sends jobId 0, and whatever
            ' Integer the service answers for 0 comes back here, since no local check rejects it.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the array send. Among the operations whose names begin with send,
        ''' only this one and sendDelayedMessages take an array of messages.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function sendMessages(ByVal request As CalraVex.ServiceReference1.sendMessagesRequest) As CalraVex.ServiceReference1.sendMessagesResponse Implements CalraVex.ServiceReference1.PMFWS.sendMessages
            ' The whole array goes in one request, so one call covers every message the caller put
            ' into it.
            Return MyBase.Channel.sendMessages(request)
        End Function
        
        ''' <summary>
        ''' Takes an array of dalrebexMessages for one job. An empty array or Nothing is forwarded
        ''' unchanged.
        ''' </summary>
        Public Function sendMessages(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages() As CalraVex.ServiceReference1.dalrebexMessages, ByVal jobType As String, ByRef exitCode As Integer, ByRef errorDescrption As String) As CalraVex.ServiceReference1.dalrebexMessages()
            ' The argument order is the same as in checkJobAdmissibility. Example:
            ' checkJobAdmissibility(u, p, name, msgs, type, code, err) followed by sendMessages(u,
            ' p, name, msgs, type, code, err) reuses every variable. The second call overwrites
            ' code and err with its own response values.
            Dim inValue As CalraVex.ServiceReference1.sendMessagesRequest = New CalraVex.ServiceReference1.sendMessagesRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobName = jobName
            ' Unlike the phone-number and ContactsIds variants, this assignment takes the array
            ' itself.
            inValue.dalrebexMessages = dalrebexMessages
            inValue.jobType = jobType
            ' The interface call reaches the request-object method above. An exception here skips
            ' the three lines below entirely.
            Dim retVal As CalraVex.ServiceReference1.sendMessagesResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).sendMessages(inValue)
            exitCode = retVal.exitCode
            errorDescrption = retVal.errorDescrption
            ' The returned array and the two ByRef values come from one response object, so all
            ' three describe the same call.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of contact creation. It forwards the request whole, including the
        ''' contact object inside it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function createContact(ByVal request As CalraVex.ServiceReference1.createContactRequest) As CalraVex.ServiceReference1.createContactResponse Implements CalraVex.ServiceReference1.PMFWS.createContact
            ' The response object goes back to the flattened overload, which reads only its return
            ' member.
            Return MyBase.Channel.createContact(request)
        End Function
        
        ''' <summary>
        ''' The whole dalrebexContacts object is sent. The Integer result is passed back unchanged.
        ''' </summary>
        Public Function createContact(ByVal username As String, ByVal password As String, ByVal contact As CalraVex.ServiceReference1.dalrebexContacts) As Integer
            ' The contact object is attached as given. Fields the caller left unset go to the
            ' service in whatever state the dalrebexContacts object holds them.
            Dim inValue As CalraVex.ServiceReference1.createContactRequest = New CalraVex.ServiceReference1.createContactRequest()
            inValue.username = username
            inValue.password = password
            inValue.contact = contact
            Dim retVal As CalraVex.ServiceReference1.createContactResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).createContact(inValue)
            ' The Integer is passed back unchanged and is not written onto the contact object. A
            ' caller that needs it later has to keep it itself.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the contact update. At this level it has the same shape as
        ''' createContact and differs only in its request and response types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function updateContact(ByVal request As CalraVex.ServiceReference1.updateContactRequest) As CalraVex.ServiceReference1.updateContactResponse Implements CalraVex.ServiceReference1.PMFWS.updateContact
            ' Forwards the request. A fault from the service is raised here as an exception.
            Return MyBase.Channel.updateContact(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole dalrebexContacts object, so every field it holds goes to the service, not
        ''' just the ones the caller changed.
        ''' </summary>
        Public Function updateContact(ByVal username As String, ByVal password As String, ByVal contact As CalraVex.ServiceReference1.dalrebexContacts) As Integer
            ' This overload sets no separate contact id, so whatever identification the service
            ' relies on has to be inside the contact object already.
            Dim inValue As CalraVex.ServiceReference1.updateContactRequest = New CalraVex.ServiceReference1.updateContactRequest()
            inValue.username = username
            inValue.password = password
            inValue.contact = contact
            Dim retVal As CalraVex.ServiceReference1.updateContactResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).updateContact(inValue)
            ' Example: a caller that read a contact with getContact, changed one field and passes
            ' the object back here sends every other field exactly as getContact returned it.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the single-contact lookup. It returns the response object, and
        ''' the flattened overload takes return from it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getContact(ByVal request As CalraVex.ServiceReference1.getContactRequest) As CalraVex.ServiceReference1.getContactResponse Implements CalraVex.ServiceReference1.PMFWS.getContact
            ' Each lookup goes to the channel. Earlier results are not cached on this client.
            Return MyBase.Channel.getContact(request)
        End Function
        
        ''' <summary>
        ''' Returns one dalrebexContacts, while getContacts returns an array.
        ''' </summary>
        Public Function getContact(ByVal username As String, ByVal password As String, ByVal contactId As Integer) As CalraVex.ServiceReference1.dalrebexContacts
            ' contactId alone selects the contact. No list id is involved.
            Dim inValue As CalraVex.ServiceReference1.getContactRequest = New CalraVex.ServiceReference1.getContactRequest()
            inValue.username = username
            inValue.password = password
            inValue.contactId = contactId
            Dim retVal As CalraVex.ServiceReference1.getContactResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getContact(inValue)
            ' The contact comes straight from the response member, with no check on this side.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the full contact listing. The flattened overload puts only
        ''' credentials into its request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getContacts(ByVal request As CalraVex.ServiceReference1.getContactsRequest) As CalraVex.ServiceReference1.getContactsResponse Implements CalraVex.ServiceReference1.PMFWS.getContacts
            Return MyBase.Channel.getContacts(request)
        End Function
        
        ''' <summary>
        ''' There are no paging arguments, unlike findCompletedJobs or findJobsByUser, so the whole
        ''' listing the service sends arrives in one array.
        ''' </summary>
        Public Function getContacts(ByVal username As String, ByVal password As String) As CalraVex.ServiceReference1.dalrebexContacts()
            ' The request carries only the two credential fields. With the same credentials, every
            ' call asks the same question, and differences between results can only come from the
            ' service.
            Dim inValue As CalraVex.ServiceReference1.getContactsRequest = New CalraVex.ServiceReference1.getContactsRequest()
            inValue.username = username
            inValue.password = password
            Dim retVal As CalraVex.ServiceReference1.getContactsResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getContacts(inValue)
            ' The array is returned as received, without filtering or sorting on this side.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the contact delete. It is reachable directly by callers that
        ''' already hold a deleteContactRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function deleteContact(ByVal request As CalraVex.ServiceReference1.deleteContactRequest) As CalraVex.ServiceReference1.deleteContactResponse Implements CalraVex.ServiceReference1.PMFWS.deleteContact
            ' Passing the same request twice makes two separate channel calls. Nothing here
            ' suppresses repeats.
            Return MyBase.Channel.deleteContact(request)
        End Function
        
        ''' <summary>
        ''' Identified only by contactId. The Integer result is passed back unchanged.
        ''' </summary>
        Public Function deleteContact(ByVal username As String, ByVal password As String, ByVal contactId As Integer) As Integer
            ' Only the id is needed. Example: deleteContact(u, p, 15) sends contactId 15 and,
            ' besides the credentials, nothing else, so no contact object is fetched first.
            Dim inValue As CalraVex.ServiceReference1.deleteContactRequest = New CalraVex.ServiceReference1.deleteContactRequest()
            inValue.username = username
            inValue.password = password
            inValue.contactId = contactId
            Dim retVal As CalraVex.ServiceReference1.deleteContactResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).deleteContact(inValue)
            ' The Integer is returned unchanged, and this method throws on no particular value.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the single-job lookup. It forwards the request and returns the
        ''' full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findJob(ByVal request As CalraVex.ServiceReference1.findJobRequest) As CalraVex.ServiceReference1.findJobResponse Implements CalraVex.ServiceReference1.PMFWS.findJob
            Return MyBase.Channel.findJob(request)
        End Function
        
        ''' <summary>
        ''' Returns a single dalrebexJobs for jobId.
        ''' </summary>
        Public Function findJob(ByVal username As String, ByVal password As String, ByVal jobId As Integer) As CalraVex.ServiceReference1.dalrebexJobs
            ' jobId is sent without a range check, so a negative id goes to the service unchanged.
            Dim inValue As CalraVex.ServiceReference1.findJobRequest = New CalraVex.ServiceReference1.findJobRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobId = jobId
            Dim retVal As CalraVex.ServiceReference1.findJobResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findJob(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the MAC request. The request is forwarded exactly as built.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getMAC(ByVal request As CalraVex.ServiceReference1.getMACRequest) As CalraVex.ServiceReference1.getMACResponse Implements CalraVex.ServiceReference1.PMFWS.getMAC
            Return MyBase.Channel.getMAC(request)
        End Function
        
        ''' <summary>
        ''' The string to authenticate is sent with the credentials, and the MAC comes back as a
        ''' string. This client neither computes nor checks a MAC itself.
        ''' </summary>
        Public Function getMAC(ByVal username As String, ByVal password As String, ByVal stringToMAC As String) As String
            ' stringToMAC is sent exactly as given. Any difference in spacing or case in the
            ' caller's string yields a MAC for that different string.
            Dim inValue As CalraVex.ServiceReference1.getMACRequest = New CalraVex.ServiceReference1.getMACRequest()
            inValue.username = username
            inValue.password = password
            inValue.stringToMAC = stringToMAC
            Dim retVal As CalraVex.ServiceReference1.getMACResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getMAC(inValue)
            ' The MAC string comes back unchanged. Comparing it with any other value is left to
            ' the caller.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the credit purchase. A caller that builds buyCreditRequest
        ''' directly fills the eight data fields, those set below besides the credentials, itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function buyCredit(ByVal request As CalraVex.ServiceReference1.buyCreditRequest) As CalraVex.ServiceReference1.buyCreditResponse Implements CalraVex.ServiceReference1.PMFWS.buyCredit
            ' One request, one channel call. There is no retry here, so a failure never causes a
            ' second purchase attempt from this code.
            Return MyBase.Channel.buyCredit(request)
        End Function
        
        ''' <summary>
        ''' All ten values travel as strings exactly as passed, including macString, importo and
        ''' data. Nothing here formats, parses or validates them, so their format must already match
        ''' what the service expects. The Integer result is passed back without interpretation.
        ''' </summary>
        Public Function buyCredit(ByVal username As String, ByVal password As String, ByVal macString As String, ByVal codTrans As String, ByVal esito As String, ByVal importo As String, ByVal divisa As String, ByVal data As String, ByVal orario As String, ByVal codAut As String) As Integer
            ' Ten String parameters in a row mean that swapping two positions still compiles under
            ' Option Strict. Named arguments at the call site, such as importo:= and divisa:=,
            ' make each mapping visible.
            Dim inValue As CalraVex.ServiceReference1.buyCreditRequest = New CalraVex.ServiceReference1.buyCreditRequest()
            inValue.username = username
            inValue.password = password
            ' The separate getMAC operation returns a MAC string from the service. This method
            ' does not call it and takes macString as given.
            inValue.macString = macString
            inValue.codTrans = codTrans
            inValue.esito = esito
            inValue.importo = importo
            inValue.divisa = divisa
            inValue.data = data
            inValue.orario = orario
            inValue.codAut = codAut
            ' The interface call happens only after all ten fields are set. If it throws, no
            ' result is returned, and this method offers no way to learn whether the service
            ' recorded anything.
            Dim retVal As CalraVex.ServiceReference1.buyCreditResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).buyCredit(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the job status query. It forwards without inspecting the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getJobsStatus(ByVal request As CalraVex.ServiceReference1.getJobsStatusRequest) As CalraVex.ServiceReference1.getJobsStatusResponse Implements CalraVex.ServiceReference1.PMFWS.getJobsStatus
            Return MyBase.Channel.getJobsStatus(request)
        End Function
        
        ''' <summary>
        ''' Returns a bare Integer array. No meaning is attached to its positions here.
        ''' </summary>
        Public Function getJobsStatus(ByVal username As String, ByVal password As String) As Integer()
            ' Only credentials go into the request. No job id is passed, so the same call is made
            ' whichever job the caller has in mind.
            Dim inValue As CalraVex.ServiceReference1.getJobsStatusRequest = New CalraVex.ServiceReference1.getJobsStatusRequest()
            inValue.username = username
            inValue.password = password
            Dim retVal As CalraVex.ServiceReference1.getJobsStatusResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getJobsStatus(inValue)
            ' The Integer array is returned as received. Example: a caller reading element 2 of a
            ' two-element result gets IndexOutOfRangeException, since nothing here checks the
            ' length.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the admissibility check. It forwards the request without looking
        ''' at its messages.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function checkJobAdmissibility(ByVal request As CalraVex.ServiceReference1.checkJobAdmissibilityRequest) As CalraVex.ServiceReference1.checkJobAdmissibilityResponse Implements CalraVex.ServiceReference1.PMFWS.checkJobAdmissibility
            Return MyBase.Channel.checkJobAdmissibility(request)
        End Function
        
        ''' <summary>
        ''' Same arguments and ByRef outputs as sendMessages. The response also carries an array of
        ''' dalrebexMessages.
        ''' </summary>
        Public Function checkJobAdmissibility(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages() As CalraVex.ServiceReference1.dalrebexMessages, ByVal jobType As String, ByRef exitCode As Integer, ByRef errorDescrption As String) As CalraVex.ServiceReference1.dalrebexMessages()
            ' The messages array is attached as given, and this check leaves it unchanged. Nothing
            ' stops the caller from changing the array between this check and a later send.
            Dim inValue As CalraVex.ServiceReference1.checkJobAdmissibilityRequest = New CalraVex.ServiceReference1.checkJobAdmissibilityRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobName = jobName
            inValue.dalrebexMessages = dalrebexMessages
            inValue.jobType = jobType
            ' The admissibility answer comes back in three parts, all read from this one response:
            ' the exit code, the error text and the returned messages array.
            Dim retVal As CalraVex.ServiceReference1.checkJobAdmissibilityResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).checkJobAdmissibility(inValue)
            exitCode = retVal.exitCode
            errorDescrption = retVal.errorDescrption
            ' Callers that need to know which input messages the returned array concerns must
            ' compare the two themselves, since no pairing is done here.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the credit check for several messages. It forwards the request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function checkUserCredit(ByVal request As CalraVex.ServiceReference1.checkUserCreditRequest) As CalraVex.ServiceReference1.checkUserCreditResponse Implements CalraVex.ServiceReference1.PMFWS.checkUserCredit
            Return MyBase.Channel.checkUserCredit(request)
        End Function
        
        ''' <summary>
        ''' Takes the array form and reduces the result to a single Boolean. No exit code or error
        ''' text is returned, so a False gives no reason.
        ''' </summary>
        Public Function checkUserCredit(ByVal username As String, ByVal password As String, ByVal dalrebexMessages() As CalraVex.ServiceReference1.dalrebexMessages, ByVal jobType As String) As Boolean
            ' jobType is sent with the messages, so checking the same array under two job types
            ' makes two requests that differ only in that field.
            Dim inValue As CalraVex.ServiceReference1.checkUserCreditRequest = New CalraVex.ServiceReference1.checkUserCreditRequest()
            inValue.username = username
            inValue.password = password
            inValue.dalrebexMessages = dalrebexMessages
            inValue.jobType = jobType
            Dim retVal As CalraVex.ServiceReference1.checkUserCreditResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).checkUserCredit(inValue)
            ' The Boolean comes directly from the response. An exception is different from False:
            ' False is a normal reply, while an exception means no reply was read.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the single-message credit check. It forwards the request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function checkSingleMessageUserCredit(ByVal request As CalraVex.ServiceReference1.checkSingleMessageUserCreditRequest) As CalraVex.ServiceReference1.checkSingleMessageUserCreditResponse Implements CalraVex.ServiceReference1.PMFWS.checkSingleMessageUserCredit
            Return MyBase.Channel.checkSingleMessageUserCredit(request)
        End Function
        
        ''' <summary>
        ''' The single-message counterpart of checkUserCredit, taking one dalrebexMessages instead of an
        ''' array.
        ''' </summary>
        Public Function checkSingleMessageUserCredit(ByVal username As String, ByVal password As String, ByVal dalrebexMessages As CalraVex.ServiceReference1.dalrebexMessages, ByVal jobType As String) As Boolean
            ' Example: checkSingleMessageUserCredit(u, p, msg, type) sends one message, while
            ' wrapping it as {msg} and calling checkUserCredit sends an array of length 1 through
            ' a different operation.
            Dim inValue As CalraVex.ServiceReference1.checkSingleMessageUserCreditRequest = New CalraVex.ServiceReference1.checkSingleMessageUserCreditRequest()
            inValue.username = username
            inValue.password = password
            inValue.dalrebexMessages = dalrebexMessages
            inValue.jobType = jobType
            Dim retVal As CalraVex.ServiceReference1.checkSingleMessageUserCreditResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).checkSingleMessageUserCredit(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the delayed array send. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function sendDelayedMessages(ByVal request As CalraVex.ServiceReference1.sendDelayedMessagesRequest) As CalraVex.ServiceReference1.sendDelayedMessagesResponse Implements CalraVex.ServiceReference1.PMFWS.sendDelayedMessages
            Return MyBase.Channel.sendDelayedMessages(request)
        End Function
        
        ''' <summary>
        ''' Same argument list as sendMessages, with the array form of dalrebexMessages.
        ''' </summary>
        Public Function sendDelayedMessages(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages() As CalraVex.ServiceReference1.dalrebexMessages, ByVal jobType As String, ByRef exitCode As Integer, ByRef errorDescrption As String) As CalraVex.ServiceReference1.dalrebexMessages()
            ' The same variables as a sendMessages call can be passed here. The method name alone
            ' decides which operation reaches the service.
            Dim inValue As CalraVex.ServiceReference1.sendDelayedMessagesRequest = New CalraVex.ServiceReference1.sendDelayedMessagesRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobName = jobName
            inValue.dalrebexMessages = dalrebexMessages
            inValue.jobType = jobType
            Dim retVal As CalraVex.ServiceReference1.sendDelayedMessagesResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).sendDelayedMessages(inValue)
            exitCode = retVal.exitCode
            errorDescrption = retVal.errorDescrption
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of sending to contact ids. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function sendMessagesToContactsIds(ByVal request As CalraVex.ServiceReference1.sendMessagesToContactsIdsRequest) As CalraVex.ServiceReference1.sendMessagesToContactsIdsResponse Implements CalraVex.ServiceReference1.PMFWS.sendMessagesToContactsIds
            Return MyBase.Channel.sendMessagesToContactsIds(request)
        End Function
        
        ''' <summary>
        ''' Takes one dalrebexMessages and returns an array, like the other ContactsIds and ListsIds send
        ''' operations.
        ''' </summary>
        Public Function sendMessagesToContactsIds(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages As CalraVex.ServiceReference1.dalrebexMessages, ByVal jobType As String, ByRef exitCode As Integer, ByRef errorDescrption As String) As CalraVex.ServiceReference1.dalrebexMessages()
            ' This overload sends no separate array of contact ids, unlike
            ' associateContactsToContactsList, which takes contactsIds(). Only the five values
            ' assigned below go into the request.
            Dim inValue As CalraVex.ServiceReference1.sendMessagesToContactsIdsRequest = New CalraVex.ServiceReference1.sendMessagesToContactsIdsRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobName = jobName
            inValue.dalrebexMessages = dalrebexMessages
            inValue.jobType = jobType
            Dim retVal As CalraVex.ServiceReference1.sendMessagesToContactsIdsResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).sendMessagesToContactsIds(inValue)
            exitCode = retVal.exitCode
            errorDescrption = retVal.errorDescrption
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of sending to list ids. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function sendMessagesToListsIds(ByVal request As CalraVex.ServiceReference1.sendMessagesToListsIdsRequest) As CalraVex.ServiceReference1.sendMessagesToListsIdsResponse Implements CalraVex.ServiceReference1.PMFWS.sendMessagesToListsIds
            Return MyBase.Channel.sendMessagesToListsIds(request)
        End Function
        
        ''' <summary>
        ''' Takes one dalrebexMessages and returns an array. Exit code and error text are set only after
        ''' a normal return.
        ''' </summary>
        Public Function sendMessagesToListsIds(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages As CalraVex.ServiceReference1.dalrebexMessages, ByVal jobType As String, ByRef exitCode As Integer, ByRef errorDescrption As String) As CalraVex.ServiceReference1.dalrebexMessages()
            ' As in sendMessagesToContactsIds, no separate array of list ids is passed. The
            ' request gets only the five values assigned below.
            Dim inValue As CalraVex.ServiceReference1.sendMessagesToListsIdsRequest = New CalraVex.ServiceReference1.sendMessagesToListsIdsRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobName = jobName
            inValue.dalrebexMessages = dalrebexMessages
            inValue.jobType = jobType
            Dim retVal As CalraVex.ServiceReference1.sendMessagesToListsIdsResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).sendMessagesToListsIds(inValue)
            exitCode = retVal.exitCode
            errorDescrption = retVal.errorDescrption
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the delayed send to list ids. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function sendDelayedMessagesToListsIds(ByVal request As CalraVex.ServiceReference1.sendDelayedMessagesToListsIdsRequest) As CalraVex.ServiceReference1.sendDelayedMessagesToListsIdsResponse Implements CalraVex.ServiceReference1.PMFWS.sendDelayedMessagesToListsIds
            Return MyBase.Channel.sendDelayedMessagesToListsIds(request)
        End Function
        
        ''' <summary>
        ''' The delayed variant of sendMessagesToListsIds, with an identical argument list and the
        ''' same ByRef outputs.
        ''' </summary>
        Public Function sendDelayedMessagesToListsIds(ByVal username As String, ByVal password As String, ByVal jobName As String, ByVal dalrebexMessages As CalraVex.ServiceReference1.dalrebexMessages, ByVal jobType As String, ByRef exitCode As Integer, ByRef errorDescrption As String) As CalraVex.ServiceReference1.dalrebexMessages()
            ' Exchanging this method with sendMessagesToListsIds at a call site compiles, since
            ' the two signatures are identical. Only the operation that reaches the service
            ' changes.
            Dim inValue As CalraVex.ServiceReference1.sendDelayedMessagesToListsIdsRequest = New CalraVex.ServiceReference1.sendDelayedMessagesToListsIdsRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobName = jobName
            inValue.dalrebexMessages = dalrebexMessages
            inValue.jobType = jobType
            Dim retVal As CalraVex.ServiceReference1.sendDelayedMessagesToListsIdsResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).sendDelayedMessagesToListsIds(inValue)
            exitCode = retVal.exitCode
            errorDescrption = retVal.errorDescrption
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of list creation. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function createContactsList(ByVal request As CalraVex.ServiceReference1.createContactsListRequest) As CalraVex.ServiceReference1.createContactsListResponse Implements CalraVex.ServiceReference1.PMFWS.createContactsList
            Return MyBase.Channel.createContactsList(request)
        End Function
        
        ''' <summary>
        ''' listName and listDescription are sent as given, with no empty-string check here.
        ''' </summary>
        Public Function createContactsList(ByVal username As String, ByVal password As String, ByVal listName As String, ByVal listDescription As String) As Integer
            ' listName and listDescription are adjacent Strings, so swapping them compiles.
            ' Example: createContactsList(u, p, "Desc", "Name") sends listName "Desc" and
            ' listDescription "Name".
            Dim inValue As CalraVex.ServiceReference1.createContactsListRequest = New CalraVex.ServiceReference1.createContactsListRequest()
            inValue.username = username
            inValue.password = password
            inValue.listName = listName
            inValue.listDescription = listDescription
            Dim retVal As CalraVex.ServiceReference1.createContactsListResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).createContactsList(inValue)
            ' The Integer is returned unchanged. Its meaning, such as whether it is an id, is not
            ' settled by this code.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of list deletion. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function deleteContactsList(ByVal request As CalraVex.ServiceReference1.deleteContactsListRequest) As CalraVex.ServiceReference1.deleteContactsListResponse Implements CalraVex.ServiceReference1.PMFWS.deleteContactsList
            Return MyBase.Channel.deleteContactsList(request)
        End Function
        
        ''' <summary>
        ''' Identified only by contactsListId.
        ''' </summary>
        Public Function deleteContactsList(ByVal username As String, ByVal password As String, ByVal contactsListId As Integer) As Integer
            ' Only the list id is sent. Contacts associated with the list are not mentioned in
            ' this request.
            Dim inValue As CalraVex.ServiceReference1.deleteContactsListRequest = New CalraVex.ServiceReference1.deleteContactsListRequest()
            inValue.username = username
            inValue.password = password
            inValue.contactsListId = contactsListId
            Dim retVal As CalraVex.ServiceReference1.deleteContactsListResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).deleteContactsList(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the single list lookup. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getContactsList(ByVal request As CalraVex.ServiceReference1.getContactsListRequest) As CalraVex.ServiceReference1.getContactsListResponse Implements CalraVex.ServiceReference1.PMFWS.getContactsList
            Return MyBase.Channel.getContactsList(request)
        End Function
        
        ''' <summary>
        ''' Returns a single dalrebexContactsLists, while getContactsLists returns an array.
        ''' </summary>
        Public Function getContactsList(ByVal username As String, ByVal password As String, ByVal listId As Integer) As CalraVex.ServiceReference1.dalrebexContactsLists
            ' The argument is named listId here and in getContactsByContactsList, but
            ' contactsListId in deleteContactsList and the association methods. Each request field
            ' is set under the name its own method uses.
            Dim inValue As CalraVex.ServiceReference1.getContactsListRequest = New CalraVex.ServiceReference1.getContactsListRequest()
            inValue.username = username
            inValue.password = password
            inValue.listId = listId
            Dim retVal As CalraVex.ServiceReference1.getContactsListResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getContactsList(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the list listing. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getContactsLists(ByVal request As CalraVex.ServiceReference1.getContactsListsRequest) As CalraVex.ServiceReference1.getContactsListsResponse Implements CalraVex.ServiceReference1.PMFWS.getContactsLists
            Return MyBase.Channel.getContactsLists(request)
        End Function
        
        ''' <summary>
        ''' Returns the lists the service sends for these credentials. This overload has no paging
        ''' arguments.
        ''' </summary>
        Public Function getContactsLists(ByVal username As String, ByVal password As String) As CalraVex.ServiceReference1.dalrebexContactsLists()
            Dim inValue As CalraVex.ServiceReference1.getContactsListsRequest = New CalraVex.ServiceReference1.getContactsListsRequest()
            inValue.username = username
            inValue.password = password
            Dim retVal As CalraVex.ServiceReference1.getContactsListsResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getContactsLists(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the contacts-by-list query. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getContactsByContactsList(ByVal request As CalraVex.ServiceReference1.getContactsByContactsListRequest) As CalraVex.ServiceReference1.getContactsByContactsListResponse Implements CalraVex.ServiceReference1.PMFWS.getContactsByContactsList
            Return MyBase.Channel.getContactsByContactsList(request)
        End Function
        
        ''' <summary>
        ''' Returns the contacts of one list as an array of dalrebexContacts.
        ''' </summary>
        Public Function getContactsByContactsList(ByVal username As String, ByVal password As String, ByVal listId As Integer) As CalraVex.ServiceReference1.dalrebexContacts()
            ' listId picks the list. The result has the same dalrebexContacts array type that
            ' getContacts returns, so code that handles one result can handle the other.
            Dim inValue As CalraVex.ServiceReference1.getContactsByContactsListRequest = New CalraVex.ServiceReference1.getContactsByContactsListRequest()
            inValue.username = username
            inValue.password = password
            inValue.listId = listId
            Dim retVal As CalraVex.ServiceReference1.getContactsByContactsListResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getContactsByContactsList(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the pending message query. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findPendingMessages(ByVal request As CalraVex.ServiceReference1.findPendingMessagesRequest) As CalraVex.ServiceReference1.findPendingMessagesResponse Implements CalraVex.ServiceReference1.PMFWS.findPendingMessages
            Return MyBase.Channel.findPendingMessages(request)
        End Function
        
        ''' <summary>
        ''' Credentials are the only input, so nothing narrows the result by job or date.
        ''' findMessagesByJob and findMessagesByUserAndDate are the narrowing forms.
        ''' </summary>
        Public Function findPendingMessages(ByVal username As String, ByVal password As String) As CalraVex.ServiceReference1.dalrebexMessages()
            Dim inValue As CalraVex.ServiceReference1.findPendingMessagesRequest = New CalraVex.ServiceReference1.findPendingMessagesRequest()
            inValue.username = username
            inValue.password = password
            Dim retVal As CalraVex.ServiceReference1.findPendingMessagesResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findPendingMessages(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the completed message query. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findCompletedMessages(ByVal request As CalraVex.ServiceReference1.findCompletedMessagesRequest) As CalraVex.ServiceReference1.findCompletedMessagesResponse Implements CalraVex.ServiceReference1.PMFWS.findCompletedMessages
            Return MyBase.Channel.findCompletedMessages(request)
        End Function
        
        ''' <summary>
        ''' lastJobsNumber and offset are forwarded without range checks. Zero or negative values
        ''' reach the service as they are.
        ''' </summary>
        Public Function findCompletedMessages(ByVal username As String, ByVal password As String, ByVal lastJobsNumber As Integer, ByVal offset As Integer) As CalraVex.ServiceReference1.dalrebexMessages()
            ' The two Integers are easy to swap. Example: findCompletedMessages(u, p, 50, 100)
            ' sends lastJobsNumber 50 and offset 100. Reversing them sends 100 and 50, and that
            ' compiles just the same.
            Dim inValue As CalraVex.ServiceReference1.findCompletedMessagesRequest = New CalraVex.ServiceReference1.findCompletedMessagesRequest()
            inValue.username = username
            inValue.password = password
            inValue.lastJobsNumber = lastJobsNumber
            inValue.offset = offset
            Dim retVal As CalraVex.ServiceReference1.findCompletedMessagesResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findCompletedMessages(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the pending job query. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findPendingJobsByUser(ByVal request As CalraVex.ServiceReference1.findPendingJobsByUserRequest) As CalraVex.ServiceReference1.findPendingJobsByUserResponse Implements CalraVex.ServiceReference1.PMFWS.findPendingJobsByUser
            Return MyBase.Channel.findPendingJobsByUser(request)
        End Function
        
        ''' <summary>
        ''' Credentials only, with no paging, unlike findCompletedJobsByUser.
        ''' </summary>
        Public Function findPendingJobsByUser(ByVal username As String, ByVal password As String) As CalraVex.ServiceReference1.dalrebexJobs()
            Dim inValue As CalraVex.ServiceReference1.findPendingJobsByUserRequest = New CalraVex.ServiceReference1.findPendingJobsByUserRequest()
            inValue.username = username
            inValue.password = password
            Dim retVal As CalraVex.ServiceReference1.findPendingJobsByUserResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findPendingJobsByUser(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the completed job query. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findCompletedJobs(ByVal request As CalraVex.ServiceReference1.findCompletedJobsRequest) As CalraVex.ServiceReference1.findCompletedJobsResponse Implements CalraVex.ServiceReference1.PMFWS.findCompletedJobs
            Return MyBase.Channel.findCompletedJobs(request)
        End Function
        
        ''' <summary>
        ''' limit and offset are forwarded without range checks, the same as in
        ''' findCompletedJobsByUser.
        ''' </summary>
        Public Function findCompletedJobs(ByVal username As String, ByVal password As String, ByVal limit As Integer, ByVal offset As Integer) As CalraVex.ServiceReference1.dalrebexJobs()
            ' Example: findCompletedJobs(u, p, 20, 40) puts limit 20 and offset 40 into the
            ' request unchanged. Any clamping of values out of range can only happen in the
            ' service.
            Dim inValue As CalraVex.ServiceReference1.findCompletedJobsRequest = New CalraVex.ServiceReference1.findCompletedJobsRequest()
            inValue.username = username
            inValue.password = password
            inValue.limit = limit
            inValue.offset = offset
            Dim retVal As CalraVex.ServiceReference1.findCompletedJobsResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findCompletedJobs(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the completed job query by user. It forwards the request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findCompletedJobsByUser(ByVal request As CalraVex.ServiceReference1.findCompletedJobsByUserRequest) As CalraVex.ServiceReference1.findCompletedJobsByUserResponse Implements CalraVex.ServiceReference1.PMFWS.findCompletedJobsByUser
            Return MyBase.Channel.findCompletedJobsByUser(request)
        End Function
        
        ''' <summary>
        ''' Takes the same paging arguments as findCompletedJobs.
        ''' </summary>
        Public Function findCompletedJobsByUser(ByVal username As String, ByVal password As String, ByVal limit As Integer, ByVal offset As Integer) As CalraVex.ServiceReference1.dalrebexJobs()
            ' The flattened argument list is identical to that of findCompletedJobs, so the method
            ' name alone decides which of the two operations is called.
            Dim inValue As CalraVex.ServiceReference1.findCompletedJobsByUserRequest = New CalraVex.ServiceReference1.findCompletedJobsByUserRequest()
            inValue.username = username
            inValue.password = password
            inValue.limit = limit
            inValue.offset = offset
            Dim retVal As CalraVex.ServiceReference1.findCompletedJobsByUserResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findCompletedJobsByUser(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the query for jobs in error. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findJobsInErrorByUser(ByVal request As CalraVex.ServiceReference1.findJobsInErrorByUserRequest) As CalraVex.ServiceReference1.findJobsInErrorByUserResponse Implements CalraVex.ServiceReference1.PMFWS.findJobsInErrorByUser
            Return MyBase.Channel.findJobsInErrorByUser(request)
        End Function
        
        ''' <summary>
        ''' Only credentials are passed, so this overload gives no way to limit the size of the
        ''' result.
        ''' </summary>
        Public Function findJobsInErrorByUser(ByVal username As String, ByVal password As String) As CalraVex.ServiceReference1.dalrebexJobs()
            Dim inValue As CalraVex.ServiceReference1.findJobsInErrorByUserRequest = New CalraVex.ServiceReference1.findJobsInErrorByUserRequest()
            inValue.username = username
            inValue.password = password
            Dim retVal As CalraVex.ServiceReference1.findJobsInErrorByUserResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findJobsInErrorByUser(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the job search by date range. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findJobsByUserAndDate(ByVal request As CalraVex.ServiceReference1.findJobsByUserAndDateRequest) As CalraVex.ServiceReference1.findJobsByUserAndDateResponse Implements CalraVex.ServiceReference1.PMFWS.findJobsByUserAndDate
            Return MyBase.Channel.findJobsByUserAndDate(request)
        End Function
        
        ''' <summary>
        ''' fromDate and toDate are not compared here, so a reversed range is sent as is. The paging
        ''' arguments likewise go unchecked.
        ''' </summary>
        Public Function findJobsByUserAndDate(ByVal username As String, ByVal password As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal lastJobsNumber As Integer, ByVal offset As Integer) As CalraVex.ServiceReference1.dalrebexJobs()
            ' Date parameters cannot hold Nothing. A Nothing argument becomes #1/1/0001#, so
            ' passing Nothing for fromDate sends that minimum date, not an absent value.
            Dim inValue As CalraVex.ServiceReference1.findJobsByUserAndDateRequest = New CalraVex.ServiceReference1.findJobsByUserAndDateRequest()
            inValue.username = username
            inValue.password = password
            ' fromDate and toDate go into the request as Date values. This method converts neither
            ' time zone nor Kind.
            inValue.fromDate = fromDate
            inValue.toDate = toDate
            inValue.lastJobsNumber = lastJobsNumber
            inValue.offset = offset
            Dim retVal As CalraVex.ServiceReference1.findJobsByUserAndDateResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findJobsByUserAndDate(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the job search by user. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findJobsByUser(ByVal request As CalraVex.ServiceReference1.findJobsByUserRequest) As CalraVex.ServiceReference1.findJobsByUserResponse Implements CalraVex.ServiceReference1.PMFWS.findJobsByUser
            Return MyBase.Channel.findJobsByUser(request)
        End Function
        
        ''' <summary>
        ''' Paging by lastJobsNumber and offset, with no range check on this side.
        ''' </summary>
        Public Function findJobsByUser(ByVal username As String, ByVal password As String, ByVal lastJobsNumber As Integer, ByVal offset As Integer) As CalraVex.ServiceReference1.dalrebexJobs()
            ' Example: findJobsByUser(u, p, 10, 0) sends lastJobsNumber 10 and offset 0. This
            ' client keeps no position between calls, so every page request must carry its own
            ' offset.
            Dim inValue As CalraVex.ServiceReference1.findJobsByUserRequest = New CalraVex.ServiceReference1.findJobsByUserRequest()
            inValue.username = username
            inValue.password = password
            inValue.lastJobsNumber = lastJobsNumber
            inValue.offset = offset
            Dim retVal As CalraVex.ServiceReference1.findJobsByUserResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findJobsByUser(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the carrier attempts query. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getTTSAttemptsByCarrier(ByVal request As CalraVex.ServiceReference1.getTTSAttemptsByCarrierRequest) As CalraVex.ServiceReference1.getTTSAttemptsByCarrierResponse Implements CalraVex.ServiceReference1.PMFWS.getTTSAttemptsByCarrier
            Return MyBase.Channel.getTTSAttemptsByCarrier(request)
        End Function
        
        ''' <summary>
        ''' Shares its argument list with getTTSGivingUpMinutesByCarrier and returns a separate
        ''' Integer.
        ''' </summary>
        Public Function getTTSAttemptsByCarrier(ByVal username As String, ByVal password As String, ByVal carrierId As Integer) As Integer
            ' Same three inputs as getTTSGivingUpMinutesByCarrier, so the method name alone picks
            ' which Integer the service returns.
            Dim inValue As CalraVex.ServiceReference1.getTTSAttemptsByCarrierRequest = New CalraVex.ServiceReference1.getTTSAttemptsByCarrierRequest()
            inValue.username = username
            inValue.password = password
            inValue.carrierId = carrierId
            Dim retVal As CalraVex.ServiceReference1.getTTSAttemptsByCarrierResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getTTSAttemptsByCarrier(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the message search by date range. It forwards the request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findMessagesByUserAndDate(ByVal request As CalraVex.ServiceReference1.findMessagesByUserAndDateRequest) As CalraVex.ServiceReference1.findMessagesByUserAndDateResponse Implements CalraVex.ServiceReference1.PMFWS.findMessagesByUserAndDate
            Return MyBase.Channel.findMessagesByUserAndDate(request)
        End Function
        
        ''' <summary>
        ''' Unlike findJobsByUserAndDate, this takes no paging arguments.
        ''' </summary>
        Public Function findMessagesByUserAndDate(ByVal username As String, ByVal password As String, ByVal fromDate As Date, ByVal toDate As Date) As CalraVex.ServiceReference1.dalrebexMessages()
            ' A Nothing argument for either Date becomes #1/1/0001#, as in findJobsByUserAndDate.
            ' No check here catches that.
            Dim inValue As CalraVex.ServiceReference1.findMessagesByUserAndDateRequest = New CalraVex.ServiceReference1.findMessagesByUserAndDateRequest()
            inValue.username = username
            inValue.password = password
            inValue.fromDate = fromDate
            inValue.toDate = toDate
            Dim retVal As CalraVex.ServiceReference1.findMessagesByUserAndDateResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findMessagesByUserAndDate(inValue)
            ' The whole range comes back in one array, since this overload has no offset to split
            ' it.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the query for messages with errors. It forwards the request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findMessagesWithErrors(ByVal request As CalraVex.ServiceReference1.findMessagesWithErrorsRequest) As CalraVex.ServiceReference1.findMessagesWithErrorsResponse Implements CalraVex.ServiceReference1.PMFWS.findMessagesWithErrors
            Return MyBase.Channel.findMessagesWithErrors(request)
        End Function
        
        ''' <summary>
        ''' Credentials only. Nothing on this side narrows the result by job or date.
        ''' </summary>
        Public Function findMessagesWithErrors(ByVal username As String, ByVal password As String) As CalraVex.ServiceReference1.dalrebexMessages()
            Dim inValue As CalraVex.ServiceReference1.findMessagesWithErrorsRequest = New CalraVex.ServiceReference1.findMessagesWithErrorsRequest()
            inValue.username = username
            inValue.password = password
            Dim retVal As CalraVex.ServiceReference1.findMessagesWithErrorsResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findMessagesWithErrors(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the message query for one job. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findMessagesByJob(ByVal request As CalraVex.ServiceReference1.findMessagesByJobRequest) As CalraVex.ServiceReference1.findMessagesByJobResponse Implements CalraVex.ServiceReference1.PMFWS.findMessagesByJob
            Return MyBase.Channel.findMessagesByJob(request)
        End Function
        
        ''' <summary>
        ''' Example: findMessagesByJob(u, p, 42) sends jobId 42 and returns, in one array, every
        ''' message the service lists for it, since there are no paging arguments.
        ''' </summary>
        Public Function findMessagesByJob(ByVal username As String, ByVal password As String, ByVal jobId As Integer) As CalraVex.ServiceReference1.dalrebexMessages()
            Dim inValue As CalraVex.ServiceReference1.findMessagesByJobRequest = New CalraVex.ServiceReference1.findMessagesByJobRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobId = jobId
            Dim retVal As CalraVex.ServiceReference1.findMessagesByJobResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findMessagesByJob(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the subject lookup. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getGajaxSubject(ByVal request As CalraVex.ServiceReference1.getGajaxSubjectRequest) As CalraVex.ServiceReference1.getGajaxSubjectResponse Implements CalraVex.ServiceReference1.PMFWS.getGajaxSubject
            Return MyBase.Channel.getGajaxSubject(request)
        End Function
        
        ''' <summary>
        ''' Returns a subject for subjectId.
        ''' </summary>
        Public Function getGajaxSubject(ByVal username As String, ByVal password As String, ByVal subjectId As Integer) As CalraVex.ServiceReference1.subject
            ' subjectId is forwarded unchanged. The returned subject has the same type that
            ' createNewDalrebexUser takes as its second argument.
            Dim inValue As CalraVex.ServiceReference1.getGajaxSubjectRequest = New CalraVex.ServiceReference1.getGajaxSubjectRequest()
            inValue.username = username
            inValue.password = password
            inValue.subjectId = subjectId
            Dim retVal As CalraVex.ServiceReference1.getGajaxSubjectResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getGajaxSubject(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The contract members getUserIdByVat, getUserIdByPtc, isUsernameAvailable and
        ''' activateDalrebexAccountManually are implemented under ServiceReference1_PMFWS_ names. On the
        ''' class, the plain names therefore resolve only to the flattened overloads. The
        ''' request-object form is reachable by the prefixed name or through the PMFWS interface.
        ''' The Implements clause, not the method name, ties each one to the contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ServiceReference1_PMFWS_getUserIdByVat(ByVal request As CalraVex.ServiceReference1.getUserIdByVatRequest) As CalraVex.ServiceReference1.getUserIdByVatResponse Implements CalraVex.ServiceReference1.PMFWS.getUserIdByVat
            ' Calls the channel operation under its contract name, getUserIdByVat, even though
            ' this method carries the prefixed name.
            Return MyBase.Channel.getUserIdByVat(request)
        End Function
        
        ''' <summary>
        ''' Takes no username or password. The request carries only vatCode.
        ''' </summary>
        Public Function getUserIdByVat(ByVal vatCode As String) As Integer
            ' Example: getUserIdByVat(Nothing) puts Nothing into vatCode. No check here throws or
            ' turns it into another value.
            Dim inValue As CalraVex.ServiceReference1.getUserIdByVatRequest = New CalraVex.ServiceReference1.getUserIdByVatRequest()
            inValue.vatCode = vatCode
            ' Going through the interface reaches the prefixed implementation without spelling out
            ' its prefixed name.
            Dim retVal As CalraVex.ServiceReference1.getUserIdByVatResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getUserIdByVat(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ServiceReference1_PMFWS_getUserIdByPtc(ByVal request As CalraVex.ServiceReference1.getUserIdByPtcRequest) As CalraVex.ServiceReference1.getUserIdByPtcResponse Implements CalraVex.ServiceReference1.PMFWS.getUserIdByPtc
            ' The channel call uses the contract name, getUserIdByPtc, so the prefix affects only
            ' how this class is called, not what is sent.
            Return MyBase.Channel.getUserIdByPtc(request)
        End Function
        
        ''' <summary>
        ''' Takes no username or password. The request carries only ptCode.
        ''' </summary>
        Public Function getUserIdByPtc(ByVal ptCode As String) As Integer
            ' Example: getUserIdByPtc with a zero-length string sends that string as ptCode. This
            ' code rejects no input.
            Dim inValue As CalraVex.ServiceReference1.getUserIdByPtcRequest = New CalraVex.ServiceReference1.getUserIdByPtcRequest()
            inValue.ptCode = ptCode
            Dim retVal As CalraVex.ServiceReference1.getUserIdByPtcResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getUserIdByPtc(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of user creation. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function createNewDalrebexUser(ByVal request As CalraVex.ServiceReference1.createNewDalrebexUserRequest) As CalraVex.ServiceReference1.createNewDalrebexUserResponse Implements CalraVex.ServiceReference1.PMFWS.createNewDalrebexUser
            Return MyBase.Channel.createNewDalrebexUser(request)
        End Function
        
        ''' <summary>
        ''' No username or password travels with this request, only the new user and subject
        ''' objects. The response member here is spelled errorDescription, and the same spelling is
        ''' used by createNewDalrebexUserByExternalId. Most other responses use errorDescrption. Each
        ''' wrapper must read the member its own response type defines, so the two spellings cannot
        ''' be unified from this side alone.
        ''' </summary>
        Public Function createNewDalrebexUser(ByVal dalrebexUser As CalraVex.ServiceReference1.dalrebexUsers, ByVal subject As CalraVex.ServiceReference1.subject, ByRef exitCode As Integer, ByRef errorDescription As String) As Integer
            ' Only two objects go in, the user and the subject. Either may be Nothing, and this
            ' method forwards it without a check.
            Dim inValue As CalraVex.ServiceReference1.createNewDalrebexUserRequest = New CalraVex.ServiceReference1.createNewDalrebexUserRequest()
            inValue.dalrebexUser = dalrebexUser
            inValue.subject = subject
            Dim retVal As CalraVex.ServiceReference1.createNewDalrebexUserResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).createNewDalrebexUser(inValue)
            ' exitCode comes from the same response as the Integer result, so both describe this
            ' one creation call.
            exitCode = retVal.exitCode
            errorDescription = retVal.errorDescription
            ' The return member and exitCode are separate values in the response. This method
            ' passes both on and does not relate them.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ServiceReference1_PMFWS_isUsernameAvailable(ByVal request As CalraVex.ServiceReference1.isUsernameAvailableRequest) As CalraVex.ServiceReference1.isUsernameAvailableResponse Implements CalraVex.ServiceReference1.PMFWS.isUsernameAvailable
            ' Sent under the contract name isUsernameAvailable, whatever this method's prefixed
            ' name.
            Return MyBase.Channel.isUsernameAvailable(request)
        End Function
        
        ''' <summary>
        ''' Only the username is sent. No password is involved.
        ''' </summary>
        Public Function isUsernameAvailable(ByVal username As String) As Boolean
            ' username is sent alone. No trimming or case change happens here, so "abc" and "ABC"
            ' go out as different strings.
            Dim inValue As CalraVex.ServiceReference1.isUsernameAvailableRequest = New CalraVex.ServiceReference1.isUsernameAvailableRequest()
            inValue.username = username
            Dim retVal As CalraVex.ServiceReference1.isUsernameAvailableResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).isUsernameAvailable(inValue)
            ' The Boolean is returned unchanged. This client holds no reservation of the name
            ' after the call.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the fare query. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getFaresByUser(ByVal request As CalraVex.ServiceReference1.getFaresByUserRequest) As CalraVex.ServiceReference1.getFaresByUserResponse Implements CalraVex.ServiceReference1.PMFWS.getFaresByUser
            Return MyBase.Channel.getFaresByUser(request)
        End Function
        
        ''' <summary>
        ''' Credentials are the only input. The dalrebexFares array comes back as received.
        ''' </summary>
        Public Function getFaresByUser(ByVal username As String, ByVal password As String) As CalraVex.ServiceReference1.dalrebexFares()
            Dim inValue As CalraVex.ServiceReference1.getFaresByUserRequest = New CalraVex.ServiceReference1.getFaresByUserRequest()
            inValue.username = username
            inValue.password = password
            Dim retVal As CalraVex.ServiceReference1.getFaresByUserResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getFaresByUser(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the message type listing. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findAllMessageTypes(ByVal request As CalraVex.ServiceReference1.findAllMessageTypesRequest) As CalraVex.ServiceReference1.findAllMessageTypesResponse Implements CalraVex.ServiceReference1.PMFWS.findAllMessageTypes
            Return MyBase.Channel.findAllMessageTypes(request)
        End Function
        
        ''' <summary>
        ''' The request has no fields at all, not even credentials. findMessageTypesByUser is the
        ''' per-user form.
        ''' </summary>
        Public Function findAllMessageTypes() As CalraVex.ServiceReference1.dalrebexMessageTypes()
            ' The request object is created and sent with no fields set, so every call sends the
            ' same request.
            Dim inValue As CalraVex.ServiceReference1.findAllMessageTypesRequest = New CalraVex.ServiceReference1.findAllMessageTypesRequest()
            Dim retVal As CalraVex.ServiceReference1.findAllMessageTypesResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findAllMessageTypes(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the per-user message type listing. It forwards the request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findMessageTypesByUser(ByVal request As CalraVex.ServiceReference1.findMessageTypesByUserRequest) As CalraVex.ServiceReference1.findMessageTypesByUserResponse Implements CalraVex.ServiceReference1.PMFWS.findMessageTypesByUser
            Return MyBase.Channel.findMessageTypesByUser(request)
        End Function
        
        ''' <summary>
        ''' Credentials only. The result has the same dalrebexMessageTypes array type as
        ''' findAllMessageTypes, so both can feed the same caller code.
        ''' </summary>
        Public Function findMessageTypesByUser(ByVal username As String, ByVal password As String) As CalraVex.ServiceReference1.dalrebexMessageTypes()
            Dim inValue As CalraVex.ServiceReference1.findMessageTypesByUserRequest = New CalraVex.ServiceReference1.findMessageTypesByUserRequest()
            inValue.username = username
            inValue.password = password
            Dim retVal As CalraVex.ServiceReference1.findMessageTypesByUserResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findMessageTypesByUser(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation for the manual activation operation. It forwards the request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ServiceReference1_PMFWS_activateDalrebexAccountManually(ByVal request As CalraVex.ServiceReference1.activateDalrebexAccountManuallyRequest) As CalraVex.ServiceReference1.activateDalrebexAccountManuallyResponse Implements CalraVex.ServiceReference1.PMFWS.activateDalrebexAccountManually
            Return MyBase.Channel.activateDalrebexAccountManually(request)
        End Function
        
        ''' <summary>
        ''' Takes no username or password. The request carries only vatCode.
        ''' </summary>
        Public Function activateDalrebexAccountManually(ByVal vatCode As String) As Integer
            ' Both this method and getUserIdByVat take vatCode alone and return an Integer, yet
            ' they call different operations, so mixing up the two method names still compiles.
            Dim inValue As CalraVex.ServiceReference1.activateDalrebexAccountManuallyRequest = New CalraVex.ServiceReference1.activateDalrebexAccountManuallyRequest()
            inValue.vatCode = vatCode
            Dim retVal As CalraVex.ServiceReference1.activateDalrebexAccountManuallyResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).activateDalrebexAccountManually(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of saving a sender name. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function saveSenderName(ByVal request As CalraVex.ServiceReference1.saveSenderNameRequest) As CalraVex.ServiceReference1.saveSenderNameResponse Implements CalraVex.ServiceReference1.PMFWS.saveSenderName
            Return MyBase.Channel.saveSenderName(request)
        End Function
        
        ''' <summary>
        ''' jobTypeId is an Integer here, while the send operations take jobType as a String.
        ''' </summary>
        Public Function saveSenderName(ByVal username As String, ByVal password As String, ByVal senderName As String, ByVal senderDescription As String, ByVal jobTypeId As Integer) As Integer
            ' senderName and senderDescription are adjacent Strings, so swapping them compiles.
            ' jobTypeId is an Integer and becomes 0 if the caller passes Nothing.
            Dim inValue As CalraVex.ServiceReference1.saveSenderNameRequest = New CalraVex.ServiceReference1.saveSenderNameRequest()
            inValue.username = username
            inValue.password = password
            inValue.senderName = senderName
            inValue.senderDescription = senderDescription
            inValue.jobTypeId = jobTypeId
            Dim retVal As CalraVex.ServiceReference1.saveSenderNameResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).saveSenderName(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of sender name deletion. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function deleteSenderName(ByVal request As CalraVex.ServiceReference1.deleteSenderNameRequest) As CalraVex.ServiceReference1.deleteSenderNameResponse Implements CalraVex.ServiceReference1.PMFWS.deleteSenderName
            Return MyBase.Channel.deleteSenderName(request)
        End Function
        
        ''' <summary>
        ''' Identified only by senderNameId.
        ''' </summary>
        Public Function deleteSenderName(ByVal username As String, ByVal password As String, ByVal senderNameId As Integer) As Integer
            ' Example: deleteSenderName(u, p, 8) sends senderNameId 8. The id is not checked
            ' against findSenderNamesByUser results first.
            Dim inValue As CalraVex.ServiceReference1.deleteSenderNameRequest = New CalraVex.ServiceReference1.deleteSenderNameRequest()
            inValue.username = username
            inValue.password = password
            inValue.senderNameId = senderNameId
            Dim retVal As CalraVex.ServiceReference1.deleteSenderNameResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).deleteSenderName(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the sender name listing. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findSenderNamesByUser(ByVal request As CalraVex.ServiceReference1.findSenderNamesByUserRequest) As CalraVex.ServiceReference1.findSenderNamesByUserResponse Implements CalraVex.ServiceReference1.PMFWS.findSenderNamesByUser
            Return MyBase.Channel.findSenderNamesByUser(request)
        End Function
        
        ''' <summary>
        ''' Credentials only. The dalrebexSenderNames array is returned as received.
        ''' </summary>
        Public Function findSenderNamesByUser(ByVal username As String, ByVal password As String) As CalraVex.ServiceReference1.dalrebexSenderNames()
            Dim inValue As CalraVex.ServiceReference1.findSenderNamesByUserRequest = New CalraVex.ServiceReference1.findSenderNamesByUserRequest()
            inValue.username = username
            inValue.password = password
            Dim retVal As CalraVex.ServiceReference1.findSenderNamesByUserResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findSenderNamesByUser(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form for recording the start of a bank transaction. It forwards the
        ''' request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function persistBankTransactionStart(ByVal request As CalraVex.ServiceReference1.persistBankTransactionStartRequest) As CalraVex.ServiceReference1.persistBankTransactionStartResponse Implements CalraVex.ServiceReference1.PMFWS.persistBankTransactionStart
            Return MyBase.Channel.persistBankTransactionStart(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole dalrebexBankTransactions object. The Integer result is passed back unchanged.
        ''' </summary>
        Public Function persistBankTransactionStart(ByVal username As String, ByVal password As String, ByVal bankTransaction As CalraVex.ServiceReference1.dalrebexBankTransactions) As Integer
            ' The bankTransaction object is attached whole. This method fills none of its fields,
            ' so the caller must prepare it completely before the call.
            Dim inValue As CalraVex.ServiceReference1.persistBankTransactionStartRequest = New CalraVex.ServiceReference1.persistBankTransactionStartRequest()
            inValue.username = username
            inValue.password = password
            inValue.bankTransaction = bankTransaction
            Dim retVal As CalraVex.ServiceReference1.persistBankTransactionStartResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).persistBankTransactionStart(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form for recording a bank transaction cancel. It forwards the request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function persistBankTransactionCancel(ByVal request As CalraVex.ServiceReference1.persistBankTransactionCancelRequest) As CalraVex.ServiceReference1.persistBankTransactionCancelResponse Implements CalraVex.ServiceReference1.PMFWS.persistBankTransactionCancel
            Return MyBase.Channel.persistBankTransactionCancel(request)
        End Function
        
        ''' <summary>
        ''' Takes the same argument list as persistBankTransactionStart, with the same
        ''' dalrebexBankTransactions type.
        ''' </summary>
        Public Function persistBankTransactionCancel(ByVal username As String, ByVal password As String, ByVal bankTransaction As CalraVex.ServiceReference1.dalrebexBankTransactions) As Integer
            ' Start and Cancel share identical flattened signatures. Exchanging the method names
            ' at a call site compiles and sends the other operation.
            Dim inValue As CalraVex.ServiceReference1.persistBankTransactionCancelRequest = New CalraVex.ServiceReference1.persistBankTransactionCancelRequest()
            inValue.username = username
            inValue.password = password
            inValue.bankTransaction = bankTransaction
            Dim retVal As CalraVex.ServiceReference1.persistBankTransactionCancelResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).persistBankTransactionCancel(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the delayed job send. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function sendDelayedJob(ByVal request As CalraVex.ServiceReference1.sendDelayedJobRequest) As CalraVex.ServiceReference1.sendDelayedJobResponse Implements CalraVex.ServiceReference1.PMFWS.sendDelayedJob
            Return MyBase.Channel.sendDelayedJob(request)
        End Function
        
        ''' <summary>
        ''' Takes only credentials and jobId. The Integer result is passed back unchanged.
        ''' </summary>
        Public Function sendDelayedJob(ByVal username As String, ByVal password As String, ByVal jobId As Integer) As Integer
            ' Only credentials and jobId are sent. The job's messages are not part of this
            ' request.
            Dim inValue As CalraVex.ServiceReference1.sendDelayedJobRequest = New CalraVex.ServiceReference1.sendDelayedJobRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobId = jobId
            Dim retVal As CalraVex.ServiceReference1.sendDelayedJobResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).sendDelayedJob(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the pending-state operation. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function putJobStateAsPending(ByVal request As CalraVex.ServiceReference1.putJobStateAsPendingRequest) As CalraVex.ServiceReference1.putJobStateAsPendingResponse Implements CalraVex.ServiceReference1.PMFWS.putJobStateAsPending
            Return MyBase.Channel.putJobStateAsPending(request)
        End Function
        
        ''' <summary>
        ''' Takes only credentials and jobId, like sendDelayedJob.
        ''' </summary>
        Public Function putJobStateAsPending(ByVal username As String, ByVal password As String, ByVal jobId As Integer) As Integer
            ' Example: putJobStateAsPending(u, p, 5) sends jobId 5 with the credentials and
            ' nothing else.
            Dim inValue As CalraVex.ServiceReference1.putJobStateAsPendingRequest = New CalraVex.ServiceReference1.putJobStateAsPendingRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobId = jobId
            Dim retVal As CalraVex.ServiceReference1.putJobStateAsPendingResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).putJobStateAsPending(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the job report lookup. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findJobReportByJob(ByVal request As CalraVex.ServiceReference1.findJobReportByJobRequest) As CalraVex.ServiceReference1.findJobReportByJobResponse Implements CalraVex.ServiceReference1.PMFWS.findJobReportByJob
            Return MyBase.Channel.findJobReportByJob(request)
        End Function
        
        ''' <summary>
        ''' Returns a single dalrebexJobsReport for the job.
        ''' </summary>
        Public Function findJobReportByJob(ByVal username As String, ByVal password As String, ByVal jobId As Integer) As CalraVex.ServiceReference1.dalrebexJobsReport
            ' jobId selects the job whose report is returned. No report id is needed for this
            ' lookup.
            Dim inValue As CalraVex.ServiceReference1.findJobReportByJobRequest = New CalraVex.ServiceReference1.findJobReportByJobRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobId = jobId
            Dim retVal As CalraVex.ServiceReference1.findJobReportByJobResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findJobReportByJob(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the single message report lookup. It forwards the request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findMessageReport(ByVal request As CalraVex.ServiceReference1.findMessageReportRequest) As CalraVex.ServiceReference1.findMessageReportResponse Implements CalraVex.ServiceReference1.PMFWS.findMessageReport
            Return MyBase.Channel.findMessageReport(request)
        End Function
        
        ''' <summary>
        ''' Looks up one report by messageReportId.
        ''' </summary>
        Public Function findMessageReport(ByVal username As String, ByVal password As String, ByVal messageReportId As Integer) As CalraVex.ServiceReference1.dalrebexMessagesReport
            ' messageReportId is sent unchanged. The result is one dalrebexMessagesReport, the
            ' same type that findMessageReportsByJobReport returns in an array.
            Dim inValue As CalraVex.ServiceReference1.findMessageReportRequest = New CalraVex.ServiceReference1.findMessageReportRequest()
            inValue.username = username
            inValue.password = password
            inValue.messageReportId = messageReportId
            Dim retVal As CalraVex.ServiceReference1.findMessageReportResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findMessageReport(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the message report query by job report. It forwards the request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function findMessageReportsByJobReport(ByVal request As CalraVex.ServiceReference1.findMessageReportsByJobReportRequest) As CalraVex.ServiceReference1.findMessageReportsByJobReportResponse Implements CalraVex.ServiceReference1.PMFWS.findMessageReportsByJobReport
            Return MyBase.Channel.findMessageReportsByJobReport(request)
        End Function
        
        ''' <summary>
        ''' jobReportId identifies a job report, not a job. Passing a jobId here looks up a
        ''' different record.
        ''' </summary>
        Public Function findMessageReportsByJobReport(ByVal username As String, ByVal password As String, ByVal jobReportId As Integer) As CalraVex.ServiceReference1.dalrebexMessagesReport()
            ' Example: findMessageReportsByJobReport(u, p, 31) sends jobReportId 31 and returns
            ' the dalrebexMessagesReport array as received.
            Dim inValue As CalraVex.ServiceReference1.findMessageReportsByJobReportRequest = New CalraVex.ServiceReference1.findMessageReportsByJobReportRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobReportId = jobReportId
            Dim retVal As CalraVex.ServiceReference1.findMessageReportsByJobReportResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).findMessageReportsByJobReport(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the count by message state. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function countMessagesByJobAndState(ByVal request As CalraVex.ServiceReference1.countMessagesByJobAndStateRequest) As CalraVex.ServiceReference1.countMessagesByJobAndStateResponse Implements CalraVex.ServiceReference1.PMFWS.countMessagesByJobAndState
            Return MyBase.Channel.countMessagesByJobAndState(request)
        End Function
        
        ''' <summary>
        ''' stateId is forwarded as a bare Integer. No set of valid states is defined on this side.
        ''' </summary>
        Public Function countMessagesByJobAndState(ByVal username As String, ByVal password As String, ByVal jobId As Integer, ByVal stateId As Integer) As Integer
            ' jobId and stateId are adjacent Integers. Example: countMessagesByJobAndState(u, p,
            ' 12, 3) sends jobId 12 and stateId 3. Reversing them compiles and asks about job 3
            ' instead.
            Dim inValue As CalraVex.ServiceReference1.countMessagesByJobAndStateRequest = New CalraVex.ServiceReference1.countMessagesByJobAndStateRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobId = jobId
            inValue.stateId = stateId
            Dim retVal As CalraVex.ServiceReference1.countMessagesByJobAndStateResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).countMessagesByJobAndState(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the processing count. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function countTTSProcessingMessages(ByVal request As CalraVex.ServiceReference1.countTTSProcessingMessagesRequest) As CalraVex.ServiceReference1.countTTSProcessingMessagesResponse Implements CalraVex.ServiceReference1.PMFWS.countTTSProcessingMessages
            Return MyBase.Channel.countTTSProcessingMessages(request)
        End Function
        
        ''' <summary>
        ''' Only jobId narrows the count. Unlike countMessagesByJobAndState, no state id is passed.
        ''' </summary>
        Public Function countTTSProcessingMessages(ByVal username As String, ByVal password As String, ByVal jobId As Integer) As Integer
            Dim inValue As CalraVex.ServiceReference1.countTTSProcessingMessagesRequest = New CalraVex.ServiceReference1.countTTSProcessingMessagesRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobId = jobId
            Dim retVal As CalraVex.ServiceReference1.countTTSProcessingMessagesResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).countTTSProcessingMessages(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the job progress query. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function retrieveTTSJobProgress(ByVal request As CalraVex.ServiceReference1.retrieveTTSJobProgressRequest) As CalraVex.ServiceReference1.retrieveTTSJobProgressResponse Implements CalraVex.ServiceReference1.PMFWS.retrieveTTSJobProgress
            Return MyBase.Channel.retrieveTTSJobProgress(request)
        End Function
        
        ''' <summary>
        ''' Progress comes back as a String, not a number.
        ''' </summary>
        Public Function retrieveTTSJobProgress(ByVal username As String, ByVal password As String, ByVal jobId As Integer) As String
            Dim inValue As CalraVex.ServiceReference1.retrieveTTSJobProgressRequest = New CalraVex.ServiceReference1.retrieveTTSJobProgressRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobId = jobId
            Dim retVal As CalraVex.ServiceReference1.retrieveTTSJobProgressResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).retrieveTTSJobProgress(inValue)
            ' The String is returned as received. A caller that needs a number must parse it and
            ' handle text that does not parse.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the incomplete message recall. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function recallIncompleteMessagesByJob(ByVal request As CalraVex.ServiceReference1.recallIncompleteMessagesByJobRequest) As CalraVex.ServiceReference1.recallIncompleteMessagesByJobResponse Implements CalraVex.ServiceReference1.PMFWS.recallIncompleteMessagesByJob
            Return MyBase.Channel.recallIncompleteMessagesByJob(request)
        End Function
        
        ''' <summary>
        ''' Takes only credentials and jobId, the same as recallIncompleteAndNoAnswerMessagesByJob.
        ''' </summary>
        Public Function recallIncompleteMessagesByJob(ByVal username As String, ByVal password As String, ByVal jobId As Integer) As Integer
            ' Example: recallIncompleteMessagesByJob(u, p, 9) sends jobId 9. Calling it twice
            ' sends two separate requests, since nothing here remembers the first.
            Dim inValue As CalraVex.ServiceReference1.recallIncompleteMessagesByJobRequest = New CalraVex.ServiceReference1.recallIncompleteMessagesByJobRequest()
            inValue.username = username
            inValue.password = password
            inValue.jobId = jobId
            Dim retVal As CalraVex.ServiceReference1.recallIncompleteMessagesByJobResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).recallIncompleteMessagesByJob(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the update to warning email settings. It forwards the request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function updateWarnEmail(ByVal request As CalraVex.ServiceReference1.updateWarnEmailRequest) As CalraVex.ServiceReference1.updateWarnEmailResponse Implements CalraVex.ServiceReference1.PMFWS.updateWarnEmail
            Return MyBase.Channel.updateWarnEmail(request)
        End Function
        
        ''' <summary>
        ''' Every call sends email, threshold and enabled together, so all three must be supplied
        ''' even when only one is meant to change.
        ''' </summary>
        Public Function updateWarnEmail(ByVal username As String, ByVal password As String, ByVal email As String, ByVal threshold As Decimal, ByVal enabled As Boolean) As Integer
            Dim inValue As CalraVex.ServiceReference1.updateWarnEmailRequest = New CalraVex.ServiceReference1.updateWarnEmailRequest()
            inValue.username = username
            inValue.password = password
            ' email is sent as given. No address format check runs here.
            inValue.email = email
            ' threshold is a Decimal, so a value such as 10.50D reaches the request without binary
            ' rounding. No range check is applied, and a negative value is sent as is.
            inValue.threshold = threshold
            inValue.enabled = enabled
            Dim retVal As CalraVex.ServiceReference1.updateWarnEmailResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).updateWarnEmail(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the statistics query. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getTTSStatistics(ByVal request As CalraVex.ServiceReference1.getTTSStatisticsRequest) As CalraVex.ServiceReference1.getTTSStatisticsResponse Implements CalraVex.ServiceReference1.PMFWS.getTTSStatistics
            Return MyBase.Channel.getTTSStatistics(request)
        End Function
        
        ''' <summary>
        ''' Returns a bare Integer array, like getJobsStatus, with no meaning attached to its
        ''' positions here.
        ''' </summary>
        Public Function getTTSStatistics(ByVal username As String, ByVal password As String) As Integer()
            Dim inValue As CalraVex.ServiceReference1.getTTSStatisticsRequest = New CalraVex.ServiceReference1.getTTSStatisticsRequest()
            inValue.username = username
            inValue.password = password
            Dim retVal As CalraVex.ServiceReference1.getTTSStatisticsResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).getTTSStatistics(inValue)
            ' The Integer array is returned as received. Code that reads fixed positions must
            ' check Length first, because this method does not.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of user creation by external id. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function createNewDalrebexUserByExternalId(ByVal request As CalraVex.ServiceReference1.createNewDalrebexUserByExternalIdRequest) As CalraVex.ServiceReference1.createNewDalrebexUserByExternalIdResponse Implements CalraVex.ServiceReference1.PMFWS.createNewDalrebexUserByExternalId
            Return MyBase.Channel.createNewDalrebexUserByExternalId(request)
        End Function
        
        ''' <summary>
        ''' Authentication uses adminUsername and adminPassword, while dalrebexUsername and dalrebexPassword
        ''' are sent as data for the account being created. Mixing up the two pairs sends the wrong
        ''' credentials. The result is a String rather than the Integer that createNewDalrebexUser
        ''' returns. Exit code and errorDescription come back through ByRef, set only if the call
        ''' returns normally.
        ''' </summary>
        Public Function createNewDalrebexUserByExternalId(ByVal adminUsername As String, ByVal adminPassword As String, ByVal externalId As Integer, ByVal dalrebexUsername As String, ByVal dalrebexPassword As String, ByRef exitCode As Integer, ByRef errorDescription As String) As String
            ' All four name and password values are Strings, so Option Strict cannot catch a swap.
            ' Named arguments such as adminUsername:= and dalrebexUsername:= at the call site make
            ' the mapping checkable.
            Dim inValue As CalraVex.ServiceReference1.createNewDalrebexUserByExternalIdRequest = New CalraVex.ServiceReference1.createNewDalrebexUserByExternalIdRequest()
            inValue.adminUsername = adminUsername
            inValue.adminPassword = adminPassword
            ' externalId is an Integer. A Nothing argument becomes 0 and is sent as 0.
            inValue.externalId = externalId
            inValue.dalrebexUsername = dalrebexUsername
            inValue.dalrebexPassword = dalrebexPassword
            Dim retVal As CalraVex.ServiceReference1.createNewDalrebexUserByExternalIdResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).createNewDalrebexUserByExternalId(inValue)
            exitCode = retVal.exitCode
            errorDescription = retVal.errorDescription
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of the password change. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function changePassword(ByVal request As CalraVex.ServiceReference1.changePasswordRequest) As CalraVex.ServiceReference1.changePasswordResponse Implements CalraVex.ServiceReference1.PMFWS.changePassword
            Return MyBase.Channel.changePassword(request)
        End Function
        
        ''' <summary>
        ''' Unlike every other wrapper, this one returns the response's exitCode member as its
        ''' Integer result, not a return member. Only the error text comes back through the ByRef
        ''' parameter. Nothing here stores a password, so callers that keep one for later calls must
        ''' replace it with newPassword themselves.
        ''' </summary>
        Public Function changePassword(ByVal username As String, ByVal password As String, ByVal newPassword As String, ByRef errorDescrption As String) As Integer
            Dim inValue As CalraVex.ServiceReference1.changePasswordRequest = New CalraVex.ServiceReference1.changePasswordRequest()
            inValue.username = username
            inValue.password = password
            ' newPassword is sent as given. No length or content rule is applied on this side.
            inValue.newPassword = newPassword
            Dim retVal As CalraVex.ServiceReference1.changePasswordResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).changePassword(inValue)
            ' The error text is written before the status is returned, so both come from this
            ' single response. Example: a response with exitCode 2 gives the caller 2 as the
            ' result and that response's error text in errorDescrption.
            errorDescrption = retVal.errorDescrption
            ' This is the status code, read from exitCode. Returning a different member would
            ' silently change what every caller tests.
            Return retVal.exitCode
        End Function
        
        ''' <summary>
        ''' Request-object form of login. It forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function login(ByVal request As CalraVex.ServiceReference1.loginRequest) As CalraVex.ServiceReference1.loginResponse Implements CalraVex.ServiceReference1.PMFWS.login
            Return MyBase.Channel.login(request)
        End Function
        
        ''' <summary>
        ''' Returns the dalrebexUsers from the response. The client keeps no login state, so later calls
        ''' still pass username and password themselves.
        ''' </summary>
        Public Function login(ByVal username As String, ByVal password As String) As CalraVex.ServiceReference1.dalrebexUsers
            Dim inValue As CalraVex.ServiceReference1.loginRequest = New CalraVex.ServiceReference1.loginRequest()
            inValue.username = username
            inValue.password = password
            Dim retVal As CalraVex.ServiceReference1.loginResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).login(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-object form of subscribing a contact to lists. It forwards the request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function subscribeUserToLists(ByVal request As CalraVex.ServiceReference1.subscribeUserToListsRequest) As CalraVex.ServiceReference1.subscribeUserToListsResponse Implements CalraVex.ServiceReference1.PMFWS.subscribeUserToLists
            Return MyBase.Channel.subscribeUserToLists(request)
        End Function
        
        ''' <summary>
        ''' This produces three results: the Integer return value, exitStatus as a String, and
        ''' badIdsList as an array of list ids. Both ByRef outputs are written only after the call
        ''' returns. On an exception they keep the caller's earlier values.
        ''' </summary>
        Public Function subscribeUserToLists(ByVal username As String, ByVal password As String, ByVal dalrebexContact As CalraVex.ServiceReference1.dalrebexContacts, ByVal contactsListsIds() As Integer, ByRef exitStatus As String, ByRef badIdsList() As Integer) As Integer
            ' Example: contactsListsIds = {2, 5, 7} sends all three ids in one request. After the
            ' call, badIdsList holds whatever array the response carries, such as {5} if that is
            ' what the service returns.
            Dim inValue As CalraVex.ServiceReference1.subscribeUserToListsRequest = New CalraVex.ServiceReference1.subscribeUserToListsRequest()
            inValue.username = username
            inValue.password = password
            ' The contact object and the list id array are attached as given. Neither is checked
            ' for Nothing.
            inValue.dalrebexContact = dalrebexContact
            inValue.contactsListsIds = contactsListsIds
            Dim retVal As CalraVex.ServiceReference1.subscribeUserToListsResponse = CType(Me,CalraVex.ServiceReference1.PMFWS).subscribeUserToLists(inValue)
            ' exitStatus is a String here, while the other operations with a ByRef status use an
            ' Integer exitCode. Callers cannot reuse an Integer status variable for it.
            exitStatus = retVal.exitStatus
            ' The caller's array variable is replaced by the response's array reference, not
            ' filled element by element. Whatever it pointed to before is no longer reachable
            ' through it.
            badIdsList = retVal.badIdsList
            ' The Integer result is a third value, separate from exitStatus and badIdsList. This
            ' method does not combine them.
            Return retVal.[return]
        End Function
    End Class
    
End Namespace
