Partial Class NameAddressData
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents LabelFirstName As System.Windows.Forms.Label
    Friend WithEvents LabelLastName As System.Windows.Forms.Label
    Friend WithEvents TextBoxLastName As System.Windows.Forms.TextBox
    Friend WithEvents LabelAddress As System.Windows.Forms.Label
    Friend WithEvents TextBoxAddress As System.Windows.Forms.TextBox
    Friend WithEvents LabelAddressContinued As System.Windows.Forms.Label
    Friend WithEvents TextBoxAddressContinued As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents LabelCity As System.Windows.Forms.Label
    Friend WithEvents TextBoxCity As System.Windows.Forms.TextBox
    Friend WithEvents LabelState As System.Windows.Forms.Label
    Friend WithEvents TextBoxState As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFirstName As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxZip As System.Windows.Forms.TextBox
    Friend WithEvents MenuViewName As System.Windows.Forms.MenuItem
    Friend WithEvents ButtonEnter As System.Windows.Forms.Button
    Friend WithEvents LabelPhone As System.Windows.Forms.Label
    Friend WithEvents TextBoxPhone As System.Windows.Forms.TextBox
    Friend WithEvents LabelWorkPhone As System.Windows.Forms.Label
    Friend WithEvents TextBoxWorkPhone As System.Windows.Forms.TextBox
    Friend WithEvents LabelCellPhone As System.Windows.Forms.Label
    Friend WithEvents TextBoxCellPhone As System.Windows.Forms.TextBox
    Friend WithEvents LabelEmail As System.Windows.Forms.Label
    Friend WithEvents TextBoxEmail As System.Windows.Forms.TextBox
    Friend WithEvents LabelAverage As System.Windows.Forms.Label
    Friend WithEvents TextBoxAverage As System.Windows.Forms.TextBox
    Friend WithEvents LabelZip As System.Windows.Forms.Label
    Friend WithEvents LabelFullName As System.Windows.Forms.Label
    Friend WithEvents MenuAddAName As System.Windows.Forms.MenuItem
    Friend WithEvents LabelNameCount As System.Windows.Forms.Label
    Friend WithEvents LabelRecordNumber As System.Windows.Forms.Label
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents MenuItemView As System.Windows.Forms.MenuItem
    Friend WithEvents MenuSaveName As System.Windows.Forms.MenuItem
    Friend WithEvents MenuConvertNameList As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAdd As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemConvert As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSearch As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSearchForAName As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSearchFirstName As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSearchLastName As System.Windows.Forms.MenuItem
    Friend WithEvents LabelTextChanged As System.Windows.Forms.Label
    Friend WithEvents MenuItemSearchCity As System.Windows.Forms.MenuItem
    Friend WithEvents ButtonSaveName As System.Windows.Forms.Button
    Friend WithEvents ButtonViewName As System.Windows.Forms.Button
    Friend WithEvents ButtonUp1Name As System.Windows.Forms.Button
    Friend WithEvents ButtonDown1Name As System.Windows.Forms.Button
    Friend WithEvents MenuItemSearchAverage As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSearchStreetAddress As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSearchHomePhone As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSearchWorkPhone As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSearchCellPhone As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSearchEmailAddress As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItemView = New System.Windows.Forms.MenuItem
        Me.MenuViewName = New System.Windows.Forms.MenuItem
        Me.MenuItemSave = New System.Windows.Forms.MenuItem
        Me.MenuSaveName = New System.Windows.Forms.MenuItem
        Me.MenuItemAdd = New System.Windows.Forms.MenuItem
        Me.MenuAddAName = New System.Windows.Forms.MenuItem
        Me.MenuItemSearch = New System.Windows.Forms.MenuItem
        Me.MenuItemSearchForAName = New System.Windows.Forms.MenuItem
        Me.MenuItemSearchFirstName = New System.Windows.Forms.MenuItem
        Me.MenuItemSearchLastName = New System.Windows.Forms.MenuItem
        Me.MenuItemSearchCity = New System.Windows.Forms.MenuItem
        Me.MenuItemSearchAverage = New System.Windows.Forms.MenuItem
        Me.MenuItemSearchStreetAddress = New System.Windows.Forms.MenuItem
        Me.MenuItemSearchHomePhone = New System.Windows.Forms.MenuItem
        Me.MenuItemSearchWorkPhone = New System.Windows.Forms.MenuItem
        Me.MenuItemSearchCellPhone = New System.Windows.Forms.MenuItem
        Me.MenuItemSearchEmailAddress = New System.Windows.Forms.MenuItem
        Me.MenuItemConvert = New System.Windows.Forms.MenuItem
        Me.MenuConvertNameList = New System.Windows.Forms.MenuItem
        Me.LabelFirstName = New System.Windows.Forms.Label
        Me.TextBoxFirstName = New System.Windows.Forms.TextBox
        Me.LabelLastName = New System.Windows.Forms.Label
        Me.TextBoxLastName = New System.Windows.Forms.TextBox
        Me.LabelAddress = New System.Windows.Forms.Label
        Me.TextBoxAddress = New System.Windows.Forms.TextBox
        Me.LabelAddressContinued = New System.Windows.Forms.Label
        Me.TextBoxAddressContinued = New System.Windows.Forms.TextBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.ButtonEnter = New System.Windows.Forms.Button
        Me.LabelCity = New System.Windows.Forms.Label
        Me.TextBoxCity = New System.Windows.Forms.TextBox
        Me.LabelState = New System.Windows.Forms.Label
        Me.TextBoxState = New System.Windows.Forms.TextBox
        Me.LabelZip = New System.Windows.Forms.Label
        Me.TextBoxZip = New System.Windows.Forms.TextBox
        Me.LabelPhone = New System.Windows.Forms.Label
        Me.TextBoxPhone = New System.Windows.Forms.TextBox
        Me.LabelWorkPhone = New System.Windows.Forms.Label
        Me.TextBoxWorkPhone = New System.Windows.Forms.TextBox
        Me.LabelCellPhone = New System.Windows.Forms.Label
        Me.TextBoxCellPhone = New System.Windows.Forms.TextBox
        Me.LabelEmail = New System.Windows.Forms.Label
        Me.TextBoxEmail = New System.Windows.Forms.TextBox
        Me.LabelAverage = New System.Windows.Forms.Label
        Me.TextBoxAverage = New System.Windows.Forms.TextBox
        Me.LabelFullName = New System.Windows.Forms.Label
        Me.LabelNameCount = New System.Windows.Forms.Label
        Me.LabelRecordNumber = New System.Windows.Forms.Label
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.LabelTextChanged = New System.Windows.Forms.Label
        Me.ButtonSaveName = New System.Windows.Forms.Button
        Me.ButtonViewName = New System.Windows.Forms.Button
        Me.ButtonUp1Name = New System.Windows.Forms.Button
        Me.ButtonDown1Name = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemView, Me.MenuItemSave, Me.MenuItemAdd, Me.MenuItemSearch, Me.MenuItemConvert})
        '
        'MenuItemView
        '
        Me.MenuItemView.Index = 0
        Me.MenuItemView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuViewName})
        Me.MenuItemView.Text = "View"
        '
        'MenuViewName
        '
        Me.MenuViewName.Index = 0
        Me.MenuViewName.Text = "View Name in Main Name List"
        '
        'MenuItemSave
        '
        Me.MenuItemSave.Index = 1
        Me.MenuItemSave.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuSaveName})
        Me.MenuItemSave.Text = "Save"
        '
        'MenuSaveName
        '
        Me.MenuSaveName.Index = 0
        Me.MenuSaveName.Text = "Save the Current Name to Disk"
        '
        'MenuItemAdd
        '
        Me.MenuItemAdd.Index = 2
        Me.MenuItemAdd.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuAddAName})
        Me.MenuItemAdd.Text = "Add"
        '
        'MenuAddAName
        '
        Me.MenuAddAName.Index = 0
        Me.MenuAddAName.Text = "Add a Name to the End of the List"
        '
        'MenuItemSearch
        '
        Me.MenuItemSearch.Index = 3
        Me.MenuItemSearch.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemSearchForAName, Me.MenuItemSearchFirstName, Me.MenuItemSearchLastName, Me.MenuItemSearchCity, Me.MenuItemSearchStreetAddress, Me.MenuItemSearchHomePhone, Me.MenuItemSearchWorkPhone, Me.MenuItemSearchCellPhone, Me.MenuItemSearchEmailAddress, Me.MenuItemSearchAverage})
        Me.MenuItemSearch.Text = "Search"
        '
        'MenuItemSearchForAName
        '
        Me.MenuItemSearchForAName.Index = 0
        Me.MenuItemSearchForAName.Text = "Search for a First and Last Name"
        '
        'MenuItemSearchFirstName
        '
        Me.MenuItemSearchFirstName.Index = 1
        Me.MenuItemSearchFirstName.Text = "Search for a First Name only"
        '
        'MenuItemSearchLastName
        '
        Me.MenuItemSearchLastName.Index = 2
        Me.MenuItemSearchLastName.Text = "Search for a Last Name only"
        '
        'MenuItemSearchCity
        '
        Me.MenuItemSearchCity.Index = 3
        Me.MenuItemSearchCity.Text = "Search by City"
        '
        'MenuItemSearchAverage
        '
        Me.MenuItemSearchAverage.Index = 9
        Me.MenuItemSearchAverage.Text = "Search for an Average"
        '
        'MenuItemSearchStreetAddress
        '
        Me.MenuItemSearchStreetAddress.Index = 4
        Me.MenuItemSearchStreetAddress.Text = "Search for a Street Address"
        '
        'MenuItemSearchHomePhone
        '
        Me.MenuItemSearchHomePhone.Index = 5
        Me.MenuItemSearchHomePhone.Text = "Search for a Home Phone Number"
        '
        'MenuItemSearchWorkPhone
        '
        Me.MenuItemSearchWorkPhone.Index = 6
        Me.MenuItemSearchWorkPhone.Text = "Search for a Work Phone Number"
        '
        'MenuItemSearchCellPhone
        '
        Me.MenuItemSearchCellPhone.Index = 7
        Me.MenuItemSearchCellPhone.Text = "Search for a Cell Phone Number"
        '
        'MenuItemSearchEmailAddress
        '
        Me.MenuItemSearchEmailAddress.Index = 8
        Me.MenuItemSearchEmailAddress.Text = "Search for an Email Address"
        '
        'MenuItemConvert
        '
        Me.MenuItemConvert.Index = 4
        Me.MenuItemConvert.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuConvertNameList})
        Me.MenuItemConvert.Text = "Convert"
        '
        'MenuConvertNameList
        '
        Me.MenuConvertNameList.Index = 0
        Me.MenuConvertNameList.Text = "Convert Name List to Text Files"
        '
        'LabelFirstName
        '
        Me.LabelFirstName.Location = New System.Drawing.Point(8, 64)
        Me.LabelFirstName.Name = "LabelFirstName"
        Me.LabelFirstName.Size = New System.Drawing.Size(208, 16)
        Me.LabelFirstName.TabIndex = 0
        Me.LabelFirstName.Text = "First Name   (15 Char Max)"
        '
        'TextBoxFirstName
        '
        Me.TextBoxFirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFirstName.Location = New System.Drawing.Point(8, 80)
        Me.TextBoxFirstName.MaxLength = 15
        Me.TextBoxFirstName.Name = "TextBoxFirstName"
        Me.TextBoxFirstName.Size = New System.Drawing.Size(208, 22)
        Me.TextBoxFirstName.TabIndex = 1
        Me.TextBoxFirstName.Text = ""
        '
        'LabelLastName
        '
        Me.LabelLastName.Location = New System.Drawing.Point(8, 112)
        Me.LabelLastName.Name = "LabelLastName"
        Me.LabelLastName.Size = New System.Drawing.Size(208, 16)
        Me.LabelLastName.TabIndex = 2
        Me.LabelLastName.Text = "Last Name   (25 Char Max)"
        '
        'TextBoxLastName
        '
        Me.TextBoxLastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLastName.Location = New System.Drawing.Point(8, 128)
        Me.TextBoxLastName.MaxLength = 25
        Me.TextBoxLastName.Name = "TextBoxLastName"
        Me.TextBoxLastName.Size = New System.Drawing.Size(208, 22)
        Me.TextBoxLastName.TabIndex = 2
        Me.TextBoxLastName.Text = ""
        '
        'LabelAddress
        '
        Me.LabelAddress.Location = New System.Drawing.Point(8, 160)
        Me.LabelAddress.Name = "LabelAddress"
        Me.LabelAddress.Size = New System.Drawing.Size(208, 16)
        Me.LabelAddress.TabIndex = 4
        Me.LabelAddress.Text = "Address   (27 Char Max)"
        '
        'TextBoxAddress
        '
        Me.TextBoxAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAddress.Location = New System.Drawing.Point(8, 176)
        Me.TextBoxAddress.MaxLength = 27
        Me.TextBoxAddress.Name = "TextBoxAddress"
        Me.TextBoxAddress.Size = New System.Drawing.Size(208, 22)
        Me.TextBoxAddress.TabIndex = 3
        Me.TextBoxAddress.Text = ""
        '
        'LabelAddressContinued
        '
        Me.LabelAddressContinued.Location = New System.Drawing.Point(8, 208)
        Me.LabelAddressContinued.Name = "LabelAddressContinued"
        Me.LabelAddressContinued.Size = New System.Drawing.Size(100, 16)
        Me.LabelAddressContinued.TabIndex = 6
        Me.LabelAddressContinued.Text = "Address Continued"
        '
        'TextBoxAddressContinued
        '
        Me.TextBoxAddressContinued.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAddressContinued.Location = New System.Drawing.Point(8, 224)
        Me.TextBoxAddressContinued.MaxLength = 27
        Me.TextBoxAddressContinued.Name = "TextBoxAddressContinued"
        Me.TextBoxAddressContinued.Size = New System.Drawing.Size(208, 22)
        Me.TextBoxAddressContinued.TabIndex = 4
        Me.TextBoxAddressContinued.Text = ""
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.Location = New System.Drawing.Point(224, 72)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(328, 121)
        Me.ListBox2.TabIndex = 18
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(328, 200)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(112, 22)
        Me.TextBox5.TabIndex = 13
        Me.TextBox5.Text = ""
        '
        'ButtonEnter
        '
        Me.ButtonEnter.Location = New System.Drawing.Point(352, 232)
        Me.ButtonEnter.Name = "ButtonEnter"
        Me.ButtonEnter.TabIndex = 14
        Me.ButtonEnter.Text = "Enter"
        '
        'LabelCity
        '
        Me.LabelCity.Location = New System.Drawing.Point(8, 256)
        Me.LabelCity.Name = "LabelCity"
        Me.LabelCity.Size = New System.Drawing.Size(208, 16)
        Me.LabelCity.TabIndex = 12
        Me.LabelCity.Text = "City   (20 Char Max)"
        '
        'TextBoxCity
        '
        Me.TextBoxCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCity.Location = New System.Drawing.Point(8, 272)
        Me.TextBoxCity.MaxLength = 20
        Me.TextBoxCity.Name = "TextBoxCity"
        Me.TextBoxCity.Size = New System.Drawing.Size(208, 22)
        Me.TextBoxCity.TabIndex = 5
        Me.TextBoxCity.Text = ""
        '
        'LabelState
        '
        Me.LabelState.Location = New System.Drawing.Point(8, 304)
        Me.LabelState.Name = "LabelState"
        Me.LabelState.Size = New System.Drawing.Size(144, 16)
        Me.LabelState.TabIndex = 14
        Me.LabelState.Text = "State   (2 Char Max)"
        '
        'TextBoxState
        '
        Me.TextBoxState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxState.Location = New System.Drawing.Point(8, 320)
        Me.TextBoxState.MaxLength = 2
        Me.TextBoxState.Name = "TextBoxState"
        Me.TextBoxState.Size = New System.Drawing.Size(48, 22)
        Me.TextBoxState.TabIndex = 6
        Me.TextBoxState.Text = ""
        '
        'LabelZip
        '
        Me.LabelZip.Location = New System.Drawing.Point(8, 352)
        Me.LabelZip.Name = "LabelZip"
        Me.LabelZip.Size = New System.Drawing.Size(120, 16)
        Me.LabelZip.TabIndex = 16
        Me.LabelZip.Text = "Zip   (10 Char Max)"
        '
        'TextBoxZip
        '
        Me.TextBoxZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZip.Location = New System.Drawing.Point(8, 368)
        Me.TextBoxZip.MaxLength = 10
        Me.TextBoxZip.Name = "TextBoxZip"
        Me.TextBoxZip.Size = New System.Drawing.Size(128, 22)
        Me.TextBoxZip.TabIndex = 7
        Me.TextBoxZip.Text = ""
        '
        'LabelPhone
        '
        Me.LabelPhone.Location = New System.Drawing.Point(560, 64)
        Me.LabelPhone.Name = "LabelPhone"
        Me.LabelPhone.Size = New System.Drawing.Size(232, 16)
        Me.LabelPhone.TabIndex = 18
        Me.LabelPhone.Text = "Home Phone   xxx.xxx.xxxx   (16 Char Max)"
        '
        'TextBoxPhone
        '
        Me.TextBoxPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPhone.Location = New System.Drawing.Point(560, 80)
        Me.TextBoxPhone.MaxLength = 16
        Me.TextBoxPhone.Name = "TextBoxPhone"
        Me.TextBoxPhone.Size = New System.Drawing.Size(136, 22)
        Me.TextBoxPhone.TabIndex = 8
        Me.TextBoxPhone.Text = ""
        '
        'LabelWorkPhone
        '
        Me.LabelWorkPhone.Location = New System.Drawing.Point(560, 112)
        Me.LabelWorkPhone.Name = "LabelWorkPhone"
        Me.LabelWorkPhone.Size = New System.Drawing.Size(100, 16)
        Me.LabelWorkPhone.TabIndex = 20
        Me.LabelWorkPhone.Text = "Work Phone"
        '
        'TextBoxWorkPhone
        '
        Me.TextBoxWorkPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWorkPhone.Location = New System.Drawing.Point(560, 128)
        Me.TextBoxWorkPhone.MaxLength = 16
        Me.TextBoxWorkPhone.Name = "TextBoxWorkPhone"
        Me.TextBoxWorkPhone.Size = New System.Drawing.Size(136, 22)
        Me.TextBoxWorkPhone.TabIndex = 9
        Me.TextBoxWorkPhone.Text = ""
        '
        'LabelCellPhone
        '
        Me.LabelCellPhone.Location = New System.Drawing.Point(560, 160)
        Me.LabelCellPhone.Name = "LabelCellPhone"
        Me.LabelCellPhone.Size = New System.Drawing.Size(100, 16)
        Me.LabelCellPhone.TabIndex = 22
        Me.LabelCellPhone.Text = "Cell Phone"
        '
        'TextBoxCellPhone
        '
        Me.TextBoxCellPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCellPhone.Location = New System.Drawing.Point(560, 176)
        Me.TextBoxCellPhone.MaxLength = 16
        Me.TextBoxCellPhone.Name = "TextBoxCellPhone"
        Me.TextBoxCellPhone.Size = New System.Drawing.Size(136, 22)
        Me.TextBoxCellPhone.TabIndex = 10
        Me.TextBoxCellPhone.Text = ""
        '
        'LabelEmail
        '
        Me.LabelEmail.Location = New System.Drawing.Point(560, 208)
        Me.LabelEmail.Name = "LabelEmail"
        Me.LabelEmail.Size = New System.Drawing.Size(168, 16)
        Me.LabelEmail.TabIndex = 24
        Me.LabelEmail.Text = "Email   (30 Char Max)"
        '
        'TextBoxEmail
        '
        Me.TextBoxEmail.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEmail.Location = New System.Drawing.Point(560, 224)
        Me.TextBoxEmail.MaxLength = 30
        Me.TextBoxEmail.Name = "TextBoxEmail"
        Me.TextBoxEmail.Size = New System.Drawing.Size(240, 22)
        Me.TextBoxEmail.TabIndex = 11
        Me.TextBoxEmail.Text = ""
        '
        'LabelAverage
        '
        Me.LabelAverage.Location = New System.Drawing.Point(560, 256)
        Me.LabelAverage.Name = "LabelAverage"
        Me.LabelAverage.Size = New System.Drawing.Size(136, 16)
        Me.LabelAverage.TabIndex = 26
        Me.LabelAverage.Text = "Average   (7 char Max)"
        '
        'TextBoxAverage
        '
        Me.TextBoxAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAverage.Location = New System.Drawing.Point(560, 272)
        Me.TextBoxAverage.MaxLength = 7
        Me.TextBoxAverage.Name = "TextBoxAverage"
        Me.TextBoxAverage.Size = New System.Drawing.Size(72, 22)
        Me.TextBoxAverage.TabIndex = 12
        Me.TextBoxAverage.Text = ""
        '
        'LabelFullName
        '
        Me.LabelFullName.Font = New System.Drawing.Font("Lucida Casual", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFullName.Location = New System.Drawing.Point(16, 8)
        Me.LabelFullName.Name = "LabelFullName"
        Me.LabelFullName.Size = New System.Drawing.Size(784, 56)
        Me.LabelFullName.TabIndex = 17
        Me.LabelFullName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNameCount
        '
        Me.LabelNameCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNameCount.Location = New System.Drawing.Point(240, 336)
        Me.LabelNameCount.Name = "LabelNameCount"
        Me.LabelNameCount.Size = New System.Drawing.Size(304, 32)
        Me.LabelNameCount.TabIndex = 16
        Me.LabelNameCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRecordNumber
        '
        Me.LabelRecordNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecordNumber.Location = New System.Drawing.Point(240, 288)
        Me.LabelRecordNumber.Name = "LabelRecordNumber"
        Me.LabelRecordNumber.Size = New System.Drawing.Size(304, 32)
        Me.LabelRecordNumber.TabIndex = 15
        Me.LabelRecordNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonExit
        '
        Me.ButtonExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.Location = New System.Drawing.Point(728, 328)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.TabIndex = 28
        Me.ButtonExit.Text = "Exit"
        '
        'LabelTextChanged
        '
        Me.LabelTextChanged.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTextChanged.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelTextChanged.Location = New System.Drawing.Point(664, 296)
        Me.LabelTextChanged.Name = "LabelTextChanged"
        Me.LabelTextChanged.Size = New System.Drawing.Size(96, 23)
        Me.LabelTextChanged.TabIndex = 29
        Me.LabelTextChanged.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonSaveName
        '
        Me.ButtonSaveName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveName.Location = New System.Drawing.Point(640, 328)
        Me.ButtonSaveName.Name = "ButtonSaveName"
        Me.ButtonSaveName.TabIndex = 30
        Me.ButtonSaveName.Text = "Save Name"
        '
        'ButtonViewName
        '
        Me.ButtonViewName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonViewName.Location = New System.Drawing.Point(552, 328)
        Me.ButtonViewName.Name = "ButtonViewName"
        Me.ButtonViewName.TabIndex = 31
        Me.ButtonViewName.Text = "View Name"
        '
        'ButtonUp1Name
        '
        Me.ButtonUp1Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUp1Name.Location = New System.Drawing.Point(552, 360)
        Me.ButtonUp1Name.Name = "ButtonUp1Name"
        Me.ButtonUp1Name.TabIndex = 32
        Me.ButtonUp1Name.Text = "Up 1 Name"
        '
        'ButtonDown1Name
        '
        Me.ButtonDown1Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDown1Name.Location = New System.Drawing.Point(640, 360)
        Me.ButtonDown1Name.Name = "ButtonDown1Name"
        Me.ButtonDown1Name.TabIndex = 33
        Me.ButtonDown1Name.Text = "Dn 1 Name"
        '
        'NameAddressData
        '
        Me.AcceptButton = Me.ButtonEnter
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(822, 415)
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonDown1Name)
        Me.Controls.Add(Me.ButtonUp1Name)
        Me.Controls.Add(Me.ButtonViewName)
        Me.Controls.Add(Me.ButtonSaveName)
        Me.Controls.Add(Me.LabelTextChanged)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.LabelRecordNumber)
        Me.Controls.Add(Me.LabelNameCount)
        Me.Controls.Add(Me.LabelFullName)
        Me.Controls.Add(Me.TextBoxAverage)
        Me.Controls.Add(Me.LabelAverage)
        Me.Controls.Add(Me.TextBoxEmail)
        Me.Controls.Add(Me.LabelEmail)
        Me.Controls.Add(Me.TextBoxCellPhone)
        Me.Controls.Add(Me.LabelCellPhone)
        Me.Controls.Add(Me.TextBoxWorkPhone)
        Me.Controls.Add(Me.LabelWorkPhone)
        Me.Controls.Add(Me.TextBoxPhone)
        Me.Controls.Add(Me.LabelPhone)
        Me.Controls.Add(Me.TextBoxZip)
        Me.Controls.Add(Me.LabelZip)
        Me.Controls.Add(Me.TextBoxState)
        Me.Controls.Add(Me.LabelState)
        Me.Controls.Add(Me.TextBoxCity)
        Me.Controls.Add(Me.LabelCity)
        Me.Controls.Add(Me.ButtonEnter)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.TextBoxAddressContinued)
        Me.Controls.Add(Me.LabelAddressContinued)
        Me.Controls.Add(Me.TextBoxAddress)
        Me.Controls.Add(Me.LabelAddress)
        Me.Controls.Add(Me.TextBoxLastName)
        Me.Controls.Add(Me.LabelLastName)
        Me.Controls.Add(Me.TextBoxFirstName)
        Me.Controls.Add(Me.LabelFirstName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "NameAddressData"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "NameAddressData"
        Me.ResumeLayout(False)

    End Sub

End Class
