' A Windows Forms address book that shows contacts and contact lists, read through WSOperations,
' in a tree, and lets the user view, create, edit and delete both kinds and the memberships
' between them. refreshData caches both arrays in fields and rebuilds the tree. A node click looks
' up the cached record by the id stored in the node's Name and fills the matching tab, where
' checkboxes mark memberships. Each tab runs on a string mode that the two set...ButtonsState
' routines turn into read-only and enabled flags. The Save handlers validate the fields and call
' saveOrUpdate..., which sends the change, reloads the data and returns the tab to SHOW.
Imports CalraVex.ServiceReference1
Public Class AddressBook

    ''' <summary>
    ''' Cache of all lists, filled only by refreshData; it may be Nothing, so every reader tests it
    ''' before looping.
    ''' </summary>
    Private globalContactsLists() As dalrebexContactsLists
    ''' <summary>
    ''' Cache of all contacts, filled only by refreshData and tested for Nothing by every reader,
    ''' like the lists cache above.
    ''' </summary>
    Private globalContacts() As dalrebexContacts
    ''' <summary>
    ''' The contact tab's state, IDLE, SHOW, EDIT or NEW; the list tab keeps its own in
    ''' currentListState, so each save routine reads the mode of its own tab.
    ''' </summary>
    Private currentState As String
    ''' <summary>
    ''' Set only by the list node click and the list buttons; the load, group-click and delete paths
    ''' write currentState and pass it to both setters, leaving this field unchanged.
    ''' </summary>
    Private currentListState As String

#Region " Tree Functions "
    ''' <summary>
    ''' The node text is "lastName, firstName" and the node Name holds the contact id as a string,
    ''' so lastName "B", firstName "A", id 7 gives text "B, A" and Name "7".
    ''' </summary>
    Private Sub addContactNode(ByVal oneContact As dalrebexContacts)
        Dim myNode As New TreeNode(oneContact.lastName + ", " + oneContact.firstName, 0, 0)
        myNode.Name = oneContact.contactId
        ' Index 0 under the root is the "Contatti" group, so refreshData must build the three
        ' fixed nodes before any contact is added.
        Me.TreeView.Nodes(0).Nodes(0).Nodes.Add(myNode)
        Me.TreeView.SelectedNode = myNode
        Me.TreeView.SelectedNode.Expand()
    End Sub

    ''' <summary>
    ''' Same as addContactNode, but the node goes under the "Liste" group at index 1, keyed by
    ''' contactsListId.
    ''' </summary>
    Private Sub addListNode(ByVal oneList As dalrebexContactsLists)
        Dim myNode As New TreeNode(oneList.contactsListName, 0, 0)
        myNode.Name = oneList.contactsListId
        Me.TreeView.Nodes(0).Nodes(1).Nodes.Add(myNode)
        Me.TreeView.SelectedNode = myNode
        Me.TreeView.SelectedNode.Expand()
    End Sub

    ''' <summary>
    ''' Replaces both caches with fresh arrays from WSOperations and rebuilds the tree from scratch:
    ''' root "Rubrica", then "Contatti" at index 0 and "Liste" at index 1, then one node per record.
    ''' </summary>
    Private Sub refreshData()
        globalContacts = WSOperations.getContacts()
        globalContactsLists = WSOperations.getLists()

        Me.TreeView.Nodes.Clear()
        Me.TreeView.Nodes.Add(New TreeNode("Rubrica", 0, 0))
        Me.TreeView.Nodes(0).Nodes.Add(New TreeNode("Contatti"))
        Me.TreeView.Nodes(0).Nodes.Add(New TreeNode("Liste"))
        Me.TreeView.Nodes(0).Expand()
        ' A Nothing array leaves its group empty instead of failing in the loop.
        If Not (globalContacts Is Nothing) Then
            For Each contact As dalrebexContacts In globalContacts
                addContactNode(contact)
            Next
        End If
        If Not (globalContactsLists Is Nothing) Then
            For Each list As dalrebexContactsLists In globalContactsLists
                addListNode(list)
            Next
        End If
        ' Each add selects the new node, so the selection is moved back to the root once the tree
        ' is complete.
        Me.TreeView.SelectedNode = Me.TreeView.Nodes(0)
    End Sub
