''' <summary>
''' Wraps a contact and a contact list from the service, so anything that shows an item through
''' ToString displays a readable name while the full object stays reachable through the property. A
''' contact shows as last name, a comma and first name with no space, for example "Last,First"; a
''' Nothing part becomes empty text, giving ",First". A list shows its contactsListName. Either
''' wrapped object must not be Nothing when ToString runs, or it throws.
''' </summary>
Public Class netDALREBEXContact
    Dim dalrebexContactObject As ServiceReference1.dalrebexContacts

    Sub New(ByVal oneContact As ServiceReference1.dalrebexContacts)
        dalrebexContactObject = oneContact
    End Sub

    Public Property dalrebexContact As ServiceReference1.dalrebexContacts
        Get
            Return dalrebexContactObject
        End Get
        Set(ByVal value As ServiceReference1.dalrebexContacts)
            dalrebexContactObject = value
        End Set
    End Property

    Public Overrides Function ToString() As String
        Return dalrebexContactObject.lastName & "," & dalrebexContactObject.firstName
    End Function
End Class

Public Class netDALREBEXContactsList
    Dim dalrebexListObject As ServiceReference1.dalrebexContactsLists

    Sub New(ByVal oneList As ServiceReference1.dalrebexContactsLists)
        dalrebexListObject = oneList
    End Sub

    Public Property dalrebexList As ServiceReference1.dalrebexContactsLists
        Get
            Return dalrebexListObject
        End Get
        Set(ByVal value As ServiceReference1.dalrebexContactsLists)
            dalrebexListObject = value
        End Set
    End Property

    Public Overrides Function ToString() As String
        Return dalrebexListObject.contactsListName
    End Function
End Class
