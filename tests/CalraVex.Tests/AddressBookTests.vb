Imports System.Linq
Imports System.Reflection

''' <summary>The address book, opened from the send window after the start's preloads.</summary>
Public Class AddressBookTests
    Inherits ProgramTest

    ''' <summary>
    ''' The address book is reached through the base property, so it joins the windows the test
    ''' disposes; started() runs first so the main window has done its start before the book is
    ''' shown.
    ''' </summary>
    Private Function opened() As AddressBook
        started()
        addressBook.Show()
        Return addressBook
    End Function

    ''' <summary>Clicks the node with this text in the group Contatti (0) or Liste (1).</summary>
    Private Shared Sub click(ByVal book As AddressBook, ByVal group As Integer, ByVal text As String)
        ' Nodes(0) is the single root, and its children are the two groups. First throws if no
        ' node in the group carries the text, so a mislabelled node fails the test here instead of
        ' clicking nothing.
        Dim node As TreeNode = book.TreeView.Nodes(0).Nodes(group).Nodes.Cast(Of TreeNode).First(Function(n) n.Text = text)
        ' OnNodeMouseClick is protected, so it is invoked by reflection to raise NodeMouseClick as
        ' a real left click would. Setting SelectedNode raises the select events, not this one.
        GetType(TreeView).GetMethod("OnNodeMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(book.TreeView, {New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0)})
    End Sub

    ''' <summary>
    ''' Reads the contact's lists back from the service, so assertions check what was stored rather
    ''' than what the form shows.
    ''' </summary>
    Private Function listsOf(ByVal contactId As Integer) As IEnumerable(Of String)
        Return service.getContact("demo", "demo", contactId).dalrebexContactsListsList.Select(Function(l) l.contactsListName)
    End Function

    ''' <summary>
    ''' Reads the list's members back from the service as contact ids, comparable with the ids that
    ''' addContact returns.
    ''' </summary>
    Private Function membersOf(ByVal listId As Integer) As IEnumerable(Of Integer)
        Return service.getContactsByContactsList("demo", "demo", listId).Select(Function(c) c.contactId)
    End Function

    <Fact>
    Public Sub NewShowEditAndDeleteAContact()
        ' Created before opening so the check list already holds both lists; the test takes index
        ' 0 to be Clienti and index 1 Fornitori.
        addList("Clienti")
        addList("Fornitori")
        Dim book = opened()
        book.cmdNewContact.PerformClick()
        book.txtFirstName.Text = "Mario"
        book.txtLastName.Text = "Rossi"
        book.txtPhone.Text = "3331111111"
        book.ckListCollection.SetItemChecked(0, True)
        book.cmdSaveContact.PerformClick()
        ' Single also proves that the save created exactly one contact.
        Dim id As Integer = service.getContacts("demo", "demo").Single().contactId
        Assert.Equal({"Clienti"}, listsOf(id))

        ' Edit right after the save works on the contact just saved.
        book.cmdEditContact.PerformClick()
        ' Moving the tick from index 0 to index 1 checks that a save replaces the contact's lists
        ' instead of adding to them.
        book.txtPhone.Text = "3339999999"
        book.ckListCollection.SetItemChecked(0, False)
        book.ckListCollection.SetItemChecked(1, True)
        book.cmdSaveContact.PerformClick()
        Assert.Equal("3339999999", service.getContact("demo", "demo", id).phoneNumber)
        Assert.Equal({"Fornitori"}, listsOf(id))

        ' Clicking the node reloads the form from the selection, so the checks below prove the
        ' edited phone and ticks came back from storage.
        click(book, 0, "Rossi, Mario")
        Assert.Equal("3339999999", book.txtPhone.Text)
        Assert.Equal({False, True}, {book.ckListCollection.GetItemChecked(0), book.ckListCollection.GetItemChecked(1)})
        ' withDialogs answers Yes and returns every box's text, so this checks that exactly one
        ' confirmation appeared and what it said.
        Assert.Equal({"Confermi la cancellazione di 'Rossi, Mario' ?"}, withDialogs(DialogResult.Yes, Sub() book.cmdDeleteContact.PerformClick()))
        ' Once no contact is left the service returns Nothing, not an empty array.
        Assert.Null(service.getContacts("demo", "demo"))
        Assert.Empty(book.TreeView.Nodes(0).Nodes(0).Nodes)
    End Sub

    <Fact>
    Public Sub NewShowEditAndDeleteAList()
        Dim mario = addContact("Mario", "Rossi", "3331111111")
        Dim anna = addContact("Anna", "Bianchi", "3332222222")
        Dim book = opened()
        ' PerformClick acts only on a button that can be selected, so the tab holding the list
        ' buttons is brought forward first.
        book.TabControl.SelectedTab = book.tpListForm
        book.cmdNewList.PerformClick()
        book.txtListName.Text = "Clienti"
        book.txtListDescription.Text = "I clienti"
        ' Ticks the first contact in the check list, which the membership check below takes to be
        ' the first one added.
        book.ckListContacts.SetItemChecked(0, True)
        book.cmdSaveList.PerformClick()
        Dim list = service.getContactsLists("demo", "demo").Single()
        Assert.Equal("I clienti", list.contactsListDescription)
        Assert.Equal({mario}, membersOf(list.contactsListId))

        ' Edit right after the save works on the list just saved.
        book.cmdEditList.PerformClick()
        book.ckListContacts.SetItemChecked(0, False)
        book.ckListContacts.SetItemChecked(1, True)
        book.cmdSaveList.PerformClick()
        Assert.Equal({anna}, membersOf(list.contactsListId))

        click(book, 1, "Clienti")
        Assert.Equal("I clienti", book.txtListDescription.Text)
        Assert.Equal({False, True}, {book.ckListContacts.GetItemChecked(0), book.ckListContacts.GetItemChecked(1)})
        Assert.Equal({"Confermi la cancellazione della lista 'Clienti' ?"}, withDialogs(DialogResult.Yes, Sub() book.cmdDeleteList.PerformClick()))
        Assert.Null(service.getContactsLists("demo", "demo"))
        Assert.Empty(book.TreeView.Nodes(0).Nodes(1).Nodes)
    End Sub

    <Fact>
    Public Sub EachTabKeepsItsOwnEdit()
        Dim mario = addContact("Mario", "Rossi", "3331111111")
        Dim clienti = addList("Clienti")
        Dim book = opened()
        click(book, 0, "Rossi, Mario")
        book.cmdEditContact.PerformClick()
        book.txtPhone.Text = "3339999999"
        ' Starting and cancelling a new list on the other tab must not drop the contact edit in
        ' progress. The Single on the save's result proves the existing contact was updated, not a
        ' second one created.
        book.TabControl.SelectedTab = book.tpListForm
        book.cmdNewList.PerformClick()
        book.cmdCancelList.PerformClick()
        book.TabControl.SelectedTab = book.tpContactForm
        book.cmdSaveContact.PerformClick()
        Assert.Equal("3339999999", service.getContacts("demo", "demo").Single().phoneNumber)

        click(book, 1, "Clienti")
        book.cmdEditList.PerformClick()
        book.ckListContacts.SetItemChecked(0, True)
        ' Reverse case: a new contact begun while a list is being edited must not turn the list
        ' save into a new list. Assert.Single and the membership check prove the existing list got
        ' the tick made before switching tabs.
        book.TabControl.SelectedTab = book.tpContactForm
        book.cmdNewContact.PerformClick()
        book.TabControl.SelectedTab = book.tpListForm
        book.cmdSaveList.PerformClick()
        Assert.Single(service.getContactsLists("demo", "demo"))
        Assert.Equal({mario}, membersOf(clienti.contactsListId))
    End Sub

    <Fact>
    Public Sub CancellingANewRecordLeavesNothingToEditOrDelete()
        addContact("Mario", "Rossi", "3331111111")
        addList("Clienti")
        Dim book = opened()
        click(book, 0, "Rossi, Mario")
        ' Cancelling a new record after another was shown must not leave the earlier record
        ' selected.
        book.cmdNewContact.PerformClick()
        book.cmdCancel.PerformClick()
        ' Or is a Boolean or here, so the assertion fails if either button is still enabled.
        Assert.False(book.cmdEditContact.Enabled Or book.cmdDeleteContact.Enabled)
        click(book, 1, "Clienti")
        book.cmdNewList.PerformClick()
        book.cmdCancelList.PerformClick()
        Assert.False(book.cmdEditList.Enabled Or book.cmdDeleteList.Enabled)
    End Sub

    <Fact>
    Public Sub EmptyFieldsStopTheSave()
        Dim book = opened()
        ' Each failed save must show exactly one box, answered OK; Single throws on none or
        ' several.
        Dim trySave = Function(button As Button) withDialogs(DialogResult.OK, Sub() button.PerformClick()).Single()
        book.cmdNewContact.PerformClick()
        ' The order of the messages shows the fields are checked last name, first name, phone; for
        ' lists, name and then description.
        Assert.Equal("Il campo Cognome non può essere vuoto", trySave(book.cmdSaveContact))
        book.txtLastName.Text = "Rossi"
        Assert.Equal("Il campo Nome non può essere vuoto", trySave(book.cmdSaveContact))
        book.txtFirstName.Text = "Mario"
        Assert.Equal("Il campo Telefono non può essere vuoto", trySave(book.cmdSaveContact))
        book.TabControl.SelectedTab = book.tpListForm
        book.cmdNewList.PerformClick()
        Assert.Equal("Il campo Nome della lista non può essere vuoto", trySave(book.cmdSaveList))
        book.txtListName.Text = "Clienti"
        Assert.Equal("Il campo Descrizione non può essere vuoto", trySave(book.cmdSaveList))
        ' Both reads return Nothing, so no refused save stored anything.
        Assert.Null(service.getContacts("demo", "demo"))
        Assert.Null(service.getContactsLists("demo", "demo"))
    End Sub

    <Fact>
    Public Sub ClosingTheAddressBookReloadsTheSendWindow()
        Dim form = started()
        ' cmdAddressBook opens the book modally. It is not a message box, so it goes to the
        ' lambda, which must close it or the click never returns.
        withDialogs(DialogResult.OK, Sub() form.cmdAddressBook.PerformClick(),
                    Sub(dialog)
                        Dim book = DirectCast(dialog, AddressBook)
                        book.TabControl.SelectedTab = book.tpListForm
                        book.cmdNewList.PerformClick()
                        book.txtListName.Text = "Clienti"
                        book.txtListDescription.Text = "I clienti"
                        book.cmdSaveList.PerformClick()
                        book.TabControl.SelectedTab = book.tpContactForm
                        book.cmdNewContact.PerformClick()
                        book.txtFirstName.Text = "Mario"
                        book.txtLastName.Text = "Rossi"
                        book.txtPhone.Text = "3331111111"
                        book.cmdSaveContact.PerformClick()
                        ' Closing ends the modal loop, so PerformClick returns and the send window
                        ' reloads before the assertions.
                        book.Close()
                    End Sub)
        Assert.Equal({"Clienti"}, form.cboLists.Items.Cast(Of String))
        ' Column 2 of the grid holds the last name.
        Assert.Equal("Rossi", form.dgvContacts.Rows(0).Cells(2).Value)

        ' With the last contact and list deleted, the send window offers neither any more.
        withDialogs(DialogResult.OK, Sub() form.cmdAddressBook.PerformClick(),
                    Sub(dialog)
                        Dim book = DirectCast(dialog, AddressBook)
                        click(book, 0, "Rossi, Mario")
                        ' The book is in the shared handling list while the lambda runs, so the
                        ' inner timer skips it and only answers the confirmation box.
                        withDialogs(DialogResult.Yes, Sub() book.cmdDeleteContact.PerformClick())
                        click(book, 1, "Clienti")
                        withDialogs(DialogResult.Yes, Sub() book.cmdDeleteList.PerformClick())
                        book.Close()
                    End Sub)
        Assert.Empty(form.cboLists.Items)
        Assert.Equal(0, form.dgvContacts.Rows.Count)
    End Sub
End Class