#End Region

    ''' <summary>
    ''' The state is set after refreshData so that the IDLE setters clear both tabs against an
    ''' already loaded tree.
    ''' </summary>
    Private Sub AddressBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        refreshData()
        currentState = "IDLE"
        setContactButtonsState(currentState)
        setListButtonsState(currentState)
    End Sub

    ''' <summary>
    ''' Fills the contact tab from one cached contact and rebuilds the list checkboxes from every
    ''' cached list, checking those the contact belongs to; a Nothing contact leaves the text fields
    ''' as they are and shows all lists unchecked.
    ''' </summary>
    Private Sub initializeContact(ByVal oneContact As dalrebexContacts)
        Dim isChecked As Boolean = False
        Dim hasLists As Boolean = False

        ' Showing a contact clears the list tab, so at most one tab holds a record at a time.
        setListButtonsState("IDLE")
        If Not (oneContact Is Nothing) Then
            txtContactId.Text = oneContact.contactId
            txtFirstName.Text = oneContact.firstName
            txtLastName.Text = oneContact.lastName
            txtPhone.Text = oneContact.phoneNumber
            txtEmail.Text = oneContact.email
            txtNote.Text = oneContact.note
            ' The contact's own list array may be Nothing, and the inner loop below runs only when
            ' it is not.
            hasLists = Not (oneContact.dalrebexContactsListsList Is Nothing)
        End If
        ckListCollection.Items.Clear()
        If Not (globalContactsLists Is Nothing) Then
            For Each list As dalrebexContactsLists In globalContactsLists
                isChecked = False
                ' Memberships are matched by id rather than by reference. If the cache holds lists
                ' 1, 2 and 3 and the contact holds 2, only list 2 gets a check.
                If hasLists Then
                    For Each l As dalrebexContactsLists In oneContact.dalrebexContactsListsList
                        If list.contactsListId = l.contactsListId Then
                            isChecked = True
                        End If
                    Next
                End If
                ' Each item wraps the list; saveOrUpdateContact reads the wrapped record back
                ' through the dalrebexList member of the checked items.
                Me.ckListCollection.Items.Add(New netDALREBEXContactsList(list), isChecked)
            Next
        End If
    End Sub

    'Questa funzione si lancia quando si fa clic su un nodo lista 
    Private Sub initializeList(ByVal oneList As dalrebexContactsLists)
        ' The mirror of initializeContact for a list node. Members are fetched per list from
        ' WSOperations rather than read from the cache, then every cached contact is shown with a
        ' check on the members.
        Dim isChecked As Boolean = False
        Dim hasContacts As Boolean = False
        Dim listContacts As dalrebexContacts()

        ' Showing a list clears the contact tab.
        setContactButtonsState("IDLE")
        Me.ckListContacts.Items.Clear()
        ' The wait cursor covers only the loadListContacts call, which runs on the UI thread.
        Me.Cursor = Cursors.WaitCursor
        listContacts = WSOperations.loadListContacts(oneList.contactsListId) 'richiama i contatti abbinati a una lista
        Me.Cursor = Cursors.Default
        If Not (oneList Is Nothing) Then
            txtContactsListID.Text = oneList.contactsListId
            txtListName.Text = oneList.contactsListName
            txtListDescription.Text = oneList.contactsListDescription
            ' A Nothing member array leaves every contact unchecked.
            hasContacts = Not (listContacts Is Nothing)
        End If


        'SE esiste almeno un contatto abbinato da una lista e se l'ID di un contatto coincide con 
        'l'ID di quelli abbinati, il contatto nella lista dei contati riceve un segno di spunta

        If Not (globalContacts Is Nothing) Then
            For Each contact As dalrebexContacts In globalContacts
                isChecked = False
                If hasContacts Then
                    For Each c As dalrebexContacts In listContacts
                        ' Matching is by contactId, so contacts 4 and 9 returned for the list
                        ' check exactly those two entries among the cached contacts.
                        If c.contactId = contact.contactId Then
                            isChecked = True
                        End If
                    Next

                End If
                ' saveOrUpdateList reads contactId back from the dalrebexContact member of these
                ' wrapped items.
                Me.ckListContacts.Items.Add(New netDALREBEXContact(contact), isChecked)
            Next
        End If

    End Sub

    ''' <summary>
    ''' The two group nodes are matched by their text, one level below the root, before the parent
    ''' test. Clicking the root or a group resets both tabs to IDLE.
    ''' </summary>
    Private Sub TreeView_NodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView.NodeMouseClick
        'Se si clicca su un nodo figlio...
        If e.Node.Parent Is Nothing = False Then
            ' The Level test keeps a list whose name is "Contatti" (level 2) from being taken as
            ' the group node; it falls through to the Parent.Text = "Liste" branch instead.
            If e.Node.Text = "Contatti" And e.Node.Level = 1 Then
                Me.TabControl.SelectTab(0)
                Me.currentState = "IDLE"
                setContactButtonsState(Me.currentState)
                setListButtonsState(Me.currentState)
            ElseIf e.Node.Text = "Liste" And e.Node.Level = 1 Then
                Me.TabControl.SelectTab(1)
                Me.currentState = "IDLE"
                setContactButtonsState(Me.currentState)
                setListButtonsState(Me.currentState)
            ElseIf e.Node.Parent.Text = "Contatti" Then
                currentState = "SHOW"
                setContactButtonsState(currentState)
                'Se è un contatto lancio la funzione che carica i dati del contatto
                Me.TabControl.SelectTab(0)
                ' The node Name is a string and is converted to the Integer parameter of
                ' lookupContact. A missing id yields Nothing, which initializeContact accepts.
                initializeContact(Me.lookupContact(e.Node.Name))
            ElseIf e.Node.Parent.Text = "Liste" Then
                currentListState = "SHOW"
                setListButtonsState(currentListState)
                Me.TabControl.SelectTab(1)
                'Se è una lista lancio la funzione che carica i dati 
                initializeList(Me.lookupList(e.Node.Name))

            Else
                ' Any other child node resets both tabs as a group click does.
                Me.currentState = "IDLE"
                setContactButtonsState(Me.currentState)
                setListButtonsState(Me.currentState)
            End If
        Else
            ' The root has no Parent, which is why this test comes before any use of
            ' e.Node.Parent.
            Me.currentState = "IDLE"
            setContactButtonsState(Me.currentState)
            setListButtonsState(Me.currentState)
        End If
    End Sub

    ''' <summary>
    ''' A linear scan of the cache. With duplicate ids the last match wins, and with no match or a
    ''' Nothing cache the function returns Nothing, the default for an unassigned function result.
    ''' </summary>
    Private Function lookupContact(ByVal contactId As Integer) As dalrebexContacts
        If Not (Me.globalContacts Is Nothing) Then
            For Each c As dalrebexContacts In Me.globalContacts
                If c.contactId = contactId Then
                    lookupContact = c
                End If
            Next
        End If
    End Function

    ''' <summary>
    ''' The same scan as lookupContact over the list cache: the last match wins, otherwise Nothing.
    ''' </summary>
    Private Function lookupList(ByVal contactsListId As Integer) As dalrebexContactsLists
        If Not (Me.globalContactsLists Is Nothing) Then
            For Each l As dalrebexContactsLists In Me.globalContactsLists
                If l.contactsListId = contactsListId Then
                    lookupList = l
                End If
            Next
        End If
    End Function
