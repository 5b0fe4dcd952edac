Imports System.Linq

''' <summary>The lookups and the login that the jobs rest on.</summary>
Public Class RuleTests
    Inherits ProgramTest

    <Fact>
    Public Sub SelectedContactsIdsAreJoinedWithSemicolons()
        ' The middle contact only fills the row between the two whose ids are checked.
        Dim first = addContact("Mario", "Rossi", "3331111111")
        addContact("Anna", "Bianchi", "3332222222")
        Dim third = addContact("Luca", "Verdi", "3333333333")
        Dim form = started()
        ' With nothing checked the result is an empty string.
        Assert.Equal("", WSOperations.getSelectedContactsID())
        form.dgvContacts.Rows(0).Cells(0).Value = True
        form.dgvContacts.Rows(2).Cells(0).Value = True
        ' Grid rows follow the order the contacts were added, so rows 0 and 2 give the first and
        ' third ids, joined in row order by single semicolons.
        Assert.Equal(first & ";" & third, WSOperations.getSelectedContactsID())
    End Sub

    <Fact>
    Public Sub NamesResolveToIdsAndUnknownNamesToZero()
        Dim clienti = addList("Clienti")
        started()
        Assert.Equal(2, WSOperations.resolveMessageTypeName("SMS PRO"))
        ' Names the service does not offer resolve to 0 instead of raising an error.
        Assert.Equal(0, WSOperations.resolveMessageTypeName("MMS"))
        Assert.Equal(clienti.contactsListId, WSOperations.resolveListName("Clienti"))
        Assert.Equal(0, WSOperations.resolveListName("Fornitori"))
    End Sub

    <Fact>
    Public Sub WrongPasswordLeavesThePreloadsEmpty()
        addList("Clienti")
        addContact("Mario", "Rossi", "3331111111")
        saveSettings("demo", "sbagliata")
        Dim form = started()
        ' A rejected password makes the login return False and leaves every preload empty.
        Assert.False(WSOperations.initWebService())
        Assert.Empty(form.cboMessageType.Items)
        Assert.Empty(form.cboSenderNames.Items)
        Assert.Empty(form.cboLists.Items)
        Assert.Equal(0, form.dgvContacts.Rows.Count)
    End Sub
End Class
