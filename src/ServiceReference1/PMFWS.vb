' Declares the SOAP contract that WCF uses to build a synchronous client for a remote messaging
' service: sending immediate and delayed messages, managing contacts and contact lists, querying
' jobs, messages and reports, and handling users, credit, sender names and bank transactions. Each
' operation takes one request object and returns one response object, both declared under
' CalraVex.ServiceReference1, so data goes from the caller's request object into a SOAP message
' and comes back as a response object. The interface holds no state and the contract itself
' enforces no call order, so any sequencing between operations is up to the service. Every
' operation is serialized with XmlSerializer, and Option Strict forbids implicit narrowing
' conversions and late binding in this code.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' ConfigurationName must equal the contract attribute of a client endpoint in the application
    ''' configuration, or WCF finds no endpoint for this interface. Namespace is the default XML
    ''' namespace of the contract's messages and is the prefix of every Action string below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://workers.dalrebexWebService.dorteria.it/", ConfigurationName:="ServiceReference1.PMFWS")>  _
    Public Interface PMFWS
        
        ''' <summary>
        ''' WCF routes by exact Action match, and each Action here is the contract namespace plus
        ''' "PMFWS/" plus the operation name plus "Request", with "Response" for ReplyAction. For
        ''' this method that gives ".../PMFWS/sendMessageToPhoneNumbersRequest". Renaming the VB
        ''' method leaves these strings unchanged, but editing a string breaks dispatch on the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendMessageToPhoneNumbersRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendMessageToPhoneNumbersResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function sendMessageToPhoneNumbers(ByVal request As CalraVex.ServiceReference1.sendMessageToPhoneNumbersRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.sendMessageToPhoneNumbersResponse
        
        ''' <summary>
        ''' Differs from sendMessageToPhoneNumbers only by Action and request type; the request
        ''' object is the only parameter, so anything that makes this send delayed has to travel
        ''' inside it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendDelayedMessageToPhoneNumbersRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendDelayedMessageToPhoneNumbersResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function sendDelayedMessageToPhoneNumbers(ByVal request As CalraVex.ServiceReference1.sendDelayedMessageToPhoneNumbersRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.sendDelayedMessageToPhoneNumbersResponse
        
        ''' <summary>
        ''' The exact spelling "sendDelayedMessagesToContactsIds", plural and all, is part of the
        ''' wire contract through the Action string, so it cannot be respelled on the client alone
        ''' without the service rejecting the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendDelayedMessagesToContactsIdsRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendDelayedMessagesToContactsIdsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function sendDelayedMessagesToContactsIds(ByVal request As CalraVex.ServiceReference1.sendDelayedMessagesToContactsIdsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.sendDelayedMessagesToContactsIdsResponse
        
        ''' <summary>
        ''' Singular form: one contact per call. It is a separate operation from
        ''' associateContactsToContactsList, with its own Action and its own request and response
        ''' types, so the two are not interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/associateContactToContactsListRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/associateContactToContactsListResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function associateContactToContactsList(ByVal request As CalraVex.ServiceReference1.associateContactToContactsListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.associateContactToContactsListResponse
        
        ''' <summary>
        ''' Plural counterpart of associateContactToContactsList; the list of contacts travels
        ''' inside the request object, and an empty or duplicate entry is handled, if at all, by the
        ''' service, not by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/associateContactsToContactsListRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/associateContactsToContactsListResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function associateContactsToContactsList(ByVal request As CalraVex.ServiceReference1.associateContactsToContactsListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.associateContactsToContactsListResponse
        
        ''' <summary>
        ''' No operation in this interface carries a FaultContractAttribute, so a SOAP fault from
        ''' the service reaches the caller as a non-generic FaultException; SupportFaults only makes
        ''' XmlSerializer the serializer for fault detail as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findAllJobsMessagesCountByUserRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findAllJobsMessagesCountByUserResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAllJobsMessagesCountByUser(ByVal request As CalraVex.ServiceReference1.findAllJobsMessagesCountByUserRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findAllJobsMessagesCountByUserResponse
        
        ''' <summary>
        ''' Like every operation here, the call is synchronous: the calling thread blocks until the
        ''' reply arrives, the channel faults, or the binding's send timeout expires, and there is
        ''' no async or Begin/End variant to fall back on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getTTSGivingUpMinutesByCarrierRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getTTSGivingUpMinutesByCarrierResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getTTSGivingUpMinutesByCarrier(ByVal request As CalraVex.ServiceReference1.getTTSGivingUpMinutesByCarrierRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getTTSGivingUpMinutesByCarrierResponse
        
        ''' <summary>
        ''' The MessageParameterAttribute on the return type names the returned value "return" in
        ''' the contract description; all operations use that name except changePassword, which uses
        ''' "exitCode".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/recallIncompleteAndNoAnswerMessagesByJobRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/recallIncompleteAndNoAnswerMessagesByJobResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function recallIncompleteAndNoAnswerMessagesByJob(ByVal request As CalraVex.ServiceReference1.recallIncompleteAndNoAnswerMessagesByJobRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.recallIncompleteAndNoAnswerMessagesByJobResponse
        
        ''' <summary>
        ''' An independent request/reply pair; the contract gives no order relative to
        ''' recallIncompleteAndNoAnswerMessagesByJob or storeTTSIncompleteMessagesByJob, so calling
        ''' them in sequence is the caller's choice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/recallIncompleteTTSJobsWithSMSRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/recallIncompleteTTSJobsWithSMSResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function recallIncompleteTTSJobsWithSMS(ByVal request As CalraVex.ServiceReference1.recallIncompleteTTSJobsWithSMSRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.recallIncompleteTTSJobsWithSMSResponse
        
        ''' <summary>
        ''' Takes and returns dedicated wrapper types rather than loose parameters, so adding a
        ''' field to the request type changes the XML sent without touching this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/storeTTSIncompleteMessagesByJobRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/storeTTSIncompleteMessagesByJobResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function storeTTSIncompleteMessagesByJob(ByVal request As CalraVex.ServiceReference1.storeTTSIncompleteMessagesByJobRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.storeTTSIncompleteMessagesByJobResponse
        
        ''' <summary>
        ''' Generic send operation; sendMessageToPhoneNumbers, sendMessagesToContactsIds and
        ''' sendMessagesToListsIds are separate operations, and the method chosen, not a flag, picks
        ''' which request shape the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendMessagesRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendMessagesResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function sendMessages(ByVal request As CalraVex.ServiceReference1.sendMessagesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.sendMessagesResponse
        
        ''' <summary>
        ''' Create, update, get, list and delete of contacts are five separate operations, each with
        ''' its own Action; the contract does not tie an identifier returned here to later calls,
        ''' that link exists only in the request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/createContactRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/createContactResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function createContact(ByVal request As CalraVex.ServiceReference1.createContactRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.createContactResponse
        
        ''' <summary>
        ''' Update takes a whole request object; whether missing fields clear or keep stored values
        ''' depends on the service and on how XmlSerializer emits unset members of
        ''' updateContactRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/updateContactRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/updateContactResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateContact(ByVal request As CalraVex.ServiceReference1.updateContactRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.updateContactResponse
        
        ''' <summary>
        ''' Single-item read. With XmlSerializer, a member left null in the reply is simply absent
        ''' from the XML, so a caller must check the response's members before use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getContactRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getContactResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getContact(ByVal request As CalraVex.ServiceReference1.getContactRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getContactResponse
        
        ''' <summary>
        ''' Plural read returning one response object; any collection it holds is a member of
        ''' getContactsResponse, which may be empty or null depending on what the reply XML
        ''' contains.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getContactsRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getContactsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getContacts(ByVal request As CalraVex.ServiceReference1.getContactsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getContactsResponse
        
        ''' <summary>
        ''' Delete reply is read like any other; a service-side failure shows up either as a value
        ''' inside deleteContactResponse or as a FaultException, and the contract does not say
        ''' which.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/deleteContactRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/deleteContactResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function deleteContact(ByVal request As CalraVex.ServiceReference1.deleteContactRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.deleteContactResponse
        
        ''' <summary>
        ''' Single-job lookup; compare findJobsByUser, findJobsByUserAndDate and the pending,
        ''' completed and in-error variants, which are all separate operations with separate request
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findJobRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findJobResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findJob(ByVal request As CalraVex.ServiceReference1.findJobRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findJobResponse
        
        ''' <summary>
        ''' Name used as it stands; the operation is an ordinary request/reply with its Action
        ''' ending in "PMFWS/getMACRequest" and its ReplyAction in "PMFWS/getMACResponse".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getMACRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getMACResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getMAC(ByVal request As CalraVex.ServiceReference1.getMACRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getMACResponse
        
        ''' <summary>
        ''' buyCredit, checkUserCredit and checkSingleMessageUserCredit are independent calls; the
        ''' contract does not make a credit check a precondition of any send operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/buyCreditRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/buyCreditResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function buyCredit(ByVal request As CalraVex.ServiceReference1.buyCreditRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.buyCreditResponse
        
        ''' <summary>
        ''' Returns status for jobs through getJobsStatusResponse; the plural name and the "Jobs"
        ''' spelling must be kept exactly as in the Action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getJobsStatusRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getJobsStatusResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getJobsStatus(ByVal request As CalraVex.ServiceReference1.getJobsStatusRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getJobsStatusResponse
        
        ''' <summary>
        ''' Stand-alone check; nothing in the contract requires it before sendDelayedJob or any send
        ''' operation, so callers that depend on its result must order the calls themselves.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/checkJobAdmissibilityRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/checkJobAdmissibilityResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function checkJobAdmissibility(ByVal request As CalraVex.ServiceReference1.checkJobAdmissibilityRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.checkJobAdmissibilityResponse
        
        ''' <summary>
        ''' Reads credit as a separate round trip; two calls made close together may see different
        ''' values, since each is its own request to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/checkUserCreditRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/checkUserCreditResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function checkUserCredit(ByVal request As CalraVex.ServiceReference1.checkUserCreditRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.checkUserCreditResponse
        
        ''' <summary>
        ''' Separate from checkUserCredit by Action and request type, so switching between them
        ''' means building a different request object, not setting a flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/checkSingleMessageUserCreditRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/checkSingleMessageUserCreditResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function checkSingleMessageUserCredit(ByVal request As CalraVex.ServiceReference1.checkSingleMessageUserCreditRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.checkSingleMessageUserCreditResponse
        
        ''' <summary>
        ''' Plural, delayed form of sendMessages; pairs with sendDelayedMessagesToContactsIds and
        ''' sendDelayedMessagesToListsIds, which target recipients by identifier instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendDelayedMessagesRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendDelayedMessagesResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function sendDelayedMessages(ByVal request As CalraVex.ServiceReference1.sendDelayedMessagesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.sendDelayedMessagesResponse
        
        ''' <summary>
        ''' Immediate counterpart of sendDelayedMessagesToContactsIds; recipients are given as
        ''' contact identifiers inside the request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendMessagesToContactsIdsRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendMessagesToContactsIdsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function sendMessagesToContactsIds(ByVal request As CalraVex.ServiceReference1.sendMessagesToContactsIdsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.sendMessagesToContactsIdsResponse
        
        ''' <summary>
        ''' Recipients are given as list identifiers inside the request; expanding lists into
        ''' contacts, if done, happens on the service, not in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendMessagesToListsIdsRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendMessagesToListsIdsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function sendMessagesToListsIds(ByVal request As CalraVex.ServiceReference1.sendMessagesToListsIdsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.sendMessagesToListsIdsResponse
        
        ''' <summary>
        ''' Delayed form of sendMessagesToListsIds, with its own Action and request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendDelayedMessagesToListsIdsRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendDelayedMessagesToListsIdsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function sendDelayedMessagesToListsIds(ByVal request As CalraVex.ServiceReference1.sendDelayedMessagesToListsIdsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.sendDelayedMessagesToListsIdsResponse
        
        ''' <summary>
        ''' Contact lists have their own create, delete, get and list operations, separate from the
        ''' contact operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/createContactsListRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/createContactsListResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function createContactsList(ByVal request As CalraVex.ServiceReference1.createContactsListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.createContactsListResponse
        
        ''' <summary>
        ''' Deleting a list is a separate call from deleting contacts; the contract says nothing
        ''' about what happens to contacts associated with the list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/deleteContactsListRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/deleteContactsListResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function deleteContactsList(ByVal request As CalraVex.ServiceReference1.deleteContactsListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.deleteContactsListResponse
        
        ''' <summary>
        ''' Single-list read, distinct from getContactsLists (plural) by one letter in the operation
        ''' name and therefore in the Action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getContactsListRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getContactsListResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getContactsList(ByVal request As CalraVex.ServiceReference1.getContactsListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getContactsListResponse
        
        ''' <summary>
        ''' Plural read of lists; the exact name "getContactsLists" is part of the Action and must
        ''' match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getContactsListsRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getContactsListsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getContactsLists(ByVal request As CalraVex.ServiceReference1.getContactsListsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getContactsListsResponse
        
        ''' <summary>
        ''' Reads the contacts in one list; the list is identified inside
        ''' getContactsByContactsListRequest, the only parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getContactsByContactsListRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getContactsByContactsListResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getContactsByContactsList(ByVal request As CalraVex.ServiceReference1.getContactsByContactsListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getContactsByContactsListResponse
        
        ''' <summary>
        ''' Pending and completed messages are queried by two separate operations rather than one
        ''' operation with a state argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findPendingMessagesRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findPendingMessagesResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findPendingMessages(ByVal request As CalraVex.ServiceReference1.findPendingMessagesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findPendingMessagesResponse
        
        ''' <summary>
        ''' Counterpart of findPendingMessages with its own Action; see also findMessagesWithErrors
        ''' and countMessagesByJobAndState.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findCompletedMessagesRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findCompletedMessagesResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findCompletedMessages(ByVal request As CalraVex.ServiceReference1.findCompletedMessagesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findCompletedMessagesResponse
        
        ''' <summary>
        ''' Job queries split by state and by user into separate operations: pending by user,
        ''' completed, completed by user, in error by user, by user and date, and by user.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findPendingJobsByUserRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findPendingJobsByUserResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findPendingJobsByUser(ByVal request As CalraVex.ServiceReference1.findPendingJobsByUserRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findPendingJobsByUserResponse
        
        ''' <summary>
        ''' Unlike findCompletedJobsByUser, the operation name has no "ByUser"; any filtering it
        ''' does is defined by the request type and the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findCompletedJobsRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findCompletedJobsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findCompletedJobs(ByVal request As CalraVex.ServiceReference1.findCompletedJobsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findCompletedJobsResponse
        
        ''' <summary>
        ''' Per-user form of findCompletedJobs, with its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findCompletedJobsByUserRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findCompletedJobsByUserResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findCompletedJobsByUser(ByVal request As CalraVex.ServiceReference1.findCompletedJobsByUserRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findCompletedJobsByUserResponse
        
        ''' <summary>
        ''' Returns jobs in error for a user; the error state is the service's own classification,
        ''' carried back in findJobsInErrorByUserResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findJobsInErrorByUserRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findJobsInErrorByUserResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findJobsInErrorByUser(ByVal request As CalraVex.ServiceReference1.findJobsInErrorByUserRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findJobsInErrorByUserResponse
        
        ''' <summary>
        ''' Date filters travel inside the request; XmlSerializer writes DateTime values in XML
        ''' Schema format, so time zone and Kind of any date members affect what the service
        ''' receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findJobsByUserAndDateRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findJobsByUserAndDateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findJobsByUserAndDate(ByVal request As CalraVex.ServiceReference1.findJobsByUserAndDateRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findJobsByUserAndDateResponse
        
        ''' <summary>
        ''' Same as findJobsByUserAndDate without the date filter, with its own Action and request
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findJobsByUserRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findJobsByUserResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findJobsByUser(ByVal request As CalraVex.ServiceReference1.findJobsByUserRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findJobsByUserResponse
        
        ''' <summary>
        ''' One of several carrier-keyed TTS reads: getTTSGivingUpMinutesByCarrier,
        ''' getTTSAttemptsByCarrier and getTTSStatistics are separate round trips.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getTTSAttemptsByCarrierRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getTTSAttemptsByCarrierResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getTTSAttemptsByCarrier(ByVal request As CalraVex.ServiceReference1.getTTSAttemptsByCarrierRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getTTSAttemptsByCarrierResponse
        
        ''' <summary>
        ''' Message-level counterpart of findJobsByUserAndDate; dates again go through XmlSerializer
        ''' inside the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findMessagesByUserAndDateRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findMessagesByUserAndDateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findMessagesByUserAndDate(ByVal request As CalraVex.ServiceReference1.findMessagesByUserAndDateRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findMessagesByUserAndDateResponse
        
        ''' <summary>
        ''' Query for messages with errors; not scoped by user or job in its name, so any scoping
        ''' comes from the request's members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findMessagesWithErrorsRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findMessagesWithErrorsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findMessagesWithErrors(ByVal request As CalraVex.ServiceReference1.findMessagesWithErrorsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findMessagesWithErrorsResponse
        
        ''' <summary>
        ''' Reads messages of one job; compare findMessageReportsByJobReport, which works from a job
        ''' report instead of a job.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findMessagesByJobRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findMessagesByJobResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findMessagesByJob(ByVal request As CalraVex.ServiceReference1.findMessagesByJobRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findMessagesByJobResponse
        
        ''' <summary>
        ''' Name used as it stands; an ordinary request/reply operation whose Action ends in
        ''' "PMFWS/getGajaxSubjectRequest".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getGajaxSubjectRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getGajaxSubjectResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getGajaxSubject(ByVal request As CalraVex.ServiceReference1.getGajaxSubjectRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getGajaxSubjectResponse
        
        ''' <summary>
        ''' Looks up a user identifier from a value named Vat; getUserIdByPtc is the same shape with
        ''' a different key and Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getUserIdByVatRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getUserIdByVatResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getUserIdByVat(ByVal request As CalraVex.ServiceReference1.getUserIdByVatRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getUserIdByVatResponse
        
        ''' <summary>
        ''' Same shape as getUserIdByVat with a different request type; the two cannot be swapped by
        ''' changing only the key value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getUserIdByPtcRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getUserIdByPtcResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getUserIdByPtc(ByVal request As CalraVex.ServiceReference1.getUserIdByPtcRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getUserIdByPtcResponse
        
        ''' <summary>
        ''' There are two ways to create a user: this one and createNewDalrebexUserByExternalId. Each has
        ''' its own Action and request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/createNewDalrebexUserRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/createNewDalrebexUserResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function createNewDalrebexUser(ByVal request As CalraVex.ServiceReference1.createNewDalrebexUserRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.createNewDalrebexUserResponse
        
        ''' <summary>
        ''' Separate read with its own Action; two callers checking the same name can both get a
        ''' positive reply before either creates the user, since the calls are independent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/isUsernameAvailableRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/isUsernameAvailableResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function isUsernameAvailable(ByVal request As CalraVex.ServiceReference1.isUsernameAvailableRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.isUsernameAvailableResponse
        
        ''' <summary>
        ''' Reads fares for a user as a single reply; no paging appears in the contract, so the full
        ''' result comes back in getFaresByUserResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getFaresByUserRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getFaresByUserResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getFaresByUser(ByVal request As CalraVex.ServiceReference1.getFaresByUserRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getFaresByUserResponse
        
        ''' <summary>
        ''' Unfiltered form; findMessageTypesByUser is the per-user variant with its own request
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findAllMessageTypesRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findAllMessageTypesResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAllMessageTypes(ByVal request As CalraVex.ServiceReference1.findAllMessageTypesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findAllMessageTypesResponse
        
        ''' <summary>
        ''' Per-user counterpart of findAllMessageTypes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findMessageTypesByUserRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findMessageTypesByUserResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findMessageTypesByUser(ByVal request As CalraVex.ServiceReference1.findMessageTypesByUserRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findMessageTypesByUserResponse
        
        ''' <summary>
        ''' Activation is its own operation; neither account-creation operation is declared to
        ''' activate an account in the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/activateDalrebexAccountManuallyRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/activateDalrebexAccountManuallyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function activateDalrebexAccountManually(ByVal request As CalraVex.ServiceReference1.activateDalrebexAccountManuallyRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.activateDalrebexAccountManuallyResponse
        
        ''' <summary>
        ''' Sender names have save, delete and find-by-user operations; saving twice with the same
        ''' name is handled by the service, as the contract has no uniqueness rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/saveSenderNameRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/saveSenderNameResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function saveSenderName(ByVal request As CalraVex.ServiceReference1.saveSenderNameRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.saveSenderNameResponse
        
        ''' <summary>
        ''' Delete counterpart of saveSenderName, identified by whatever deleteSenderNameRequest
        ''' carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/deleteSenderNameRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/deleteSenderNameResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function deleteSenderName(ByVal request As CalraVex.ServiceReference1.deleteSenderNameRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.deleteSenderNameResponse
        
        ''' <summary>
        ''' Reads the sender names saved for a user through saveSenderName.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findSenderNamesByUserRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findSenderNamesByUserResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findSenderNamesByUser(ByVal request As CalraVex.ServiceReference1.findSenderNamesByUserRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findSenderNamesByUserResponse
        
        ''' <summary>
        ''' Start and Cancel of a bank transaction are separate calls; if Cancel refers to an
        ''' earlier Start, that link can only travel in the request objects, since each call has no
        ''' other parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/persistBankTransactionStartRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/persistBankTransactionStartResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function persistBankTransactionStart(ByVal request As CalraVex.ServiceReference1.persistBankTransactionStartRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.persistBankTransactionStartResponse
        
        ''' <summary>
        ''' Counterpart of persistBankTransactionStart with its own Action; the contract does not
        ''' prevent Cancel without a prior Start.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/persistBankTransactionCancelRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/persistBankTransactionCancelResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function persistBankTransactionCancel(ByVal request As CalraVex.ServiceReference1.persistBankTransactionCancelRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.persistBankTransactionCancelResponse
        
        ''' <summary>
        ''' Sends a delayed job in one call; compare putJobStateAsPending, which changes a job's
        ''' state rather than sending.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendDelayedJobRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/sendDelayedJobResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function sendDelayedJob(ByVal request As CalraVex.ServiceReference1.sendDelayedJobRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.sendDelayedJobResponse
        
        ''' <summary>
        ''' State change operation; the target state is fixed by the operation name and Action, so
        ''' other states need other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/putJobStateAsPendingRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/putJobStateAsPendingResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function putJobStateAsPending(ByVal request As CalraVex.ServiceReference1.putJobStateAsPendingRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.putJobStateAsPendingResponse
        
        ''' <summary>
        ''' Report reads form a chain by name: findJobReportByJob for a job,
        ''' findMessageReportsByJobReport for that report's messages, and findMessageReport for one
        ''' message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findJobReportByJobRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findJobReportByJobResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findJobReportByJob(ByVal request As CalraVex.ServiceReference1.findJobReportByJobRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findJobReportByJobResponse
        
        ''' <summary>
        ''' Single message report read, with its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findMessageReportRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findMessageReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findMessageReport(ByVal request As CalraVex.ServiceReference1.findMessageReportRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findMessageReportResponse
        
        ''' <summary>
        ''' Takes a job report reference inside the request, not a job, so it pairs with
        ''' findJobReportByJob.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findMessageReportsByJobReportRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/findMessageReportsByJobReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findMessageReportsByJobReport(ByVal request As CalraVex.ServiceReference1.findMessageReportsByJobReportRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.findMessageReportsByJobReportResponse
        
        ''' <summary>
        ''' Counts by job and state; the state to count is a member of the request, unlike the find
        ''' operations that encode state in their names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/countMessagesByJobAndStateRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/countMessagesByJobAndStateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function countMessagesByJobAndState(ByVal request As CalraVex.ServiceReference1.countMessagesByJobAndStateRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.countMessagesByJobAndStateResponse
        
        ''' <summary>
        ''' TTS counterpart for counting processing messages; there is no job argument in the name,
        ''' so any scoping comes from the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/countTTSProcessingMessagesRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/countTTSProcessingMessagesResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function countTTSProcessingMessages(ByVal request As CalraVex.ServiceReference1.countTTSProcessingMessagesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.countTTSProcessingMessagesResponse
        
        ''' <summary>
        ''' Progress read for a TTS job; each call is a fresh round trip, so polling means repeated
        ''' calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/retrieveTTSJobProgressRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/retrieveTTSJobProgressResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function retrieveTTSJobProgress(ByVal request As CalraVex.ServiceReference1.retrieveTTSJobProgressRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.retrieveTTSJobProgressResponse
        
        ''' <summary>
        ''' Like recallIncompleteAndNoAnswerMessagesByJob but a separate Action and request type;
        ''' the two are distinct on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/recallIncompleteMessagesByJobRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/recallIncompleteMessagesByJobResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function recallIncompleteMessagesByJob(ByVal request As CalraVex.ServiceReference1.recallIncompleteMessagesByJobRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.recallIncompleteMessagesByJobResponse
        
        ''' <summary>
        ''' Updates a stored warning email value; the new value goes in updateWarnEmailRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/updateWarnEmailRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/updateWarnEmailResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateWarnEmail(ByVal request As CalraVex.ServiceReference1.updateWarnEmailRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.updateWarnEmailResponse
        
        ''' <summary>
        ''' Aggregate TTS read, separate from the per-carrier TTS operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getTTSStatisticsRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/getTTSStatisticsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getTTSStatistics(ByVal request As CalraVex.ServiceReference1.getTTSStatisticsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.getTTSStatisticsResponse
        
        ''' <summary>
        ''' This differs from createNewDalrebexUser by Action and request type. Choosing between them is
        ''' done by method, not by a flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/createNewDalrebexUserByExternalIdRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/createNewDalrebexUserByExternalIdResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function createNewDalrebexUserByExternalId(ByVal request As CalraVex.ServiceReference1.createNewDalrebexUserByExternalIdRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.createNewDalrebexUserByExternalIdResponse
        
        ''' <summary>
        ''' The only operation whose return value is named "exitCode" instead of "return" in the
        ''' contract description; the response type is still a changePasswordResponse like the
        ''' others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/changePasswordRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/changePasswordResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function changePassword(ByVal request As CalraVex.ServiceReference1.changePasswordRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="exitCode")> CalraVex.ServiceReference1.changePasswordResponse
        
        ''' <summary>
        ''' The contract declares no session mode and no IsInitiating or IsTerminating flags, so WCF
        ''' does not force login to come before other calls; any such rule lives in the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/loginRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/loginResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function login(ByVal request As CalraVex.ServiceReference1.loginRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.loginResponse
        
        ''' <summary>
        ''' Last operation of the contract; like the rest it uses XmlSerializer with SupportFaults
        ''' and a dedicated request and response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://workers.dalrebexWebService.dorteria.it/PMFWS/subscribeUserToListsRequest", ReplyAction:="http://workers.dalrebexWebService.dorteria.it/PMFWS/subscribeUserToListsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function subscribeUserToLists(ByVal request As CalraVex.ServiceReference1.subscribeUserToListsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> CalraVex.ServiceReference1.subscribeUserToListsResponse
        
    End Interface
End Namespace