#Region " Set the Button State - Contacts "
    ''' <summary>
    ''' Turns a contact-tab mode into read-only and enabled flags; any string other than the four
    ''' known ones leaves the controls untouched.
    ''' </summary>
    Private Sub setContactButtonsState(ByVal state As String)
        ' EDIT unlocks the fields but keeps their text, so the user edits the values that
        ' initializeContact loaded.
        If state = "EDIT" Then
            txtFirstName.ReadOnly = False
            txtLastName.ReadOnly = False
            txtEmail.ReadOnly = False
            txtNote.ReadOnly = False
            txtPhone.ReadOnly = False
            cmdSaveContact.Enabled = True
            cmdCancel.Enabled = True
            cmdEditContact.Enabled = False
            cmdNewContact.Enabled = False
            cmdDeleteContact.Enabled = False
            ckListCollection.Enabled = True
        ElseIf state = "SHOW" Then
            txtFirstName.ReadOnly = True
            txtLastName.ReadOnly = True
            txtEmail.ReadOnly = True
            txtNote.ReadOnly = True
            txtPhone.ReadOnly = True
            cmdSaveContact.Enabled = False
            cmdCancel.Enabled = False
            cmdEditContact.Enabled = True
            cmdNewContact.Enabled = True
            cmdDeleteContact.Enabled = True
            ckListCollection.Enabled = False
        ElseIf state = "IDLE" Then
            txtFirstName.ReadOnly = True
            txtLastName.ReadOnly = True
            txtEmail.ReadOnly = True
            txtNote.ReadOnly = True
            txtPhone.ReadOnly = True
            txtFirstName.Text = ""
            txtLastName.Text = ""
            txtEmail.Text = ""
            txtNote.Text = ""
            txtPhone.Text = ""

            cmdSaveContact.Enabled = False
            cmdCancel.Enabled = False
            cmdEditContact.Enabled = False
            cmdNewContact.Enabled = True
            cmdDeleteContact.Enabled = False
            ckListCollection.Items.Clear()
            ckListCollection.Enabled = False
        ElseIf state = "NEW" Then
            txtFirstName.ReadOnly = False
            txtFirstName.Text = ""
            txtLastName.ReadOnly = False
            txtLastName.Text = ""
            txtEmail.ReadOnly = False
            txtEmail.Text = ""
            txtNote.ReadOnly = False
            txtNote.Text = ""
            txtPhone.ReadOnly = False
            txtPhone.Text = ""
            ckListCollection.Items.Clear()
            'Rialimenta il checklistBox delle liste 
            If Not (globalContactsLists Is Nothing) Then
                For Each list As dalrebexContactsLists In globalContactsLists
                    ckListCollection.Items.Add(New netDALREBEXContactsList(list), False)
                Next
            End If

            cmdSaveContact.Enabled = True
            cmdCancel.Enabled = True
            cmdEditContact.Enabled = False
            cmdNewContact.Enabled = False
            cmdDeleteContact.Enabled = False
            ckListCollection.Enabled = True
        End If
    End Sub
