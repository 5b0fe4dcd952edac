<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddressBook
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddressBook))
        Me.TreeView = New System.Windows.Forms.TreeView
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.tpContactForm = New System.Windows.Forms.TabPage
        Me.cmdDeleteContact = New System.Windows.Forms.Button
        Me.cmdEditContact = New System.Windows.Forms.Button
        Me.cmdNewContact = New System.Windows.Forms.Button
        Me.txtContactId = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ckListCollection = New System.Windows.Forms.CheckedListBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdSaveContact = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.tpListForm = New System.Windows.Forms.TabPage
        Me.txtContactsListID = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtListDescription = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtListName = New System.Windows.Forms.TextBox
        Me.cmdDeleteList = New System.Windows.Forms.Button
        Me.cmdEditList = New System.Windows.Forms.Button
        Me.cmdNewList = New System.Windows.Forms.Button
        Me.cmdCancelList = New System.Windows.Forms.Button
        Me.cmdSaveList = New System.Windows.Forms.Button
        Me.ckListContacts = New System.Windows.Forms.CheckedListBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.CheckedListBox2 = New System.Windows.Forms.CheckedListBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.CheckedListBox3 = New System.Windows.Forms.CheckedListBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.CheckedListBox4 = New System.Windows.Forms.CheckedListBox
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TabControl.SuspendLayout()
        Me.tpContactForm.SuspendLayout()
        Me.tpListForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeView
        '
        Me.TreeView.Location = New System.Drawing.Point(12, 12)
        Me.TreeView.Name = "TreeView"
        Me.TreeView.Size = New System.Drawing.Size(195, 375)
        Me.TreeView.TabIndex = 0
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.tpContactForm)
        Me.TabControl.Controls.Add(Me.tpListForm)
        Me.TabControl.Location = New System.Drawing.Point(213, 12)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(425, 379)
        Me.TabControl.TabIndex = 30
        '
        'tpContactForm
        '
        Me.tpContactForm.Controls.Add(Me.cmdDeleteContact)
        Me.tpContactForm.Controls.Add(Me.cmdEditContact)
        Me.tpContactForm.Controls.Add(Me.cmdNewContact)
        Me.tpContactForm.Controls.Add(Me.txtContactId)
        Me.tpContactForm.Controls.Add(Me.Label7)
        Me.tpContactForm.Controls.Add(Me.Label6)
        Me.tpContactForm.Controls.Add(Me.ckListCollection)
        Me.tpContactForm.Controls.Add(Me.cmdCancel)
        Me.tpContactForm.Controls.Add(Me.cmdSaveContact)
        Me.tpContactForm.Controls.Add(Me.Label5)
        Me.tpContactForm.Controls.Add(Me.txtNote)
        Me.tpContactForm.Controls.Add(Me.Label4)
        Me.tpContactForm.Controls.Add(Me.txtEmail)
        Me.tpContactForm.Controls.Add(Me.Label3)
        Me.tpContactForm.Controls.Add(Me.txtPhone)
        Me.tpContactForm.Controls.Add(Me.Label2)
        Me.tpContactForm.Controls.Add(Me.txtLastName)
        Me.tpContactForm.Controls.Add(Me.Label1)
        Me.tpContactForm.Controls.Add(Me.txtFirstName)
        Me.tpContactForm.Location = New System.Drawing.Point(4, 22)
        Me.tpContactForm.Name = "tpContactForm"
        Me.tpContactForm.Padding = New System.Windows.Forms.Padding(3)
        Me.tpContactForm.Size = New System.Drawing.Size(417, 353)
        Me.tpContactForm.TabIndex = 0
        Me.tpContactForm.Text = "Contatto"
        Me.tpContactForm.UseVisualStyleBackColor = True
        '
        'cmdDeleteContact
        '
        Me.cmdDeleteContact.Location = New System.Drawing.Point(89, 315)
        Me.cmdDeleteContact.Name = "cmdDeleteContact"
        Me.cmdDeleteContact.Size = New System.Drawing.Size(75, 23)
        Me.cmdDeleteContact.TabIndex = 48
        Me.cmdDeleteContact.Text = "&Elimina"
        Me.cmdDeleteContact.UseVisualStyleBackColor = True
        '
        'cmdEditContact
        '
        Me.cmdEditContact.Location = New System.Drawing.Point(170, 315)
        Me.cmdEditContact.Name = "cmdEditContact"
        Me.cmdEditContact.Size = New System.Drawing.Size(75, 23)
        Me.cmdEditContact.TabIndex = 47
        Me.cmdEditContact.Text = "&Modifica"
        Me.cmdEditContact.UseVisualStyleBackColor = True
        '
        'cmdNewContact
        '
        Me.cmdNewContact.Location = New System.Drawing.Point(8, 315)
        Me.cmdNewContact.Name = "cmdNewContact"
        Me.cmdNewContact.Size = New System.Drawing.Size(75, 23)
        Me.cmdNewContact.TabIndex = 46
        Me.cmdNewContact.Text = "&Nuovo"
        Me.cmdNewContact.UseVisualStyleBackColor = True
        '
        'txtContactId
        '
        Me.txtContactId.Location = New System.Drawing.Point(332, 117)
        Me.txtContactId.Name = "txtContactId"
        Me.txtContactId.ReadOnly = True
        Me.txtContactId.Size = New System.Drawing.Size(75, 20)
        Me.txtContactId.TabIndex = 45
        Me.txtContactId.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(63, 138)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(270, 13)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "Selezionare le liste a cui si desidera associare il contatto"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(31, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "Liste"
        '
        'ckListCollection
        '
        Me.ckListCollection.CheckOnClick = True
        Me.ckListCollection.Enabled = False
        Me.ckListCollection.FormattingEnabled = True
        Me.ckListCollection.Location = New System.Drawing.Point(66, 160)
        Me.ckListCollection.Name = "ckListCollection"
        Me.ckListCollection.Size = New System.Drawing.Size(341, 139)
        Me.ckListCollection.TabIndex = 42
        '
        'cmdCancel
        '
        Me.cmdCancel.Enabled = False
        Me.cmdCancel.Location = New System.Drawing.Point(331, 315)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 41
        Me.cmdCancel.Text = "Annulla"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdSaveContact
        '
        Me.cmdSaveContact.Location = New System.Drawing.Point(251, 315)
        Me.cmdSaveContact.Name = "cmdSaveContact"
        Me.cmdSaveContact.Size = New System.Drawing.Size(75, 23)
        Me.cmdSaveContact.TabIndex = 40
        Me.cmdSaveContact.Text = "&Salva"
        Me.cmdSaveContact.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(31, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Note"
        '
        'txtNote
        '
        Me.txtNote.Location = New System.Drawing.Point(66, 66)
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ReadOnly = True
        Me.txtNote.Size = New System.Drawing.Size(341, 49)
        Me.txtNote.TabIndex = 38
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(222, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "e-mail"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(262, 40)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(144, 20)
        Me.txtEmail.TabIndex = 36
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Telefono"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(66, 40)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.ReadOnly = True
        Me.txtPhone.Size = New System.Drawing.Size(81, 20)
        Me.txtPhone.TabIndex = 34
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(205, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Cognome"
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(263, 14)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.ReadOnly = True
        Me.txtLastName.Size = New System.Drawing.Size(144, 20)
        Me.txtLastName.TabIndex = 32
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Nome"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(66, 14)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.ReadOnly = True
        Me.txtFirstName.Size = New System.Drawing.Size(117, 20)
        Me.txtFirstName.TabIndex = 30
        '
        'tpListForm
        '
        Me.tpListForm.Controls.Add(Me.txtContactsListID)
        Me.tpListForm.Controls.Add(Me.Label31)
        Me.tpListForm.Controls.Add(Me.Label29)
        Me.tpListForm.Controls.Add(Me.txtListDescription)
        Me.tpListForm.Controls.Add(Me.Label30)
        Me.tpListForm.Controls.Add(Me.txtListName)
        Me.tpListForm.Controls.Add(Me.cmdDeleteList)
        Me.tpListForm.Controls.Add(Me.cmdEditList)
        Me.tpListForm.Controls.Add(Me.cmdNewList)
        Me.tpListForm.Controls.Add(Me.cmdCancelList)
        Me.tpListForm.Controls.Add(Me.cmdSaveList)
        Me.tpListForm.Controls.Add(Me.ckListContacts)
        Me.tpListForm.Location = New System.Drawing.Point(4, 22)
        Me.tpListForm.Name = "tpListForm"
        Me.tpListForm.Padding = New System.Windows.Forms.Padding(3)
        Me.tpListForm.Size = New System.Drawing.Size(417, 353)
        Me.tpListForm.TabIndex = 1
        Me.tpListForm.Text = "Lista"
        Me.tpListForm.UseVisualStyleBackColor = True
        '
        'txtContactsListID
        '
        Me.txtContactsListID.Location = New System.Drawing.Point(32, 188)
        Me.txtContactsListID.Name = "txtContactsListID"
        Me.txtContactsListID.Size = New System.Drawing.Size(100, 20)
        Me.txtContactsListID.TabIndex = 59
        Me.txtContactsListID.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(22, 70)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 13)
        Me.Label31.TabIndex = 58
        Me.Label31.Text = "Membri"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(2, 47)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(62, 13)
        Me.Label29.TabIndex = 57
        Me.Label29.Text = "Descrizione"
        '
        'txtListDescription
        '
        Me.txtListDescription.Location = New System.Drawing.Point(66, 44)
        Me.txtListDescription.Multiline = True
        Me.txtListDescription.Name = "txtListDescription"
        Me.txtListDescription.ReadOnly = True
        Me.txtListDescription.Size = New System.Drawing.Size(341, 20)
        Me.txtListDescription.TabIndex = 56
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(29, 22)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 13)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "Nome"
        '
        'txtListName
        '
        Me.txtListName.Location = New System.Drawing.Point(65, 18)
        Me.txtListName.Name = "txtListName"
        Me.txtListName.ReadOnly = True
        Me.txtListName.Size = New System.Drawing.Size(341, 20)
        Me.txtListName.TabIndex = 54
        '
        'cmdDeleteList
        '
        Me.cmdDeleteList.Location = New System.Drawing.Point(89, 315)
        Me.cmdDeleteList.Name = "cmdDeleteList"
        Me.cmdDeleteList.Size = New System.Drawing.Size(75, 23)
        Me.cmdDeleteList.TabIndex = 53
        Me.cmdDeleteList.Text = "&Elimina"
        Me.cmdDeleteList.UseVisualStyleBackColor = True
        '
        'cmdEditList
        '
        Me.cmdEditList.Location = New System.Drawing.Point(170, 315)
        Me.cmdEditList.Name = "cmdEditList"
        Me.cmdEditList.Size = New System.Drawing.Size(75, 23)
        Me.cmdEditList.TabIndex = 52
        Me.cmdEditList.Text = "&Modifica"
        Me.cmdEditList.UseVisualStyleBackColor = True
        '
        'cmdNewList
        '
        Me.cmdNewList.Location = New System.Drawing.Point(8, 315)
        Me.cmdNewList.Name = "cmdNewList"
        Me.cmdNewList.Size = New System.Drawing.Size(75, 23)
        Me.cmdNewList.TabIndex = 51
        Me.cmdNewList.Text = "&Nuovo"
        Me.cmdNewList.UseVisualStyleBackColor = True
        '
        'cmdCancelList
        '
        Me.cmdCancelList.Enabled = False
        Me.cmdCancelList.Location = New System.Drawing.Point(331, 315)
        Me.cmdCancelList.Name = "cmdCancelList"
        Me.cmdCancelList.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancelList.TabIndex = 50
        Me.cmdCancelList.Text = "Annulla"
        Me.cmdCancelList.UseVisualStyleBackColor = True
        '
        'cmdSaveList
        '
        Me.cmdSaveList.Location = New System.Drawing.Point(251, 315)
        Me.cmdSaveList.Name = "cmdSaveList"
        Me.cmdSaveList.Size = New System.Drawing.Size(75, 23)
        Me.cmdSaveList.TabIndex = 49
        Me.cmdSaveList.Text = "&Salva"
        Me.cmdSaveList.UseVisualStyleBackColor = True
        '
        'ckListContacts
        '
        Me.ckListContacts.CheckOnClick = True
        Me.ckListContacts.FormattingEnabled = True
        Me.ckListContacts.Location = New System.Drawing.Point(66, 70)
        Me.ckListContacts.Name = "ckListContacts"
        Me.ckListContacts.Size = New System.Drawing.Size(341, 229)
        Me.ckListContacts.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(89, 315)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 48
        Me.Button1.Text = "&Elimina"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(170, 315)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 47
        Me.Button2.Text = "&Modifica"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(8, 315)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 46
        Me.Button3.Text = "&Nuovo"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(331, 315)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "Annulla"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(332, 117)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(75, 20)
        Me.TextBox1.TabIndex = 45
        Me.TextBox1.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(63, 138)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(270, 13)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "Selezionare le liste a cui si desidera associare il contatto"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(31, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Liste"
        '
        'CheckedListBox2
        '
        Me.CheckedListBox2.Enabled = False
        Me.CheckedListBox2.FormattingEnabled = True
        Me.CheckedListBox2.Location = New System.Drawing.Point(66, 160)
        Me.CheckedListBox2.Name = "CheckedListBox2"
        Me.CheckedListBox2.Size = New System.Drawing.Size(341, 139)
        Me.CheckedListBox2.TabIndex = 42
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(251, 315)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 40
        Me.Button5.Text = "&Salva"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(31, 69)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 13)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Note"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(66, 66)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(341, 49)
        Me.TextBox2.TabIndex = 38
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(222, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 13)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "e-mail"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(262, 40)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(144, 20)
        Me.TextBox3.TabIndex = 36
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Telefono"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(66, 40)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(81, 20)
        Me.TextBox4.TabIndex = 34
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(205, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Cognome"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(263, 14)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(144, 20)
        Me.TextBox5.TabIndex = 32
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(25, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "Nome"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(66, 14)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(117, 20)
        Me.TextBox6.TabIndex = 30
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(89, 315)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 48
        Me.Button6.Text = "&Elimina"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(170, 315)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 47
        Me.Button7.Text = "&Modifica"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(8, 315)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 46
        Me.Button9.Text = "&Nuovo"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(332, 117)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(75, 20)
        Me.TextBox7.TabIndex = 45
        Me.TextBox7.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(63, 138)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(270, 13)
        Me.Label15.TabIndex = 44
        Me.Label15.Text = "Selezionare le liste a cui si desidera associare il contatto"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(31, 160)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 13)
        Me.Label16.TabIndex = 43
        Me.Label16.Text = "Liste"
        '
        'CheckedListBox3
        '
        Me.CheckedListBox3.Enabled = False
        Me.CheckedListBox3.FormattingEnabled = True
        Me.CheckedListBox3.Location = New System.Drawing.Point(66, 160)
        Me.CheckedListBox3.Name = "CheckedListBox3"
        Me.CheckedListBox3.Size = New System.Drawing.Size(341, 139)
        Me.CheckedListBox3.TabIndex = 42
        '
        'Button10
        '
        Me.Button10.Enabled = False
        Me.Button10.Location = New System.Drawing.Point(331, 315)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 41
        Me.Button10.Text = "Annulla"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(251, 315)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 40
        Me.Button11.Text = "&Salva"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(31, 69)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 13)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "Note"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(66, 66)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(341, 49)
        Me.TextBox8.TabIndex = 38
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(222, 44)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 13)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "e-mail"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(262, 40)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(144, 20)
        Me.TextBox9.TabIndex = 36
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 43)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 13)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Telefono"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(66, 40)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(81, 20)
        Me.TextBox10.TabIndex = 34
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(205, 18)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 13)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "Cognome"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(263, 14)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(144, 20)
        Me.TextBox11.TabIndex = 32
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(25, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 13)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "Nome"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(66, 14)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(117, 20)
        Me.TextBox12.TabIndex = 30
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(89, 315)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 48
        Me.Button12.Text = "&Elimina"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(170, 315)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 47
        Me.Button13.Text = "&Modifica"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(8, 315)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 46
        Me.Button14.Text = "&Nuovo"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(332, 117)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(75, 20)
        Me.TextBox13.TabIndex = 45
        Me.TextBox13.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(63, 138)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(270, 13)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "Selezionare le liste a cui si desidera associare il contatto"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(31, 160)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 13)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Liste"
        '
        'CheckedListBox4
        '
        Me.CheckedListBox4.Enabled = False
        Me.CheckedListBox4.FormattingEnabled = True
        Me.CheckedListBox4.Location = New System.Drawing.Point(66, 160)
        Me.CheckedListBox4.Name = "CheckedListBox4"
        Me.CheckedListBox4.Size = New System.Drawing.Size(341, 139)
        Me.CheckedListBox4.TabIndex = 42
        '
        'Button15
        '
        Me.Button15.Enabled = False
        Me.Button15.Location = New System.Drawing.Point(331, 315)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 23)
        Me.Button15.TabIndex = 41
        Me.Button15.Text = "Annulla"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(251, 315)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 40
        Me.Button16.Text = "&Salva"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(31, 69)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 13)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "Note"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(66, 66)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(341, 49)
        Me.TextBox14.TabIndex = 38
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(222, 44)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(34, 13)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "e-mail"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(262, 40)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(144, 20)
        Me.TextBox15.TabIndex = 36
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(12, 43)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(49, 13)
        Me.Label26.TabIndex = 35
        Me.Label26.Text = "Telefono"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(66, 40)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(81, 20)
        Me.TextBox16.TabIndex = 34
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(205, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(52, 13)
        Me.Label27.TabIndex = 33
        Me.Label27.Text = "Cognome"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(263, 14)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(144, 20)
        Me.TextBox17.TabIndex = 32
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(25, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 13)
        Me.Label28.TabIndex = 31
        Me.Label28.Text = "Nome"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(66, 14)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(117, 20)
        Me.TextBox18.TabIndex = 30
        '
        'AddressBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(646, 397)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.TreeView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddressBook"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rubrica"
        Me.TabControl.ResumeLayout(False)
        Me.tpContactForm.ResumeLayout(False)
        Me.tpContactForm.PerformLayout()
        Me.tpListForm.ResumeLayout(False)
        Me.tpListForm.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TreeView As System.Windows.Forms.TreeView
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents tpContactForm As System.Windows.Forms.TabPage
    Friend WithEvents tpListForm As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ckListCollection As System.Windows.Forms.CheckedListBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSaveContact As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtContactId As System.Windows.Forms.TextBox
    Friend WithEvents cmdNewContact As System.Windows.Forms.Button
    Friend WithEvents cmdDeleteContact As System.Windows.Forms.Button
    Friend WithEvents cmdEditContact As System.Windows.Forms.Button
    Friend WithEvents ckListContacts As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtListDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtListName As System.Windows.Forms.TextBox
    Friend WithEvents cmdDeleteList As System.Windows.Forms.Button
    Friend WithEvents cmdEditList As System.Windows.Forms.Button
    Friend WithEvents cmdNewList As System.Windows.Forms.Button
    Friend WithEvents cmdCancelList As System.Windows.Forms.Button
    Friend WithEvents cmdSaveList As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckedListBox3 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CheckedListBox4 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtContactsListID As System.Windows.Forms.TextBox
End Class