#End Region

#Region " Set Button State - Contacts' List "
    'La funzione seguente gestisce Salva - Cancella - Nuovo - Annulla - Modifica del lato lista
    Private Sub setListButtonsState(ByVal state As String)
        ' The list-tab counterpart of setContactButtonsState, driven by the same four mode
        ' strings.
        If state = "EDIT" Then
            txtListName.ReadOnly = True
            txtListDescription.ReadOnly = True
            cmdSaveList.Enabled = True
            cmdCancelList.Enabled = True
            cmdEditList.Enabled = False
            cmdNewList.Enabled = False
            cmdDeleteList.Enabled = False
            ckListContacts.Enabled = True
        ElseIf state = "SHOW" Then
            txtListName.ReadOnly = True
            txtListDescription.ReadOnly = True
            cmdSaveList.Enabled = False
            cmdCancelList.Enabled = False
            cmdEditList.Enabled = True
            cmdNewList.Enabled = True
            cmdDeleteList.Enabled = True
            ckListContacts.Enabled = False
        ElseIf state = "IDLE" Then
            txtListName.ReadOnly = True
            txtListName.Text = ""
            txtListDescription.ReadOnly = True
            txtListDescription.Text = ""
            cmdSaveList.Enabled = False
            cmdCancelList.Enabled = False
            cmdEditList.Enabled = False
            cmdNewList.Enabled = True
            cmdDeleteList.Enabled = False
            ckListContacts.Items.Clear()
            ckListContacts.Enabled = False
        ElseIf state = "NEW" Then
            txtListName.ReadOnly = False
            txtListName.Text = ""
            txtListDescription.ReadOnly = False
            txtListDescription.Text = ""
            ckListContacts.Items.Clear()
            If Not (globalContacts Is Nothing) Then
                For Each contact As dalrebexContacts In globalContacts
                    ckListContacts.Items.Add(New netDALREBEXContact(contact), False)
                Next
            End If
            cmdSaveList.Enabled = True
            cmdCancelList.Enabled = True
            cmdEditList.Enabled = False
            cmdNewList.Enabled = False
            cmdDeleteList.Enabled = False
            ckListContacts.Enabled = True
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Builds the contact to send from the text fields and the checked lists, calls saveContact or
    ''' updateContact according to currentState, then reloads and shows the tab in SHOW mode.
    ''' </summary>
    Private Sub saveOrUpdateContact()
        Dim contacttoSave As dalrebexContacts
        Dim lists As dalrebexContactsLists()
        If currentState = "NEW" Then
            'Per NUOVO MODO NEW aggiungo un oggetto con tutti i campi vuoti e poi inserisco i valori
            contacttoSave = New dalrebexContacts
        ElseIf currentState = "EDIT" Then
            ' EDIT relies on txtContactId still holding the id that initializeContact wrote for
            ' the shown contact, and it updates the cached object in place.
            contacttoSave = lookupContact(txtContactId.Text)
        End If
        contacttoSave.firstName = txtFirstName.Text
        contacttoSave.lastName = txtLastName.Text
        contacttoSave.email = txtEmail.Text
        contacttoSave.note = txtNote.Text
        contacttoSave.phoneNumber = txtPhone.Text
        'Resize list to the number of checked elements
        ReDim lists(ckListCollection.CheckedItems.Count - 1)
        For i = 0 To ckListCollection.CheckedIndices.Count - 1
            lists(i) = ckListCollection.CheckedItems(i).dalrebexList 'associa al contatto la lista selezionata
        Next
        ' The whole membership set is replaced by the checked lists. Three checked out of five
        ' gives an array of three.
        contacttoSave.dalrebexContactsListsList = lists
        Me.Cursor = Cursors.WaitCursor
        If currentState = "NEW" Then
            WSOperations.saveContact(contacttoSave)
            ' After saveContact returns, the id box is filled from the object's contactId.
            txtContactId.Text = contacttoSave.contactId
        ElseIf currentState = "EDIT" Then
            WSOperations.updateContact(contacttoSave)
        End If
        Me.Cursor = Cursors.Default
        ' The same preloadContacts, preloadLists and refreshData sequence follows every save and
        ' delete here, so the caches and the tree are rebuilt after each change.
        WSOperations.preloadContacts()
        WSOperations.preloadLists()
        refreshData()
        ' After a save, refreshData has rebuilt the tree and selected its root. The text fields
        ' still hold the values just typed, and txtContactId the id of the contact saved.
        currentState = "SHOW"
        setContactButtonsState(Me.currentState)
    End Sub

    ''' <summary>
    ''' The list-tab counterpart of saveOrUpdateContact; memberships are sent as an array of contact
    ''' ids through bindContactsToList.
    ''' </summary>
    Private Sub saveOrUpdateList()
        Dim listToSave As dalrebexContactsLists
        Dim ids() As Integer
        Dim newListId As Integer
        If currentListState = "NEW" Then
            listToSave = New dalrebexContactsLists
        ElseIf currentListState = "EDIT" Then
            ' EDIT looks up the cached list by the id in txtContactsListID, which initializeList
            ' filled.
            listToSave = lookupList(txtContactsListID.Text)
        End If
        listToSave.contactsListName = txtListName.Text
        listToSave.contactsListDescription = txtListDescription.Text
        ' Two checked contacts with ids 4 and 9 give ids = {4, 9}; none checked gives an empty
        ' array.
        ReDim ids(ckListContacts.CheckedItems.Count - 1)
        For i = 0 To ckListContacts.CheckedIndices.Count - 1
            ids(i) = ckListContacts.CheckedItems(i).dalrebexContact.contactId
        Next
        Me.Cursor = Cursors.WaitCursor
        If currentListState = "NEW" Then
            newListId = WSOperations.saveList(listToSave)
            txtContactsListID.Text = newListId
            ' Binding after a NEW save needs a positive id from saveList and at least one member.
            ' For example, saveList returning 12 with ids {4, 9} binds both, while an empty ids
            ' array skips the call.
            If (newListId > 0 And ids.Length > 0) Then
                WSOperations.bindContactsToList(newListId, ids)
            End If
        ElseIf currentListState = "EDIT" Then
            ' In EDIT, bindContactsToList is called with the list's id even when ids is empty.
            WSOperations.bindContactsToList(listToSave.contactsListId, ids)
        End If
        Me.Cursor = Cursors.Default
        WSOperations.preloadContacts()
        WSOperations.preloadLists()
        refreshData()
        ' Like the contact save, this ends in SHOW with the entered values still in the fields,
        ' after refreshData has selected the root.
        currentListState = "SHOW"
        setListButtonsState(Me.currentListState)
    End Sub

    ''' <summary>
    ''' Required fields are checked in the order last name, first name, phone, and the first empty
    ''' one stops the save; email and note may be blank.
    ''' </summary>
    Private Sub cmdSaveContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveContact.Click
        If (Trim(txtLastName.Text) = "") Then
            ' Focus is set before the modal box, so the cursor sits in the empty field once the
            ' box is closed.
            txtLastName.Focus()
            MsgBox("Il campo Cognome non può essere vuoto")
            Exit Sub
        End If
        If (Trim(txtFirstName.Text) = "") Then
            txtFirstName.Focus()
            MsgBox("Il campo Nome non può essere vuoto")
            Exit Sub
        End If

        If (Trim(txtPhone.Text) = "") Then
            txtPhone.Focus()
            MsgBox("Il campo Telefono non può essere vuoto")
            Exit Sub
        End If
        saveOrUpdateContact()
    End Sub

    ''' <summary>
    ''' Switching to NEW clears the contact fields and offers every list, unchecked.
    ''' </summary>
    Private Sub cmdNewContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewContact.Click
        currentState = "NEW"
        setContactButtonsState(currentState)
    End Sub

    ''' <summary>
    ''' EDIT keeps the shown values and unlocks them for changes.
    ''' </summary>
    Private Sub cmdEditContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditContact.Click
        currentState = "EDIT"
        setContactButtonsState(currentState)
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' A new contact that is cancelled leaves nothing shown, so nothing to edit or delete.
        currentState = If(currentState = "NEW", "IDLE", "SHOW")
        setContactButtonsState(currentState)
        ' refreshData re-reads both arrays and rebuilds the tree, ending with the root selected.
        refreshData()
    End Sub

    ''' <summary>
    ''' Deletes the shown list after a Yes/No confirmation, then reloads the data and resets both
    ''' tabs.
    ''' </summary>
    Private Sub cmdDeleteList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteList.Click
        If (MsgBox("Confermi la cancellazione della lista '" + txtListName.Text + "' ?", vbQuestion + vbYesNo) = vbYes) Then
            ' The id is taken from the text box that initializeList filled.
            WSOperations.deleteList(txtContactsListID.Text)
            WSOperations.preloadContacts()
            WSOperations.preloadLists()
            refreshData()
            ' Both tabs go to IDLE because the deleted list could appear as a checkbox in the
            ' contact tab.
            Me.currentState = "IDLE"
            setContactButtonsState(Me.currentState)
            setListButtonsState(Me.currentState)
        End If
    End Sub
    ''' <summary>
    ''' Deletes the shown contact after confirmation, using txtContactId, then reloads the data and
    ''' resets both tabs as a list delete does.
    ''' </summary>
    Private Sub cmdDeleteContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteContact.Click
        If (MsgBox("Confermi la cancellazione di '" + txtLastName.Text + ", " + txtFirstName.Text + "' ?", vbQuestion + vbYesNo) = vbYes) Then
            WSOperations.deleteContact(txtContactId.Text)
            WSOperations.preloadContacts()
            WSOperations.preloadLists()
            refreshData()
            Me.currentState = "IDLE"
            setContactButtonsState(Me.currentState)
            setListButtonsState(Me.currentState)
        End If
    End Sub

    ''' <summary>
    ''' EDIT enables Save, Cancel and the member checkboxes for the shown list.
    ''' </summary>
    Private Sub cmdEditList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditList.Click
        Me.currentListState = "EDIT"
        setListButtonsState(Me.currentListState)
    End Sub

    ''' <summary>
    ''' NEW clears the list fields and offers every cached contact, unchecked.
    ''' </summary>
    Private Sub cmdNewList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewList.Click
        Me.currentListState = "NEW"
        setListButtonsState(Me.currentListState)
    End Sub

    Private Sub cmdCancelList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelList.Click
        ' A cancelled NEW returns to IDLE, and any other mode, EDIT included, returns to SHOW.
        Me.currentListState = If(Me.currentListState = "NEW", "IDLE", "SHOW")
        setListButtonsState(Me.currentListState)
        refreshData()
    End Sub

    Private Sub cmdSaveList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveList.Click
        ' Both the list name and the description are required, and blank-only text counts as empty
        ' because of Trim.
        If (Trim(txtListName.Text) = "") Then
            txtListName.Focus()
            MsgBox("Il campo Nome della lista non può essere vuoto")
            Exit Sub
        End If
        If (Trim(txtListDescription.Text) = "") Then
            txtListDescription.Focus()
            MsgBox("Il campo Descrizione non può essere vuoto")
            Exit Sub
        End If
        saveOrUpdateList()
    End Sub


End Class
