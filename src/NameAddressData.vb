Public Class NameAddressData
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Global Declarations "

    '
    'Declarations here hold their values from Subroutine to Subroutine
    '

    Dim NamesAddresses As NamesAddressesStructure
    ''' <summary>
    ''' NamesAddressesMore and NamesAddressesOld are buffers used only by
    ''' BuildModifiedNamesAddressesFile; NamesAddresses above is the buffer through which
    ''' NameRecordRead and SaveNameRoutine move records.
    ''' </summary>
    Dim NamesAddressesMore As NamesAddressesMoreStructure
    Dim NamesAddressesOld As NamesAddressesOldStructure
    ''' <summary>
    ''' Name1 to Avg, with AdrsCont, WorkPhone and CellPhone below, hold the trimmed fields of the
    ''' record last read by NameRecordRead. The routines that show, search, sort or print records
    ''' read these fields rather than taking parameters, so each later read overwrites whatever an
    ''' earlier caller left here.
    ''' </summary>
    Public Name1 As String
    Public Name2 As String
    Public Adrs As String
    Public City As String
    Public State As String
    Public Zip As String
    Public Ph As String
    Public Email As String
    Public Avg As String
    Public AdrsCont As String
    ''' <summary>
    ''' Number of records in NameData.dat; valid record numbers run from 1 to NameCount. It is read
    ''' from and written to namcount.dat, and MenuAddAName raises it by one.
    ''' </summary>
    Public NameCount As Integer
    ''' <summary>
    ''' First value in namcount.dat, read by LoadNameCount and written back unchanged by
    ''' SaveNameCount so that the count stays second.
    ''' </summary>
    Public NameCountFileName As String
    ''' <summary>
    ''' Current record number. NameRecordRead reads record re, SaveNameRoutine writes record re, and
    ''' the view, step and search routines set it; 0 means no record is chosen, which
    ''' SaveNameRoutine rejects as out of bounds.
    ''' </summary>
    Public re As Integer
    ''' <summary>
    ''' Record number of the last match a search has shown; copied back into re when a search runs
    ''' to the end of the list, and left at 0 when nothing matched.
    ''' </summary>
    Public rn As Integer
    ''' <summary>
    ''' Holds re while NextNameUp or NextNameDown tries a neighbour, so the old number can be put
    ''' back when the step leaves the range 1 to NameCount.
    ''' </summary>
    Public rx As Integer
    Public AlreadyAdded As String
    Public WorkPhone As String
    Public CellPhone As String
    ''' <summary>
    ''' NameTest1 holds the text a search looks for; NameTest2 holds the last name for the full-name
    ''' search, or the slice of a record field that the substring searches compare against
    ''' NameTest1.
    ''' </summary>
    Public NameTest1 As String
    Public NameTest2 As String
    ''' <summary>
    ''' Set to "Save" once any of the twelve data boxes raises TextChanged, and to "" after a save,
    ''' a view or a search result; the view, step and exit routines offer to save first whenever it
    ''' is not empty.
    ''' </summary>
    Public SaveString As String
    ''' <summary>
    ''' Name of the search routine ButtonEnter_Click runs. The search menu items set it, and
    ''' ViewMainListName2 sets it to "" so the Enter button then does nothing.
    ''' </summary>
    Public TheEnterButton As String
    Public o1 As String

#End Region

#Region " ReDim Variables "

    Public SortString As String
    ''' <summary>
    ''' Group key for the list being written: "a" to "z" or "mc". PullTheNames picks the group with
    ''' it and also puts it into the output file name, e.g. "mc" gives C:\darts\Names mc.txt.
    ''' </summary>
    Public FirstLetter As String
    ''' <summary>
    ''' Rows per printed page, set to 9 by MenuConvertNameList_Click. MakeUpThePage pairs entry yy
    ''' with entry yy + 9 using a literal 9, so page height and column offset agree only while tpp
    ''' is 9.
    ''' </summary>
    Public tpp As Integer
    ''' <summary>
    ''' Shared loop variable: the record loops in the search and convert routines and the letter
    ''' loop in MenuConvertNameList_Click all use it, so nothing they call may change count.
    ''' </summary>
    Public count As Integer
    ''' <summary>
    ''' In the substring searches count1 is the length of the search text and count2 the start
    ''' offset of the slice being tried.
    ''' </summary>
    Public count1 As Integer
    Public count2 As Integer
    ''' <summary>
    ''' Number of entries in the group now being sorted and printed, taken from LL; 0 makes
    ''' SetLastName and SortTheNames return at once.
    ''' </summary>
    Public NumberOfNames As Integer
    ''' <summary>
    ''' tt indexes the group while PullTheNames fills ssString and pn through SetLastName; ttt
    ''' indexes sorted positions while SortTheNames builds the print arrays.
    ''' </summary>
    Public tt As Integer
    Public ttt As Integer
    ''' <summary>
    ''' xx counts rows on the current page (1 to tpp); yy is the sorted position of the entry being
    ''' printed, and NameCheck reads it to build pnString.
    ''' </summary>
    Public xx As Integer
    Public yy As Integer
    ''' <summary>
    ''' ssString holds the sort keys ("Last First") and pn the record number behind each key;
    ''' SortTheNames swaps them together so pn stays in step. Both are used from index 1 and resized
    ''' by SetReDimSettings.
    ''' </summary>
    Public ssString(1) As String
    Public pn(1) As Integer
    ''' <summary>
    ''' Per-entry text for the printed list, filled in sorted order by SortTheNames and read by
    ''' MakeUpThePage. n1String and n2String feed NameCheck, adString joins both address lines and
    ''' phString joins the phone numbers with h, w and c prefixes.
    ''' </summary>
    Public n1String(1) As String
    Public n2String(1) As String
    Public adString(1) As String
    Public ciString(1) As String
    Public stString(1) As String
    Public zcString(1) As String
    Public phString(1) As String
    Public agString(1) As String
    ''' <summary>
    ''' pnString is the display name NameCheck builds for entry yy; ppString is the padded record
    ''' number of the right-hand entry on a name line.
    ''' </summary>
    Public pnString As String
    Public ppString As String
    Public PrintString As String
    ''' <summary>
    ''' s1 to s6 are the Shell sort's working values in SortTheNames: s1 the count, s2 the gap, s3
    ''' and s4 the first and last start positions, s5 and s6 the pair being compared.
    ''' </summary>
    Public s1 As Integer
    Public s2 As Integer
    Public s3 As Integer
    Public s4 As Integer
    Public s5 As Integer
    Public s6 As Integer
    Public s7 As Integer
    ''' <summary>
    ''' s7String and t7 hold one key and its record number while a pair is swapped.
    ''' </summary>
    Public s7String As String
    Public t7 As Integer
    ''' <summary>
    ''' State and zip joined with a space for one printed line.
    ''' </summary>
    Public szString As String
    ''' <summary>
    ''' LL(k) counts the records in group k: 1 to 13 for A to M, 14 for Mc, 15 to 27 for N to Z.
    ''' Indexes 0 and 28 are not used.
    ''' </summary>
    Public LL(28) As Integer
    Public l2(1) As Integer
    ''' <summary>
    ''' m, n, mc and the one-letter arrays a to z (l2 apart) are the per-letter groups; each holds
    ''' record numbers from index 1 to LL(k), grown one slot at a time by StuffCount, with index 0
    ''' unused.
    ''' </summary>
    Public m(1) As Integer
    Public n(1) As Integer
    Public mc(1) As Integer
    Public a(1) As Integer
    Public b(1) As Integer
    Public c(1) As Integer
    Public d(1) As Integer
    ''' <summary>
    ''' Inside the form's event handlers the parameter named e hides this field, so group E is used
    ''' only from StuffCount and PullTheNames, which have no such parameter.
    ''' </summary>
    Public e(1) As Integer
    Public f(1) As Integer
    Public g(1) As Integer
    Public h(1) As Integer
    Public i(1) As Integer
    Public j(1) As Integer
    Public k(1) As Integer
    Public l(1) As Integer
    Public o(1) As Integer
    Public p(1) As Integer
    Public q(1) As Integer
    Public r(1) As Integer
    Public s(1) As Integer
    Public t(1) As Integer
    Public u(1) As Integer
    Public v(1) As Integer
    Public w(1) As Integer
    Public x(1) As Integer
    Public y(1) As Integer
    Public z(1) As Integer
#End Region

    ''' <summary>
    ''' Runs once when the form loads: no record is selected yet, the count is read from disk, and
    ''' the Enter button starts out running the full-name search.
    ''' </summary>
    Private Sub NameAddressData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '
        'We start out with the file closed
        '
        NameCount = 0
        ' re = 0 keeps SaveNameRoutine from writing anywhere until a record has been viewed, found
        ' or added.
        re = 0
        '
        ' Load the Name Count. We'll need this
        ' for everything we do here.
        '
        LoadNameCount()
        ' Until a search menu item or a view changes it, ButtonEnter_Click runs SearchForAName2.
        TheEnterButton = "SearchForAName2"

    End Sub

    ''' <summary>
    ''' Reads namcount.dat as the two values SaveNameCount writes, in the same order: first
    ''' NameCountFileName, then the record count. Every routine that walks the file stops at
    ''' NameCount, so this must run before any view, search or convert.
    ''' </summary>
    Sub LoadNameCount()
        '
        'Load the Name Count in
        '
        Try
            ' On an IOException the message is shown and nothing is read, so NameCount keeps the 0
            ' set by the Load handler and the count label is left unchanged.
            FileOpen(1, "C:\darts\namcount.dat", OpenMode.Input)
        Catch ex As IO.IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        Input(1, NameCountFileName)
        Input(1, NameCount)
        FileClose(1)
        LabelNameCount.Text = NameCount & " Names in the Main List"

    End Sub

    ''' <summary>
    ''' Writes namcount.dat as two lines in the order LoadNameCount reads them back; OpenMode.Output
    ''' replaces the whole file each time.
    ''' </summary>
    Sub SaveNameCount()
        '
        'Save the Name Count
        '
        Try
            FileOpen(1, "C:\darts\namcount.dat", OpenMode.Output)
        Catch ex As IO.IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        PrintLine(1, NameCountFileName)
        PrintLine(1, NameCount)
        FileClose(1)

    End Sub

    ''' <summary>
    ''' Builds pnString for sorted entry yy from n1String and n2String. A first name of "*" (the
    ''' placeholder SaveNameRoutine stores for an empty box) or empty is left out: "*" with "Smith"
    ''' gives "Smith", while "Ann" with "Smith" gives "Ann Smith".
    ''' </summary>
    Sub NameCheck()
        '
        ' Set up the Nickname Display: Simple
        '
        If n1String(yy) = "*" Or n1String(yy) = "" Then
            pnString = n2String(yy)
            Exit Sub
        End If
        pnString = n1String(yy) & " " & n2String(yy)

    End Sub

    ''' <summary>
    ''' Asks for a record number and shows that record. Before switching it offers to save a pending
    ''' edit; the save runs while re still holds the old number, and only afterwards is re set to
    ''' the new one, so the edit goes to the record it was made on. A number outside 1 to NameCount
    ''' returns the user to the prompt.
    ''' </summary>
    Sub ViewMainListName1()
        Dim strTemp, strTemp2 As String
        Dim NewRecord As Integer

        '
        'These are for ViewMainListName1 Subroutine
        '
        strTemp = "Enter the Main List Number of the Player to view"
        strTemp2 = "Record Number?"

BackToHere:
        '
        'Get the Name Recors #
        '
        Dim MyValue As Object = InputBox(strTemp, strTemp2, 0, 328, 150)

        ' InputBox returns "" when the user cancels or clears the box, which ends the view with
        ' nothing changed.
        If MyValue = ("") Then
            Exit Sub
        Else
            ' The typed text becomes a whole number here; the range check comes later, after the
            ' save prompt.
            NewRecord = CType(MyValue, Integer)
        End If
        LabelNameCount.Text = NameCount & " Names in the Main List"
        '
        'Save any name the User has modified 
        '
        If SaveString = "" Then GoTo 2600
        ' Yes is the default button; any other answer skips the save and keeps the edit only on
        ' screen.
        If MessageBox.Show("You have changed the name you were viewing." & Chr(10) & "Do you wish to save the name before moving on?", "Do you wish to Save?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> DialogResult.Yes Then GoTo 2600

        SaveNameRoutine()

        '
        'Finally, the check to see if the Record # is within bounds
        '
2600:
        ' Assigned only after the possible save, because SaveNameRoutine writes to record re.
        re = NewRecord
        ' Example: with NameCount = 50, entries 1 to 50 pass, while 0 or 51 show the message and
        ' return to the prompt.
        If re >= 1 And re <= NameCount Then GoTo EntriesOK

        MessageBox.Show("Sorry," & Chr(10) & "You have entered a number too low or too high", "Whoops!")
        ' Back at the prompt the save question appears again if the user declined it, since
        ' SaveString is still set.
        GoTo BackToHere

EntriesOK:
        ViewMainListName2()

    End Sub

    ''' <summary>
    ''' Reads record re and puts each field into its box, then resets the edit state. Callers must
    ''' already have checked that re lies between 1 and NameCount.
    ''' </summary>
    Sub ViewMainListName2()
        '
        'Call Sub OpenRandomFile (see below)
        '
        OpenRandomFile()

        '
        'Call NameRecordRead (see below)
        '
        'bring the record up on the screen
        '
        NameRecordRead()
        LabelFullName.Text = Name1 & " " & Name2
        TextBoxFirstName.Text = Name1
        TextBoxLastName.Text = Name2
        TextBoxAddress.Text = Adrs
        TextBoxAddressContinued.Text = AdrsCont
        TextBoxCity.Text = City
        TextBoxState.Text = State
        TextBoxZip.Text = Zip
        TextBoxPhone.Text = Ph
        TextBoxWorkPhone.Text = WorkPhone
        TextBoxCellPhone.Text = CellPhone
        TextBoxEmail.Text = Email
        TextBoxAverage.Text = Avg
        ListBox2.Items.Clear()
        ListBox2.Items.Add("Change the Name Items as Required then")
        ListBox2.Items.Add("Select the Menu item to Save this Change")
        ListBox2.Items.Add("")
        LabelRecordNumber.Text = "This is Record Number " & re
        TextBox5.Text = ""
        ' The file is opened for this one read and closed again, so the next operation can open
        ' file number 3 afresh.
        FileClose(3)
        TextBox5.Focus()
        TextBox5.Text = ""
        ' Filling the boxes above raises their TextChanged handlers, which set SaveString;
        ' clearing it here keeps a freshly shown record from counting as edited.
        SaveString = ""
        LabelTextChanged.Text = ""
        ' With TheEnterButton empty, ButtonEnter_Click matches no branch until a search menu item
        ' is chosen.
        TheEnterButton = ""

    End Sub

    ''' <summary>
    ''' Moves to record re + 1, first offering to save a pending edit to the current record.
    ''' Example: on record 50 of 50 the step gives 51, the message is shown and re goes back to 50.
    ''' </summary>
    Sub NextNameUp()

        '
        'Save any name the User has modified 
        '
        If SaveString = "" Then GoTo 2850
        If MessageBox.Show("You have changed the name you were viewing." & Chr(10) & "Do you wish to save the name before moving on?", "Do you wish to Save?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> DialogResult.Yes Then GoTo 2850

        SaveNameRoutine()

2850:
        '
        'Call the next name up
        '
        rx = re
        ' rx keeps the old number so it can be restored if the step fails.
        re = re + 1
        If re >= 1 And re <= NameCount Then GoTo 2855
        MessageBox.Show("Sorry," & Chr(10) & "You have entered a number too high", "Whoops!")
        re = rx
        Exit Sub
2855:
        ViewMainListName2()

    End Sub

    ''' <summary>
    ''' Moves to record re - 1 the same way; on record 1 the step gives 0, the message appears and
    ''' re goes back to 1.
    ''' </summary>
    Sub NextNameDown()

        '
        'Save any name the User has modified 
        '
        If SaveString = "" Then GoTo 2860
        If MessageBox.Show("You have changed the name you were viewing." & Chr(10) & "Do you wish to save the name before moving on?", "Do you wish to Save?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> DialogResult.Yes Then GoTo 2860

        SaveNameRoutine()

2860:
        '
        'Call the next name down
        '
        rx = re
        re = re - 1
        If re >= 1 And re <= NameCount Then GoTo 2865
        MessageBox.Show("Sorry," & Chr(10) & "You have entered a number too low", "Whoops!")
        re = rx
        Exit Sub
2865:
        ViewMainListName2()

    End Sub

    ''' <summary>
    ''' Opens NameData.dat as file number 3 in Random mode with 221-byte records, the total of the
    ''' VBFixedString widths in NamesAddressesStructure (15+25+27+27+20+2+10+26+16+16+30+7).
    ''' Changing a field width means changing this length as well, or records no longer line up with
    ''' their record numbers.
    ''' </summary>
    Sub OpenRandomFile()
        '
        'Everything that needs to be done to load, save
        'and use the Random File
        '
        'NameData.dat is now at 221 Bytes Per Record
        '
        Try
            FileOpen(3, "c:\darts\NameData.dat", OpenMode.Random, , , 221)
        Catch ex As IO.IOException
            ' On an IOException the message is shown and the Sub returns without file number 3
            ' having been opened by this call.
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Reads record number re from file number 3 into NamesAddresses and copies each field into the
    ''' form-level fields. File number 3 must already be open through OpenRandomFile, and the caller
    ''' must set re first.
    ''' </summary>
    Sub NameRecordRead()

        '
        'Now, read the ith record from the File
        '
        FileGet(3, NamesAddresses, re)

        '
        ' Move the Current Variable to a List Variable
        '
        Name1 = RTrim(NamesAddresses.FirstName)
        ' Each fixed-width field comes back padded with trailing spaces to its width; e.g. "Smith"
        ' fills the 25-character LastName with 20 spaces. RTrim strips them so comparisons and
        ' joins see only the text.
        Name2 = RTrim(NamesAddresses.LastName)
        Adrs = RTrim(NamesAddresses.Address)
        AdrsCont = RTrim(NamesAddresses.AddressContinued)
        City = RTrim(NamesAddresses.City)
        State = RTrim(NamesAddresses.State)
        Zip = RTrim(NamesAddresses.ZipCode)
        Ph = RTrim(NamesAddresses.Phone)
        WorkPhone = RTrim(NamesAddresses.WorkPhone)
        CellPhone = RTrim(NamesAddresses.CellPhone)
        Email = RTrim(NamesAddresses.Email)
        Avg = RTrim(NamesAddresses.Average)

    End Sub

    ''' <summary>
    ''' Refreshes the count label, then asks for a record number to view.
    ''' </summary>
    Private Sub MenuViewName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuViewName.Click
        LabelNameCount.Text = NameCount & " Names in the Main List"
        ViewMainListName1()
    End Sub

    ''' <summary>
    ''' Runs whichever search routine was last set in TheEnterButton; an empty or unmatched value
    ''' does nothing.
    ''' </summary>
    Private Sub ButtonEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnter.Click
        If TheEnterButton = "SearchForAName2" Then
            '
            'Run the Search for Name Routine
            '
            SearchForAName2()
        ElseIf TheEnterButton = "SearchForFirstName2" Then
            '
            'Run the Search for First Name Routine
            '
            SearchForFirstName2()
        ElseIf TheEnterButton = "SearchForLastName2" Then
            '
            'Run the Search for Last Name Routine
            '
            SearchForLastName2()
        ElseIf TheEnterButton = "SearchForCity2" Then
            '
            'Run the Search for City Routine
            '
            SearchForCity2()
        ElseIf TheEnterButton = "SearchAverage2" Then
            '
            'Run the Search for Average Routine
            '
            SearchAverage2()
        ElseIf TheEnterButton = "SearchStreetAddress2" Then
            '
            'Run the Search for Address Routine
            '
            SearchStreetAddress2()
        ElseIf TheEnterButton = "SearchHomePhone2" Then
            '
            'Run the Search for Home Number Routine
            '
            SearchHomePhone2()
        ElseIf TheEnterButton = "SearchWorkPhone2" Then
            '
            'Run the Search for Work Number Routine
            '
            SearchWorkPhone2()
        ElseIf TheEnterButton = "SearchCellPhone2" Then
            '
            'Run the Search for Cell Number Routine
            '
            SearchCellPhone2()
        ElseIf TheEnterButton = "SearchEmailAddress2" Then
            '
            'Run the Search for Email Address Routine
            '
            SearchEmailAddress2()
        End If
    End Sub

    ''' <summary>
    ''' Adds a record at the end: the count goes up by one and re points at the new last number, the
    ''' boxes get placeholder values, and SaveNameRoutine then asks for confirmation and writes
    ''' record re.
    ''' </summary>
    Private Sub MenuAddAName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAddAName.Click
        NameCount = NameCount + 1
        ' re = NameCount places the new record right after the old last one and satisfies
        ' SaveNameRoutine's range check.
        re = NameCount

        '
        'Save the count in case the program isn't properly closed
        '
        SaveNameCount()
        LabelFullName.Text = ""
        LabelNameCount.Text = NameCount & " Names in the Main List"
        LabelRecordNumber.Text = "This is Record Number " & re
        ' "*" is the same placeholder SaveNameRoutine uses for empty boxes; NameCheck and
        ' SortTheNames treat it as no value.
        TextBoxFirstName.Text = "*"
        TextBoxLastName.Text = "Xx Company Name Here"
        TextBoxAddress.Text = "*"
        TextBoxAddressContinued.Text = "*"
        TextBoxCity.Text = "*"
        TextBoxState.Text = "*"
        TextBoxZip.Text = "*"
        TextBoxPhone.Text = "*"
        TextBoxWorkPhone.Text = "*"
        TextBoxCellPhone.Text = "*"
        TextBoxEmail.Text = "*"
        ' The average starts as text with a leading space. NameRecordRead's RTrim keeps that
        ' space, so SearchAverage2 needs it typed the same way to match.
        TextBoxAverage.Text = " 40"

        '
        'Now save the name to the End of the File
        '
        SaveNameRoutine()

    End Sub

    Private Sub MenuSaveName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSaveName.Click
        SaveNameRoutine()
    End Sub

    ''' <summary>
    ''' Checks the boxes and writes them to record re. In order it rejects a missing last name,
    ''' names totalling more than 18 characters and a record number outside 1 to NameCount. It then
    ''' asks the user to confirm re, letting them type another number, which goes through the same
    ''' checks again. Empty boxes get placeholders, long ones are cut to their field width, and the
    ''' record is written with FilePut before the file is closed.
    ''' </summary>
    Sub SaveNameRoutine()
        '
        'Has a Name been entered ?
        '
        If TextBoxLastName.Text = "" Or TextBoxLastName.Text = "*" Then
            ' "*" counts as missing here because it is the placeholder value.
            MessageBox.Show("There Isn't a Name entered.")
            GoTo NoChanges
        End If
        '
        'Is the Total Legnth of the First name and Last Name 18 or less ?
        '
        If (Len(TextBoxFirstName.Text) + Len(TextBoxLastName.Text)) <= 18 Then GoTo LengthLessThan18
        ' Example: "Ann" plus "Smith" is 3 + 5 = 8 characters and passes; a total of 19 or more
        ' ends the save with this message.
        MessageBox.Show("The First & Last Names must total a maximum of 18 Characters.")
        Exit Sub
' Also reached after the user types a different record number below, so the new number goes
' through the length and range checks again.
LengthLessThan18:
        '
        ' Is the number within the bounds of the Name List ?
        '
        If re >= 1 And re <= NameCount Then GoTo NameWithinBounds
        ' Reached for example with re = 0 before any record is chosen, or with a typed number
        ' above NameCount.
        MessageBox.Show(re & " is a bad record number")
        Exit Sub
NameWithinBounds:
        '
        'reAsk if this is the correct record number 
        '
        Dim MyValue As Object
        Dim strTemp, strTemp2 As String

TryAgain:
        ' Yes is the default; any answer other than No goes on to write record re.
        If MessageBox.Show("We're saving record #" & Str(re) & Chr(10) & "Is this correct?", "Is" & Str(re) & " the correct Record #?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> DialogResult.No Then GoTo ProceedWithFix

        strTemp = "Enter the correct Record Number to save"
        strTemp2 = "Record Number?"

        ' The default offered is "0"; returning "" cancels the save without writing anything.
        MyValue = InputBox(strTemp, strTemp2, "0", 328, 150)

        If MyValue = ("") Then
            Exit Sub
        End If
        re = CType(MyValue, Integer)
        ' Loops back so that the confirmation is asked again for the new number.
        GoTo LengthLessThan18
ProceedWithFix:
        '
        'Check for empty variables
        '
        If TextBoxFirstName.Text = "" Then TextBoxFirstName.Text = "*"
        ' Empty boxes get the same placeholders MenuAddAName uses, so no stored field is blank and
        ' the printed list can tell "*" from real values.
        If TextBoxLastName.Text = "" Then TextBoxLastName.Text = "Xx"
        If TextBoxAddress.Text = "" Then TextBoxAddress.Text = "*"
        If TextBoxAddressContinued.Text = "" Then TextBoxAddressContinued.Text = "*"
        If TextBoxCity.Text = "" Then TextBoxCity.Text = "*"
        If TextBoxState.Text = "" Then TextBoxState.Text = "*"
        If TextBoxZip.Text = "" Then TextBoxZip.Text = "*"
        If TextBoxPhone.Text = "" Then TextBoxPhone.Text = "*"
        If TextBoxWorkPhone.Text = "" Then TextBoxWorkPhone.Text = "*"
        If TextBoxCellPhone.Text = "" Then TextBoxCellPhone.Text = "*"
        If TextBoxEmail.Text = "" Then TextBoxEmail.Text = "*"
        If TextBoxAverage.Text = "" Then TextBoxAverage.Text = "0"

        '
        'Check Form Boxes For Anything Longer than Allotted Size and Truncate if necessary
        '
        If Len(TextBoxFirstName.Text) > 15 Then TextBoxFirstName.Text = TextBoxFirstName.Text.Substring(0, 15)
        ' Each limit equals the VBFixedString width of the matching field in
        ' NamesAddressesStructure, so the box shows exactly what will be stored; e.g. a state of
        ' "Texas" becomes "Te". Truncating raises TextChanged, which is why SaveString is cleared
        ' only after the write.
        If Len(TextBoxLastName.Text) > 25 Then TextBoxLastName.Text = TextBoxLastName.Text.Substring(0, 25)
        If Len(TextBoxAddress.Text) > 27 Then TextBoxAddress.Text = TextBoxAddress.Text.Substring(0, 27)
        If Len(TextBoxAddressContinued.Text) > 27 Then TextBoxAddressContinued.Text = TextBoxAddressContinued.Text.Substring(0, 27)
        If Len(TextBoxCity.Text) > 20 Then TextBoxCity.Text = TextBoxCity.Text.Substring(0, 20)
        If Len(TextBoxState.Text) > 2 Then TextBoxState.Text = TextBoxState.Text.Substring(0, 2)
        If Len(TextBoxZip.Text) > 10 Then TextBoxZip.Text = TextBoxZip.Text.Substring(0, 10)
        If Len(TextBoxPhone.Text) > 26 Then TextBoxPhone.Text = TextBoxPhone.Text.Substring(0, 26)
        If Len(TextBoxWorkPhone.Text) > 16 Then TextBoxWorkPhone.Text = TextBoxWorkPhone.Text.Substring(0, 16)
        If Len(TextBoxCellPhone.Text) > 16 Then TextBoxCellPhone.Text = TextBoxCellPhone.Text.Substring(0, 16)
        If Len(TextBoxEmail.Text) > 30 Then TextBoxEmail.Text = TextBoxEmail.Text.Substring(0, 30)
        If Len(TextBoxAverage.Text) > 7 Then TextBoxAverage.Text = TextBoxAverage.Text.Substring(0, 7)

        '
        'Open the Random File
        '
        OpenRandomFile()
        '
        'Move Form Variables to File Pointer Variable
        '
        NamesAddresses.FirstName = TextBoxFirstName.Text
        ' The box values go into the shared NamesAddresses buffer that FilePut writes as one
        ' fixed-length record at position re.
        NamesAddresses.LastName = TextBoxLastName.Text
        NamesAddresses.Address = TextBoxAddress.Text
        NamesAddresses.AddressContinued = TextBoxAddressContinued.Text
        NamesAddresses.City = TextBoxCity.Text
        NamesAddresses.State = TextBoxState.Text
        NamesAddresses.ZipCode = TextBoxZip.Text
        NamesAddresses.Phone = TextBoxPhone.Text
        NamesAddresses.WorkPhone = TextBoxWorkPhone.Text
        NamesAddresses.CellPhone = TextBoxCellPhone.Text
        NamesAddresses.Email = TextBoxEmail.Text
        NamesAddresses.Average = TextBoxAverage.Text
        '
        'Write the file to disk
        '
        FilePut(3, NamesAddresses, re)
        ' Closing right after the write flushes the record and frees file number 3 for the next
        ' operation.
        FileClose(3)
        '
        'Show the name as saved
        '
        ListBox2.Items.Clear()
        LabelFullName.Text = TextBoxFirstName.Text & " " & TextBoxLastName.Text
        ' The edit flag is cleared last, after the truncations above have raised TextChanged.
        SaveString = ""
        LabelTextChanged.Text = ""
        MessageBox.Show("This name has been saved.", "Saved")

NoChanges:

    End Sub

    ''' <summary>
    ''' Builds the printable name lists. One pass reads every record and files its number in a
    ''' letter group through StuffCount; then for each of the 27 groups PullTheNames writes
    ''' C:\darts\Names &lt;key&gt;.txt, sorted by last and then first name. File number 3 stays open
    ''' for the whole run, because the grouping pass, SetLastName and SortTheNames all read records
    ''' by number through NameRecordRead.
    ''' </summary>
    Private Sub MenuConvertNameList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuConvertNameList.Click

        ' With no records there is nothing to group, so the Sub returns before any file is opened.
        If NameCount = 0 Then
            MessageBox.Show("There are no Names Loaded", "No Names Loaded")
            GoTo ExitHere
        End If

        '
        'Open the Data File
        '
        OpenRandomFile()
        tpp = 9

        '
        'This section  divides the names first by letter 
        'of the alphabet then sorts them by last name within
        'each individual letter.
        '
        'Clear the counters LL()
        '
        For count = 1 To 27
            ' Counts are cleared on each run; the group arrays are not, but StuffCount refills
            ' them from index 1 and its ReDim Preserve trims any slots left over from an earlier
            ' run.
            LL(count) = 0
        Next

        SortString = "Sorted"

        ' re must be set before NameRecordRead, which reads record re, and StuffCount also stores
        ' re as the group entry.
        For count = 1 To NameCount
            re = count
            NameRecordRead()
            StuffCount()
        Next

        '
        'Now we read in each letter individually and sort
        '
        For count = 1 To 27
            ' count k maps to LL(k) and its array, so "mc" takes 14 and every letter from n on
            ' sits one place later than its alphabet position: n is 15 and z is 27.
            If count = 1 Then FirstLetter = "a"
            If count = 2 Then FirstLetter = "b"
            If count = 3 Then FirstLetter = "c"
            If count = 4 Then FirstLetter = "d"
            If count = 5 Then FirstLetter = "e"
            If count = 6 Then FirstLetter = "f"
            If count = 7 Then FirstLetter = "g"
            If count = 8 Then FirstLetter = "h"
            If count = 9 Then FirstLetter = "i"
            If count = 10 Then FirstLetter = "j"
            If count = 11 Then FirstLetter = "k"
            If count = 12 Then FirstLetter = "l"
            If count = 13 Then FirstLetter = "m"
            If count = 14 Then FirstLetter = "mc"
            If count = 15 Then FirstLetter = "n"
            If count = 16 Then FirstLetter = "o"
            If count = 17 Then FirstLetter = "p"
            If count = 18 Then FirstLetter = "q"
            If count = 19 Then FirstLetter = "r"
            If count = 20 Then FirstLetter = "s"
            If count = 21 Then FirstLetter = "t"
            If count = 22 Then FirstLetter = "u"
            If count = 23 Then FirstLetter = "v"
            If count = 24 Then FirstLetter = "w"
            If count = 25 Then FirstLetter = "x"
            If count = 26 Then FirstLetter = "y"
            If count = 27 Then FirstLetter = "z"
            ' Closes the previous letter's list file before PullTheNames opens file number 1 for
            ' the next one.
            FileClose(1)
            PullTheNames()
        Next count

        ' Closes the last letter's list and the data file.
        FileClose(1)
        FileClose(3)

        MessageBox.Show("I'm done. I've reached the end." & Chr(10) & " " & Chr(10) & "These Name Lists can be found at" & Chr(10) & "C:\darts\Names A.txt" & Chr(10) & _
                               "They can be loaded into a Word Processor," & Chr(10) & "formatted to your desire and printed" & Chr(10) & Chr(10) & _
                               "A Suggestion: Go to File/Page Setup & Set the Left" & Chr(10) & "and Right Margins of your Word Processor to 1/2""")

        ListBox2.Items.Add("These name lists can be found at")
        ListBox2.Items.Add("   C:\darts\Names A.txt")
        ListBox2.Items.Add("They can be loaded into a Word Processor,")
        ListBox2.Items.Add("formatted to your desire and printed.")
        ListBox2.Items.Add("")
        ListBox2.Items.Add("A Suggestion: Go to File/Page Setup & Set the Left")
        ListBox2.Items.Add("and Right Margins of your Word Processor to 1/2""")
ExitHere:
    End Sub

    ''' <summary>
    ''' Puts record re into the group for the first character of Name2: "A" to "Z" each have their
    ''' own, and names starting with "Mc" have a separate one. Name2 must hold at least one
    ''' character for Substring(0, 1), and a last name whose first character matches none of the
    ''' tests is left out of every list.
    ''' </summary>
    Sub StuffCount()
        '
        'Stuff the Letters to Sort Into an Array
        '
        If Name2.Substring(0, 1) = "A" Then
            LL(1) = LL(1) + 1
            ' ReDim Preserve grows the array by one slot and keeps earlier entries: the third A
            ' name sets LL(1) to 3, resizes a to 0..3 and stores re in a(3).
            ReDim Preserve a(LL(1))
            a(LL(1)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "B" Then
            LL(2) = LL(2) + 1
            ReDim Preserve b(LL(2))
            b(LL(2)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "C" Then
            LL(3) = LL(3) + 1
            ReDim Preserve c(LL(3))
            c(LL(3)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "D" Then
            LL(4) = LL(4) + 1
            ReDim Preserve d(LL(4))
            d(LL(4)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "E" Then
            LL(5) = LL(5) + 1
            ReDim Preserve e(LL(5))
            e(LL(5)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "F" Then
            LL(6) = LL(6) + 1
            ReDim Preserve f(LL(6))
            f(LL(6)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "G" Then
            LL(7) = LL(7) + 1
            ReDim Preserve g(LL(7))
            g(LL(7)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "H" Then
            LL(8) = LL(8) + 1
            ReDim Preserve h(LL(8))
            h(LL(8)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "I" Then
            LL(9) = LL(9) + 1
            ReDim Preserve i(LL(9))
            i(LL(9)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "J" Then
            LL(10) = LL(10) + 1
            ReDim Preserve j(LL(10))
            j(LL(10)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "K" Then
            LL(11) = LL(11) + 1
            ReDim Preserve k(LL(11))
            k(LL(11)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "L" Then
            LL(12) = LL(12) + 1
            ReDim Preserve l(LL(12))
            l(LL(12)) = re
            Exit Sub
        End If
        ' Mc is tested before M, so Mc names get their own bucket (LL(14), list "mc") instead of
        ' joining M. StartsWith lets a one-letter name pass this test.
        If Name2.StartsWith("Mc", StringComparison.Ordinal) Then
            LL(14) = LL(14) + 1
            ReDim Preserve mc(LL(14))
            mc(LL(14)) = re
            Exit Sub
        End If
        ' Only names not caught by the Mc test above reach this point, e.g. "Moore"; a name like
        ' "McAdam" has already been filed under Mc.
        If Name2.Substring(0, 1) = "M" Then
            LL(13) = LL(13) + 1
            ReDim Preserve m(LL(13))
            m(LL(13)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "N" Then
            LL(15) = LL(15) + 1
            ReDim Preserve n(LL(15))
            n(LL(15)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "O" Then
            LL(16) = LL(16) + 1
            ReDim Preserve o(LL(16))
            o(LL(16)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "P" Then
            LL(17) = LL(17) + 1
            ReDim Preserve p(LL(17))
            p(LL(17)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "Q" Then
            LL(18) = LL(18) + 1
            ReDim Preserve q(LL(18))
            q(LL(18)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "R" Then
            LL(19) = LL(19) + 1
            ReDim Preserve r(LL(19))
            r(LL(19)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "S" Then
            LL(20) = LL(20) + 1
            ReDim Preserve s(LL(20))
            s(LL(20)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "T" Then
            LL(21) = LL(21) + 1
            ReDim Preserve t(LL(21))
            t(LL(21)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "U" Then
            LL(22) = LL(22) + 1
            ReDim Preserve u(LL(22))
            u(LL(22)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "V" Then
            LL(23) = LL(23) + 1
            ReDim Preserve v(LL(23))
            v(LL(23)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "W" Then
            LL(24) = LL(24) + 1
            ReDim Preserve w(LL(24))
            w(LL(24)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "X" Then
            LL(25) = LL(25) + 1
            ReDim Preserve x(LL(25))
            x(LL(25)) = re
            Exit Sub
        End If
        If Name2.Substring(0, 1) = "Y" Then
            LL(26) = LL(26) + 1
            ReDim Preserve y(LL(26))
            y(LL(26)) = re
            Exit Sub
        End If
        ' A name that matches nothing, this test included, falls out of the Sub without being
        ' filed.
        If Name2.Substring(0, 1) = "Z" Then
            LL(27) = LL(27) + 1
            ReDim Preserve z(LL(27))
            z(LL(27)) = re
        End If
    End Sub

    ''' <summary>
    ''' Opens the list file for FirstLetter. For the matching group it then sizes the work arrays,
    ''' turns each stored record number into a sort key through SetLastName and passes control to
    ''' SortTheNames, which sorts and prints. Only the block whose key equals FirstLetter runs.
    ''' </summary>
    Sub PullTheNames()
        '
        'Create the Name List File to store the Sorted Names
        '
        Try
            ' OpenMode.Output creates or empties the file, so a letter with no names still leaves
            ' an empty file. If the open fails the message is shown and nothing is written for
            ' that letter.
            FileOpen(1, "C:\darts\Names " & FirstLetter & ".txt", OpenMode.Output)
        Catch ex As IO.IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        NumberOfNames = 0
        If FirstLetter = "a" Then
            NumberOfNames = LL(1)
            ' The work arrays must be sized to the group before SetLastName fills positions 1 to
            ' NumberOfNames.
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                ' re carries the record number into SetLastName, which reads that record.
                re = a(tt)
                SetLastName()
            Next
            SortTheNames()
        End If
        If FirstLetter = "b" Then
            NumberOfNames = LL(2)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = b(tt)
                SetLastName()
            Next
            SortTheNames()
        End If
        If FirstLetter = "c" Then
            NumberOfNames = LL(3)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = c(tt)
                SetLastName()
            Next
            SortTheNames()
        End If
        If FirstLetter = "d" Then
            NumberOfNames = LL(4)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = d(tt)
                SetLastName()
            Next
            SortTheNames()
        End If
        If FirstLetter = "e" Then
            NumberOfNames = LL(5)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                ' Here e is the E group field; this Sub has no parameter of that name.
                re = e(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "f" Then
            NumberOfNames = LL(6)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = f(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "g" Then
            NumberOfNames = LL(7)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = g(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "h" Then
            NumberOfNames = LL(8)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = h(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "i" Then
            NumberOfNames = LL(9)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = i(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "j" Then
            NumberOfNames = LL(10)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = j(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "k" Then
            NumberOfNames = LL(11)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = k(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "l" Then
            NumberOfNames = LL(12)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = l(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "m" Then
            NumberOfNames = LL(13)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = m(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        ' The Mc group, LL(14); its list goes to "Names mc.txt".
        If FirstLetter = "mc" Then
            NumberOfNames = LL(14)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = mc(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "n" Then
            NumberOfNames = LL(15)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = n(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "o" Then
            NumberOfNames = LL(16)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = o(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "p" Then
            NumberOfNames = LL(17)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = p(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "q" Then
            NumberOfNames = LL(18)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = q(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "r" Then
            NumberOfNames = LL(19)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = r(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "s" Then
            NumberOfNames = LL(20)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = s(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "t" Then
            NumberOfNames = LL(21)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = t(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "u" Then
            NumberOfNames = LL(22)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = u(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "v" Then
            NumberOfNames = LL(23)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = v(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "w" Then
            NumberOfNames = LL(24)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = w(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "x" Then
            NumberOfNames = LL(25)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = x(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "y" Then
            NumberOfNames = LL(26)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = y(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If
        If FirstLetter = "z" Then
            NumberOfNames = LL(27)
            SetReDimSettings()
            '
            'Set up and Perform the Letter Sort by Final Name
            '
            For tt = 1 To NumberOfNames
                re = z(tt)
                SetLastName()
            Next tt
            SortTheNames()
        End If

    End Sub

    ''' <summary>
    ''' Resizes the sort and print arrays to indexes 0 to NumberOfNames (index 0 unused) for the
    ''' current group. Preserve keeps values at indexes that still exist, but every slot up to
    ''' NumberOfNames is overwritten before printing, so those leftovers never appear.
    ''' </summary>
    Sub SetReDimSettings()
        '
        'Set up the ReDim's system variables so they match up the the
        'number of names for this letter (NumberOfNames)
        '
        ReDim Preserve ssString(NumberOfNames)
        ReDim Preserve pn(NumberOfNames)
        ReDim Preserve n1String(NumberOfNames)
        ReDim Preserve n2String(NumberOfNames)
        ReDim Preserve adString(NumberOfNames)
        ReDim Preserve ciString(NumberOfNames)
        ReDim Preserve stString(NumberOfNames)
        ReDim Preserve zcString(NumberOfNames)
        ReDim Preserve phString(NumberOfNames)
        ReDim Preserve agString(NumberOfNames)

    End Sub

    ''' <summary>
    ''' Reads record re and stores its sort key "Last First" at position tt, with the record number
    ''' beside it in pn. "Smith" and "Ann" give "Smith Ann", so entries sort by last name and then
    ''' first name; a "*" first name stays in the key as "Smith *".
    ''' </summary>
    Sub SetLastName()
        If NumberOfNames = 0 Then Exit Sub
        '
        ' Set up the Sorting # Array
        '
        NameRecordRead()

        ssString(tt) = Name2 & " " & Name1
        pn(tt) = re
    End Sub

    ''' <summary>
    ''' Sorts ssString(1 to NumberOfNames) with a Shell sort whose gap starts at half the count and
    ''' halves on each pass, moving each pn entry with its key. It then rereads every record in
    ''' sorted order to fill the print arrays and calls MakeUpThePage.
    ''' </summary>
    Sub SortTheNames()
        If NumberOfNames = 0 Then Exit Sub
        '
        'Sort the Names created by the Set LastName() functions
        '
        s1 = NumberOfNames
        s2 = s1
20:
        ' Int(s2 / 2) halves the gap and rounds down: for 5 names the gaps are 2, then 1, then 0,
        ' which ends the sort.
        s2 = Int(s2 / 2)
        If s2 = 0 Then GoTo 60
        s3 = 1
        ' s4 is the last start position that still has a partner s2 further on, so s6 never passes
        ' NumberOfNames; e.g. 5 names with gap 2 use start positions 1 to 3.
        s4 = s1 - s2
30:
        s5 = s3
40:
        s6 = s5 + s2
        ' Keys already in order end this chain; otherwise the pair is swapped, and equal keys also
        ' take the swap branch.
        If ssString(s5) < ssString(s6) Then GoTo 50
        s7String = ssString(s5)
        t7 = pn(s5)
        '
        'Now we swap the Values of ssString(s5) and ssString(s6)
        '
        ssString(s5) = ssString(s6)
        pn(s5) = pn(s6)
        ssString(s6) = s7String
        pn(s6) = t7
        ' After a swap the comparison is repeated one gap further back, insertion-sort style,
        ' until the keys are in order or the start of the array is passed.
        s5 = s5 - s2
        If s5 < 1 Then GoTo 50
        GoTo 40
50:
        s3 = s3 + 1
        ' Once past the last start position, the next pass begins with a halved gap.
        If s3 > s4 Then GoTo 20
        GoTo 30
60:
        '
        'The Names are sorted. Write the results to the file
        'Loop through each cycle until "NumberOfNames" is reached
        '
        For ttt = 1 To NumberOfNames
            ' pn now lists record numbers in sorted order; each record is read again because
            ' ssString holds only the key.
            re = pn(ttt)
            '
            'Read the Random File
            '
            NameRecordRead()
            n1String(ttt) = Name1
            n2String(ttt) = Name2
            ' An AddressContinued of "*" means there is none, so only the first line is used;
            ' otherwise both lines are joined with a space.
            If AdrsCont = "*" Then
                adString(ttt) = Adrs
            Else
                adString(ttt) = Adrs & " " & AdrsCont
            End If
            ciString(ttt) = City
            stString(ttt) = State
            zcString(ttt) = Zip
            phString(ttt) = Ph
            ' These six lines build one phone entry, with h, w and c marking home, work and cell.
            ' Home "555" with cell "777" gives "h555c777", a work number "888" alone gives "w888",
            ' and all three "*" end as "*". Each line reads phString as the line before left it,
            ' so their order matters.
            If Ph <> "*" Then phString(ttt) = "h" & phString(ttt)
            If Ph = "*" And WorkPhone <> "*" Then phString(ttt) = "w" & WorkPhone
            If Ph <> "*" And WorkPhone <> "*" Then phString(ttt) = phString(ttt) & "w" & WorkPhone
            If Ph = "*" And WorkPhone = "*" Then phString(ttt) = "c" & CellPhone
            If (Ph <> "*" Or WorkPhone <> "*") And CellPhone <> "*" Then phString(ttt) = phString(ttt) & "c" & CellPhone
            If Ph = "*" And WorkPhone = "*" And CellPhone = "*" Then phString(ttt) = "*"
            agString(ttt) = Avg
        Next

        ' Prints the group to file number 1, which PullTheNames opened.
        MakeUpThePage()

    End Sub

    ''' <summary>
    ''' Writes the sorted group to file number 1 as pages of tpp rows, each row holding two entries
    ''' side by side: sorted position yy on the left and yy + 9 on the right, so one page shows 18
    ''' entries in two columns of 9. Each row is six lines (number and name, address, city, state
    ''' and zip, phones, average) followed by a blank line. Example with 20 names: the first page
    ''' pairs 1 with 10, 2 with 11, through 9 with 18, and then 19 and 20 print alone in the left
    ''' column.
    ''' </summary>
    Sub MakeUpThePage()
        '
        'Now, print out the results
        '
        yy = 1
        xx = 0

        '
        'Notes:
        'This MakeTheNamePrint Routine stacks the Records in
        'Columns as opposed to Rows
        '
MakeTheNamePrint:
        ' The only exit: once yy passes the last sorted position, the list for this letter is
        ' complete.
        If yy > NumberOfNames Then Exit Sub
        xx = xx + 1
        ' xx counts rows on the page and restarts at 1 when a new page begins.
        If xx = tpp + 1 Then xx = 1

        ' Goes to the branch that checks whether a right-hand partner exists; it is taken whenever
        ' yy + 9 reaches or passes the last position.
        If yy + 9 >= NumberOfNames Then GoTo Name3orLess

        NameCheck()
        ' Str puts a leading space before a non-negative number, so Str(7) is " 7"; the loop below
        ' pads it to 6 characters so that the name starts in column 7.
        PrintString = Str(pn(yy))

MoreNames1:
        PrintString = PrintString + " "
        If Len(PrintString) <> 6 Then GoTo MoreNames1

        PrintString = PrintString + pnString

MoreNames2:
        PrintString = PrintString + " "
        ' Pads the left entry to 43 characters, so that the right entry's number starts in column
        ' 44.
        If Len(PrintString) <> 43 Then GoTo MoreNames2

        ' Moves yy to the right-hand entry nine places on; NameCheck reads yy, so this must come
        ' before it.
        yy = yy + 9

        NameCheck()
        ppString = Str(pn(yy))

MoreNames5:
        ppString = ppString + " "
        If Len(ppString) <> 6 Then GoTo MoreNames5

        ' ppString is the right number padded to 6, the same width as the left one, so names line
        ' up in both columns.
        PrintString = PrintString + ppString + pnString
        PrintLine(1, PrintString)
        GoTo SkipIt

Name3orLess:
        NameCheck()
        PrintString = Str(pn(yy))

MoreNames3:
        PrintString = PrintString + " "
        If Len(PrintString) <> 6 Then GoTo MoreNames3

        PrintString = PrintString + pnString

MoreNames4:
        PrintString = PrintString + " "
        If Len(PrintString) <> 43 Then GoTo MoreNames4

        yy = yy + 9

        ' If the entry nine places on does not exist, only the left column is printed.
        If yy > NumberOfNames Then

            PrintLine(1, PrintString) 'print the first column

        Else

            NameCheck()
            PrintString = PrintString + Str(pn(yy))

MoreNames6:
            PrintString = PrintString + " "
            ' The right number was appended directly, so padding to 43 + 6 = 49 gives the same
            ' columns as the other branch.
            If Len(PrintString) <> 43 + 6 Then GoTo MoreNames6

            PrintString = PrintString + pnString

            PrintLine(1, PrintString)

        End If

SkipIt:

        ' Back to the left entry. Each field section below moves yy down 9, prints, and leaves it
        ' 9 higher, so every line pairs the same two entries as the name line.
        yy = yy - 9
        ' Uses > where the name line used >=: when yy + 9 equals NumberOfNames the right entry
        ' exists, and both paths print it.
        If yy + 9 > NumberOfNames Then GoTo Name3orLessAddress

        PrintString = adString(yy)
PrintAddress1:
        PrintString = PrintString + " "
        ' The test is < rather than <> because a joined address can reach 55 characters (27 + 1 +
        ' 27); a longer one gets one space and pushes the right column further along that line.
        If Len(PrintString) < 43 Then GoTo PrintAddress1
        yy = yy + 9
        PrintString = PrintString + adString(yy)
        ' Six leading spaces put the field lines under the name, past the number column.
        PrintString = "      " & PrintString
        PrintLine(1, PrintString)
        GoTo SkipItAdrs

Name3orLessAddress:
        PrintString = "      " & adString(yy)
        PrintLine(1, PrintString)
        yy = yy + 9

SkipItAdrs:


        yy = yy - 9
        If yy + 9 > NumberOfNames Then GoTo Name3orLessCity

        PrintString = ciString(yy)
PrintCity1:
        PrintString = PrintString + " "
        If Len(PrintString) <> 43 Then GoTo PrintCity1
        yy = yy + 9
        PrintString = PrintString + ciString(yy)
        PrintString = "      " & PrintString
        PrintLine(1, PrintString)
        GoTo SkipItCity

Name3orLessCity:
        PrintString = "      " & ciString(yy)
        PrintLine(1, PrintString)
        yy = yy + 9

SkipItCity:

        yy = yy - 9
        If yy + 9 > NumberOfNames Then GoTo Name3orLessState

        szString = stString(yy) & " " & zcString(yy)
        PrintString = szString
PrintState1:
        PrintString = PrintString + " "
        If Len(PrintString) <> 43 Then GoTo PrintState1
        yy = yy + 9
        szString = stString(yy) & " " & zcString(yy)
        PrintString = PrintString & szString
        PrintString = "      " & PrintString
        PrintLine(1, PrintString)
        GoTo SkipItState

Name3orLessState:
        szString = stString(yy) & " " & zcString(yy)
        PrintString = "      " & szString
        PrintLine(1, PrintString)
        yy = yy + 9

SkipItState:


        yy = yy - 9
        If yy + 9 > NumberOfNames Then GoTo Name3orLessPhone

        PrintString = phString(yy)
PrintPhone1:
        PrintString = PrintString + " "
        ' Same < test as the address, since a phone entry can reach 61 characters (h + 26, w + 16,
        ' c + 16).
        If Len(PrintString) < 43 Then GoTo PrintPhone1
        yy = yy + 9
        PrintString = PrintString + phString(yy)
        PrintString = "      " & PrintString
        PrintLine(1, PrintString)
        GoTo SkipItPhone

Name3orLessPhone:
        PrintString = "      " & phString(yy)
        PrintLine(1, PrintString)
        yy = yy + 9

SkipItPhone:

        yy = yy - 9
        If yy + 9 > NumberOfNames Then GoTo Name3orLessAverage

        PrintString = "Average " & agString(yy)
PrintAverage1:
        PrintString = PrintString + " "
        If Len(PrintString) <> 43 Then GoTo PrintAverage1
        yy = yy + 9
        PrintString = PrintString + "Average " & agString(yy)
        PrintString = "      " & PrintString
        PrintLine(1, PrintString)
        GoTo SkipItAverage

Name3orLessAverage:
        PrintString = "      Average " & agString(yy)
        PrintLine(1, PrintString)
        yy = yy + 9
        If yy = NumberOfNames And xx = 9 Then GoTo AddBlankLine

SkipItAverage:

        ' A blank line closes each row of entries.
        PrintString = ""
        PrintLine(1, PrintString)

        ' yy is now the right entry; subtracting 8 gives the next left entry, e.g. 10 (the partner
        ' of 1) becomes 2.
        yy = yy - 8
        If yy <= NumberOfNames Then GoTo MoreNames
        GoTo AddBlankLine

MoreNames:
        ' After tpp rows the page is full. The entries from yy to yy + 8 were already printed as
        ' right-hand partners, so they are skipped.
        If xx = tpp Or yy > NumberOfNames Then GoTo AddBlankLine
        GoTo MakeTheNamePrint

AddBlankLine:
        ' Jumps past the right column: after row 9 of the first page yy is 10, so the next page
        ' starts at 19. When yy is already past NumberOfNames this only makes the next test end
        ' the Sub.
        yy = yy + 9
        GoTo MakeTheNamePrint

    End Sub

    ''' <summary>
    ''' Prepares a first-plus-last-name search: it empties every box, shows the hint and sets up
    ''' ButtonEnter_Click. Clearing a non-empty box raises TextChanged, so SaveString reads "Save"
    ''' until the search resets it.
    ''' </summary>
    Private Sub MenuItemSearchForAName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSearchForAName.Click
        ListBox2.Items.Clear()
        LabelFullName.Text = ""
        TextBoxFirstName.Text = ""
        TextBoxLastName.Text = ""
        TextBoxAddress.Text = ""
        TextBoxAddressContinued.Text = ""
        TextBoxCity.Text = ""
        TextBoxState.Text = ""
        TextBoxZip.Text = ""
        TextBoxPhone.Text = ""
        TextBoxWorkPhone.Text = ""
        TextBoxCellPhone.Text = ""
        TextBoxEmail.Text = ""
        TextBoxAverage.Text = ""
        TextBoxFirstName.Focus()
        ListBox2.Items.Add("Enter the First Name and Last Name in the")
        ListBox2.Items.Add("First Name and Last Name Boxes then click")
        ListBox2.Items.Add("the Enter Button or just press ENTER")
        TheEnterButton = "SearchForAName2"

    End Sub

    ''' <summary>
    ''' Walks records 1 to NameCount and stops at each one whose first and last names both equal the
    ''' boxes' text, ignoring case (String.Compare with True), so "ann smith" matches "Ann Smith".
    ''' Each match is shown with its record number; OK goes on and Cancel stops with that record
    ''' current.
    ''' </summary>
    Sub SearchForAName2()
        rn = 0
        NameTest1 = TextBoxFirstName.Text
        NameTest2 = TextBoxLastName.Text

        OpenRandomFile()

        For count = 1 To NameCount
            re = count
            NameRecordRead()
            If String.Compare(NameTest1, Name1, True) = 0 And String.Compare(NameTest2, Name2, True) = 0 Then
                LabelFullName.Text = Name1 & " " & Name2
                TextBoxFirstName.Text = Name1
                TextBoxLastName.Text = Name2
                TextBoxAddress.Text = Adrs
                TextBoxAddressContinued.Text = AdrsCont
                TextBoxCity.Text = City
                TextBoxState.Text = State
                TextBoxZip.Text = Zip
                TextBoxPhone.Text = Ph
                TextBoxWorkPhone.Text = WorkPhone
                TextBoxCellPhone.Text = CellPhone
                TextBoxEmail.Text = Email
                TextBoxAverage.Text = Avg
                LabelRecordNumber.Text = "This is Record Number " & re
                ' rn remembers the match just shown, so re can fall back to it if the walk reaches
                ' the end.
                rn = re
                ' Filling the boxes above set SaveString; clearing it keeps the shown match from
                ' counting as an edit.
                SaveString = ""
                LabelTextChanged.Text = ""

                If MessageBox.Show("Here is a match." & Chr(10) & "Press OK to search further or" & Chr(10) & "Press Cancel to stop the search.", "Is This The Name You're Looking For?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Cancel Then
                    ' Cancel leaves re on this match, so a following save writes to it; the file
                    ' is closed before leaving.
                    FileClose(3)
                    Exit Sub
                End If
            End If
        Next

        ListBox2.Items.Clear()
        FileClose(3)
        SaveString = ""
        LabelTextChanged.Text = ""
        MessageBox.Show("We've come to the end of the list.", "Sorry!")
        ' re falls back to the last match shown, or to 0 if there was none, which keeps
        ' SaveNameRoutine from writing until another record is chosen. The boxes still show the
        ' last match, or keep the typed search text when nothing matched.
        re = rn

    End Sub

    ''' <summary>
    ''' Same preparation as the full-name search, setting up SearchForFirstName2 with focus on the
    ''' first-name box.
    ''' </summary>
    Private Sub MenuItemSearchFirstName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSearchFirstName.Click
        ListBox2.Items.Clear()
        LabelFullName.Text = ""
        TextBoxFirstName.Text = ""
        TextBoxLastName.Text = ""
        TextBoxAddress.Text = ""
        TextBoxAddressContinued.Text = ""
        TextBoxCity.Text = ""
        TextBoxState.Text = ""
        TextBoxZip.Text = ""
        TextBoxPhone.Text = ""
        TextBoxWorkPhone.Text = ""
        TextBoxCellPhone.Text = ""
        TextBoxEmail.Text = ""
        TextBoxAverage.Text = ""
        TextBoxFirstName.Focus()
        ListBox2.Items.Add("Enter the First Name in the First Name box")
        ListBox2.Items.Add("then click the Enter Button or just press ENTER")
        TheEnterButton = "SearchForFirstName2"

    End Sub

    ''' <summary>
    ''' Like SearchForAName2 but tests only the first name, so every record with that first name is
    ''' offered in record-number order.
    ''' </summary>
    Sub SearchForFirstName2()
        rn = 0
        NameTest1 = TextBoxFirstName.Text

        OpenRandomFile()

        For count = 1 To NameCount
            re = count
            NameRecordRead()
            If String.Compare(NameTest1, Name1, True) = 0 Then
                LabelFullName.Text = Name1 & " " & Name2
                TextBoxFirstName.Text = Name1
                TextBoxLastName.Text = Name2
                TextBoxAddress.Text = Adrs
                TextBoxAddressContinued.Text = AdrsCont
                TextBoxCity.Text = City
                TextBoxState.Text = State
                TextBoxZip.Text = Zip
                TextBoxPhone.Text = Ph
                TextBoxWorkPhone.Text = WorkPhone
                TextBoxCellPhone.Text = CellPhone
                TextBoxEmail.Text = Email
                TextBoxAverage.Text = Avg
                LabelRecordNumber.Text = "This is Record Number " & re
                rn = re
                SaveString = ""
                LabelTextChanged.Text = ""

                If MessageBox.Show("Here is a match." & Chr(10) & "Press OK to search further or" & Chr(10) & "Press Cancel to stop the search.", "Is This The Name You're Looking For?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Cancel Then
                    FileClose(3)
                    Exit Sub
                End If
            End If
        Next

        ListBox2.Items.Clear()
        FileClose(3)
        SaveString = ""
        LabelTextChanged.Text = ""
        MessageBox.Show("We've come to the end of the list.", "Sorry!")
        re = rn

    End Sub

    ''' <summary>
    ''' Sets up SearchForLastName2 with focus on the last-name box.
    ''' </summary>
    Private Sub MenuItemSearchLastName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSearchLastName.Click
        ListBox2.Items.Clear()
        LabelFullName.Text = ""
        TextBoxFirstName.Text = ""
        TextBoxLastName.Text = ""
        TextBoxAddress.Text = ""
        TextBoxAddressContinued.Text = ""
        TextBoxCity.Text = ""
        TextBoxState.Text = ""
        TextBoxZip.Text = ""
        TextBoxPhone.Text = ""
        TextBoxWorkPhone.Text = ""
        TextBoxCellPhone.Text = ""
        TextBoxEmail.Text = ""
        TextBoxAverage.Text = ""
        TextBoxLastName.Focus()
        ListBox2.Items.Add("Enter the Last Name in the Last Name box")
        ListBox2.Items.Add("then click the Enter Button or just press ENTER")
        TheEnterButton = "SearchForLastName2"

    End Sub

    ''' <summary>
    ''' Tests only the last name, ignoring case, and offers matches in record-number order.
    ''' </summary>
    Sub SearchForLastName2()
        rn = 0
        NameTest2 = TextBoxLastName.Text

        OpenRandomFile()

        For count = 1 To NameCount
            re = count
            NameRecordRead()
            If String.Compare(NameTest2, Name2, True) = 0 Then
                LabelFullName.Text = Name1 & " " & Name2
                TextBoxFirstName.Text = Name1
                TextBoxLastName.Text = Name2
                TextBoxAddress.Text = Adrs
                TextBoxAddressContinued.Text = AdrsCont
                TextBoxCity.Text = City
                TextBoxState.Text = State
                TextBoxZip.Text = Zip
                TextBoxPhone.Text = Ph
                TextBoxWorkPhone.Text = WorkPhone
                TextBoxCellPhone.Text = CellPhone
                TextBoxEmail.Text = Email
                TextBoxAverage.Text = Avg
                LabelRecordNumber.Text = "This is Record Number " & re
                rn = re
                SaveString = ""
                LabelTextChanged.Text = ""

                If MessageBox.Show("Here is a match." & Chr(10) & "Press OK to search further or" & Chr(10) & "Press Cancel to stop the search.", "Is This The Name You're Looking For?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Cancel Then
                    FileClose(3)
                    Exit Sub
                End If
            End If
        Next

        ListBox2.Items.Clear()
        FileClose(3)
        SaveString = ""
        LabelTextChanged.Text = ""
        MessageBox.Show("We've come to the end of the list.", "Sorry!")
        re = rn

    End Sub

    ''' <summary>
    ''' Offers to save a pending edit, then closes the form; declining, or a save that stops at one
    ''' of its checks, still closes.
    ''' </summary>
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        If SaveString = "" Then GoTo 4950
        If MessageBox.Show("You have changed the name you were viewing." & Chr(10) & "Do you wish to save the name before moving on?", "Do you wish to Save?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> DialogResult.Yes Then GoTo 4950

        SaveNameRoutine()

4950:
        Me.Close()

    End Sub

    ''' <summary>
    ''' Each of the twelve data boxes has a handler like this one: any change, typed or set by code,
    ''' marks the record as edited. Code that fills the boxes from a record therefore clears
    ''' SaveString afterwards.
    ''' </summary>
    Private Sub TextBoxFirstName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFirstName.TextChanged
        SaveString = "Save"
        LabelTextChanged.Text = "Text Changed"

    End Sub

    Private Sub TextBoxLastName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxLastName.TextChanged
        SaveString = "Save"
        LabelTextChanged.Text = "Text Changed"

    End Sub

    Private Sub TextBoxAddress_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAddress.TextChanged
        SaveString = "Save"
        LabelTextChanged.Text = "Text Changed"

    End Sub

    Private Sub TextBoxAddressContinued_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAddressContinued.TextChanged
        SaveString = "Save"
        LabelTextChanged.Text = "Text Changed"

    End Sub

    Private Sub TextBoxCity_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxCity.TextChanged
        SaveString = "Save"
        LabelTextChanged.Text = "Text Changed"

    End Sub

    Private Sub TextBoxState_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxState.TextChanged
        SaveString = "Save"
        LabelTextChanged.Text = "Text Changed"

    End Sub

    Private Sub TextBoxZip_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxZip.TextChanged
        SaveString = "Save"
        LabelTextChanged.Text = "Text Changed"

    End Sub

    Private Sub TextBoxPhone_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPhone.TextChanged
        SaveString = "Save"
        LabelTextChanged.Text = "Text Changed"

    End Sub

    Private Sub TextBoxWorkPhone_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxWorkPhone.TextChanged
        SaveString = "Save"
        LabelTextChanged.Text = "Text Changed"

    End Sub

    Private Sub TextBoxCellPhone_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxCellPhone.TextChanged
        SaveString = "Save"
        LabelTextChanged.Text = "Text Changed"

    End Sub

    Private Sub TextBoxEmail_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxEmail.TextChanged
        SaveString = "Save"
        LabelTextChanged.Text = "Text Changed"

    End Sub

    Private Sub TextBoxAverage_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAverage.TextChanged
        SaveString = "Save"
        LabelTextChanged.Text = "Text Changed"

    End Sub

    ''' <summary>
    ''' Sets up SearchForCity2 with focus on the city box.
    ''' </summary>
    Private Sub MenuItemSearchCity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSearchCity.Click
        ListBox2.Items.Clear()
        LabelFullName.Text = ""
        TextBoxFirstName.Text = ""
        TextBoxLastName.Text = ""
        TextBoxAddress.Text = ""
        TextBoxAddressContinued.Text = ""
        TextBoxCity.Text = ""
        TextBoxState.Text = ""
        TextBoxZip.Text = ""
        TextBoxPhone.Text = ""
        TextBoxWorkPhone.Text = ""
        TextBoxCellPhone.Text = ""
        TextBoxEmail.Text = ""
        TextBoxAverage.Text = ""
        TextBoxCity.Focus()
        ListBox2.Items.Add("Enter the City Name in the City box")
        ListBox2.Items.Add("then click the Enter Button or just press ENTER")
        TheEnterButton = "SearchForCity2"

    End Sub

    ''' <summary>
    ''' Whole-field, case-insensitive match on the city; a city stored as "*" matches only a typed
    ''' "*".
    ''' </summary>
    Sub SearchForCity2()
        rn = 0
        NameTest1 = TextBoxCity.Text

        OpenRandomFile()

        For count = 1 To NameCount
            re = count
            NameRecordRead()
            If String.Compare(NameTest1, City, True) = 0 Then
                LabelFullName.Text = Name1 & " " & Name2
                TextBoxFirstName.Text = Name1
                TextBoxLastName.Text = Name2
                TextBoxAddress.Text = Adrs
                TextBoxAddressContinued.Text = AdrsCont
                TextBoxCity.Text = City
                TextBoxState.Text = State
                TextBoxZip.Text = Zip
                TextBoxPhone.Text = Ph
                TextBoxWorkPhone.Text = WorkPhone
                TextBoxCellPhone.Text = CellPhone
                TextBoxEmail.Text = Email
                TextBoxAverage.Text = Avg
                LabelRecordNumber.Text = "This is Record Number " & re
                rn = re
                SaveString = ""
                LabelTextChanged.Text = ""

                If MessageBox.Show("Here is a match." & Chr(10) & "Press OK to search further or" & Chr(10) & "Press Cancel to stop the search.", "Is This The Name You're Looking For?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Cancel Then
                    FileClose(3)
                    Exit Sub
                End If
            End If
        Next

        ListBox2.Items.Clear()
        FileClose(3)
        SaveString = ""
        LabelTextChanged.Text = ""
        MessageBox.Show("We've come to the end of the list.", "Sorry!")
        re = rn

    End Sub

    ''' <summary>
    ''' Copies every record from a NameData.dat laid out as 162-character NamesAddressesOldStructure
    ''' records into NameData-2.dat with the 221-character layout, filling the new AddressContinued,
    ''' WorkPhone and CellPhone fields with "*". It walks records 1 to NameCount, so namcount.dat
    ''' must already hold the old file's count, and it overwrites the shared Name1 to Avg fields
    ''' along the way.
    ''' </summary>
    Sub BuildModifiedNamesAddressesFile()
        '
        ' This section was created to create a new random access file to import names legally
        '
        '
        ' Open the current Random Access File for Reading
        '
        Try
            ' Opened with the old record length, 162, the sum of NamesAddressesOldStructure's
            ' widths; opening it with 221 would misplace every record after the first.
            FileOpen(3, "c:\darts\NameData.dat", OpenMode.Random, , , 162)
        Catch ex As IO.IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        '
        ' Open a New Random Access File for Writing
        '
        Try
            ' If the new file cannot be opened, the old one is closed before leaving so that file
            ' number 3 is free again.
            FileOpen(4, "c:\darts\NameData-2.dat", OpenMode.Random, , , 221)
        Catch ex As IO.IOException
            MessageBox.Show(ex.Message)
            FileClose(3)
            Exit Sub
        End Try

        For count = 1 To NameCount
            re = count
            ' Record numbers are kept, so old record n becomes new record n.
            FileGet(3, NamesAddressesOld, re)
            '
            ' Move the Current Variable to a List Variable
            '
            Name1 = RTrim(NamesAddressesOld.FirstName)
            Name2 = RTrim(NamesAddressesOld.LastName)
            Adrs = RTrim(NamesAddressesOld.Address)
            City = RTrim(NamesAddressesOld.City)
            State = RTrim(NamesAddressesOld.State)
            Zip = RTrim(NamesAddressesOld.ZipCode)
            Ph = RTrim(NamesAddressesOld.Phone)
            Email = RTrim(NamesAddressesOld.Email)
            Avg = RTrim(NamesAddressesOld.Average)
            '
            'Move Data
            '
            NamesAddressesMore.FirstName = Name1
            NamesAddressesMore.LastName = Name2
            NamesAddressesMore.Address = Adrs
            ' Placeholders for the fields the old layout lacks, matching what SaveNameRoutine
            ' stores for empty boxes.
            NamesAddressesMore.AddressContinued = "*"
            NamesAddressesMore.City = City
            NamesAddressesMore.State = State
            NamesAddressesMore.ZipCode = Zip
            NamesAddressesMore.Phone = Ph
            NamesAddressesMore.WorkPhone = "*"
            NamesAddressesMore.CellPhone = "*"
            NamesAddressesMore.Email = Email
            NamesAddressesMore.Average = Avg
            '
            'Write the New Data to Disk
            '
            FilePut(4, NamesAddressesMore, re)

        Next

        ' Both files are closed before the message; NameData-2.dat is left beside the old file
        ' rather than replacing it.
        FileClose(3)
        FileClose(4)

        MessageBox.Show("I'm finished")

    End Sub

    Private Sub ButtonSaveName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveName.Click
        SaveNameRoutine()
    End Sub

    Private Sub ButtonViewName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonViewName.Click
        ViewMainListName1()
    End Sub

    ''' <summary>
    ''' Each of the four buttons has a MouseEnter and MouseLeave pair that turns its back colour
    ''' white on hover and transparent again on leaving.
    ''' </summary>
    Private Sub ButtonExit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonExit.MouseEnter
        ButtonExit.BackColor = Color.White
    End Sub

    Private Sub ButtonExit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonExit.MouseLeave
        ButtonExit.BackColor = Color.Transparent
    End Sub

    Private Sub ButtonSaveName_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSaveName.MouseEnter
        ButtonSaveName.BackColor = Color.White
    End Sub

    Private Sub ButtonSaveName_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSaveName.MouseLeave
        ButtonSaveName.BackColor = Color.Transparent
    End Sub

    Private Sub ButtonViewName_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonViewName.MouseEnter
        ButtonViewName.BackColor = Color.White
    End Sub

    Private Sub ButtonViewName_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonViewName.MouseLeave
        ButtonViewName.BackColor = Color.Transparent
    End Sub

    Private Sub ButtonEnter_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEnter.MouseEnter
        ButtonEnter.BackColor = Color.White
    End Sub

    Private Sub ButtonEnter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEnter.MouseLeave
        ButtonEnter.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' The Up and Down buttons step one record at a time through NextNameUp and NextNameDown.
    ''' </summary>
    Private Sub ButtonUp1Name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUp1Name.Click
        NextNameUp()
    End Sub

    Private Sub ButtonDown1Name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDown1Name.Click
        NextNameDown()
    End Sub

    ''' <summary>
    ''' Sets up SearchAverage2 with focus on the average box.
    ''' </summary>
    Private Sub MenuItemSearchAverage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSearchAverage.Click
        ListBox2.Items.Clear()
        LabelFullName.Text = ""
        TextBoxFirstName.Text = ""
        TextBoxLastName.Text = ""
        TextBoxAddress.Text = ""
        TextBoxAddressContinued.Text = ""
        TextBoxCity.Text = ""
        TextBoxState.Text = ""
        TextBoxZip.Text = ""
        TextBoxPhone.Text = ""
        TextBoxWorkPhone.Text = ""
        TextBoxCellPhone.Text = ""
        TextBoxEmail.Text = ""
        TextBoxAverage.Text = ""
        TextBoxAverage.Focus()
        ListBox2.Items.Add("Enter the Average in the Average box")
        ListBox2.Items.Add("then click the Enter Button or just press ENTER")
        TheEnterButton = "SearchAverage2"

    End Sub

    ''' <summary>
    ''' Compares the average as whole-field text, ignoring case, not as a number: "40" and "40.0" do
    ''' not match each other.
    ''' </summary>
    Sub SearchAverage2()
        rn = 0
        NameTest1 = TextBoxAverage.Text

        OpenRandomFile()

        For count = 1 To NameCount
            re = count
            NameRecordRead()
            If String.Compare(NameTest1, Avg, True) = 0 Then
                LabelFullName.Text = Name1 & " " & Name2
                TextBoxFirstName.Text = Name1
                TextBoxLastName.Text = Name2
                TextBoxAddress.Text = Adrs
                TextBoxAddressContinued.Text = AdrsCont
                TextBoxCity.Text = City
                TextBoxState.Text = State
                TextBoxZip.Text = Zip
                TextBoxPhone.Text = Ph
                TextBoxWorkPhone.Text = WorkPhone
                TextBoxCellPhone.Text = CellPhone
                TextBoxEmail.Text = Email
                TextBoxAverage.Text = Avg
                LabelRecordNumber.Text = "This is Record Number " & re
                rn = re
                SaveString = ""
                LabelTextChanged.Text = ""

                If MessageBox.Show("Here is a match." & Chr(10) & "Press OK to search further or" & Chr(10) & "Press Cancel to stop the search.", "Is This The Name You're Looking For?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Cancel Then
                    FileClose(3)
                    Exit Sub
                End If
            End If
        Next

        ListBox2.Items.Clear()
        FileClose(3)
        SaveString = ""
        LabelTextChanged.Text = ""
        MessageBox.Show("We've come to the end of the list.", "Sorry!")
        re = rn

    End Sub

    ''' <summary>
    ''' Sets up SearchStreetAddress2; unlike the name searches, it looks for the text anywhere
    ''' inside the first address line.
    ''' </summary>
    Private Sub MenuItemSearchStreetAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSearchStreetAddress.Click
        ListBox2.Items.Clear()
        LabelFullName.Text = ""
        TextBoxFirstName.Text = ""
        TextBoxLastName.Text = ""
        TextBoxAddress.Text = ""
        TextBoxAddressContinued.Text = ""
        TextBoxCity.Text = ""
        TextBoxState.Text = ""
        TextBoxZip.Text = ""
        TextBoxPhone.Text = ""
        TextBoxWorkPhone.Text = ""
        TextBoxCellPhone.Text = ""
        TextBoxEmail.Text = ""
        TextBoxAverage.Text = ""
        TextBoxAddress.Focus()
        ListBox2.Items.Add("Enter the Address in the Address box")
        ListBox2.Items.Add("then click the Enter Button or just press ENTER")
        TheEnterButton = "SearchStreetAddress2"

    End Sub

    ''' <summary>
    ''' Slides a window the length of the search text along the first address line and compares each
    ''' slice, ignoring case. Example: "main" (4 characters) against "12 Main St" (10) tries offsets
    ''' 0 to 6 and matches at 3. Text longer than the field gives no offsets, empty text matches at
    ''' every offset, and a field holding the text twice offers the same record twice.
    ''' </summary>
    Sub SearchStreetAddress2()
        rn = 0
        NameTest1 = TextBoxAddress.Text
        count1 = Len(NameTest1)

        OpenRandomFile()

        For count = 1 To NameCount
            re = count
            NameRecordRead()
            ' Len(Adrs) - count1 is the last offset at which a full slice still fits, so Substring
            ' never reads past the end.
            For count2 = 0 To Len(Adrs) - count1
                NameTest2 = Adrs.Substring(count2, count1)
                If String.Compare(NameTest1, NameTest2, True) = 0 Then
                    LabelFullName.Text = Name1 & " " & Name2
                    TextBoxFirstName.Text = Name1
                    TextBoxLastName.Text = Name2
                    TextBoxAddress.Text = Adrs
                    TextBoxAddressContinued.Text = AdrsCont
                    TextBoxCity.Text = City
                    TextBoxState.Text = State
                    TextBoxZip.Text = Zip
                    TextBoxPhone.Text = Ph
                    TextBoxWorkPhone.Text = WorkPhone
                    TextBoxCellPhone.Text = CellPhone
                    TextBoxEmail.Text = Email
                    TextBoxAverage.Text = Avg
                    LabelRecordNumber.Text = "This is Record Number " & re
                    rn = re
                    SaveString = ""
                    LabelTextChanged.Text = ""

                    If MessageBox.Show("Here is a match." & Chr(10) & "Press OK to search further or" & Chr(10) & "Press Cancel to stop the search.", "Is This The Name You're Looking For?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Cancel Then
                        FileClose(3)
                        Exit Sub
                    End If
                End If
            Next
        Next

        ListBox2.Items.Clear()
        FileClose(3)
        SaveString = ""
        LabelTextChanged.Text = ""
        MessageBox.Show("We've come to the end of the list.", "Sorry!")
        re = rn

    End Sub

    ''' <summary>
    ''' Sets up SearchHomePhone2 with focus on the phone box.
    ''' </summary>
    Private Sub MenuItemSearchHomePhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSearchHomePhone.Click
        ListBox2.Items.Clear()
        LabelFullName.Text = ""
        TextBoxFirstName.Text = ""
        TextBoxLastName.Text = ""
        TextBoxAddress.Text = ""
        TextBoxAddressContinued.Text = ""
        TextBoxCity.Text = ""
        TextBoxState.Text = ""
        TextBoxZip.Text = ""
        TextBoxPhone.Text = ""
        TextBoxWorkPhone.Text = ""
        TextBoxCellPhone.Text = ""
        TextBoxEmail.Text = ""
        TextBoxAverage.Text = ""
        TextBoxPhone.Focus()
        ListBox2.Items.Add("Enter the Number in the Phone Number box")
        ListBox2.Items.Add("then click the Enter Button or just press ENTER")
        TheEnterButton = "SearchHomePhone2"

    End Sub

    ''' <summary>
    ''' Substring search over the home phone, as in SearchStreetAddress2, so part of a number, such
    ''' as its last four digits, is enough for a match.
    ''' </summary>
    Sub SearchHomePhone2()
        rn = 0
        NameTest1 = TextBoxPhone.Text
        count1 = Len(NameTest1)

        OpenRandomFile()

        For count = 1 To NameCount
            re = count
            NameRecordRead()
            For count2 = 0 To Len(Ph) - count1
                NameTest2 = Ph.Substring(count2, count1)
                If String.Compare(NameTest1, NameTest2, True) = 0 Then
                    LabelFullName.Text = Name1 & " " & Name2
                    TextBoxFirstName.Text = Name1
                    TextBoxLastName.Text = Name2
                    TextBoxAddress.Text = Adrs
                    TextBoxAddressContinued.Text = AdrsCont
                    TextBoxCity.Text = City
                    TextBoxState.Text = State
                    TextBoxZip.Text = Zip
                    TextBoxPhone.Text = Ph
                    TextBoxWorkPhone.Text = WorkPhone
                    TextBoxCellPhone.Text = CellPhone
                    TextBoxEmail.Text = Email
                    TextBoxAverage.Text = Avg
                    LabelRecordNumber.Text = "This is Record Number " & re
                    rn = re
                    SaveString = ""
                    LabelTextChanged.Text = ""

                    If MessageBox.Show("Here is a match." & Chr(10) & "Press OK to search further or" & Chr(10) & "Press Cancel to stop the search.", "Is This The Name You're Looking For?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Cancel Then
                        FileClose(3)
                        Exit Sub
                    End If
                End If
            Next
        Next

        ListBox2.Items.Clear()
        FileClose(3)
        SaveString = ""
        LabelTextChanged.Text = ""
        MessageBox.Show("We've come to the end of the list.", "Sorry!")
        re = rn

    End Sub

    ''' <summary>
    ''' Sets up SearchWorkPhone2 with focus on the work number box.
    ''' </summary>
    Private Sub MenuItemSearchWorkPhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSearchWorkPhone.Click
        ListBox2.Items.Clear()
        LabelFullName.Text = ""
        TextBoxFirstName.Text = ""
        TextBoxLastName.Text = ""
        TextBoxAddress.Text = ""
        TextBoxAddressContinued.Text = ""
        TextBoxCity.Text = ""
        TextBoxState.Text = ""
        TextBoxZip.Text = ""
        TextBoxPhone.Text = ""
        TextBoxWorkPhone.Text = ""
        TextBoxCellPhone.Text = ""
        TextBoxEmail.Text = ""
        TextBoxAverage.Text = ""
        TextBoxWorkPhone.Focus()
        ListBox2.Items.Add("Enter the Number in the Work Number box")
        ListBox2.Items.Add("then click the Enter Button or just press ENTER")
        TheEnterButton = "SearchWorkPhone2"

    End Sub

    ''' <summary>
    ''' Substring search over the work phone; records whose work number is the "*" placeholder match
    ''' only a search for "*".
    ''' </summary>
    Sub SearchWorkPhone2()
        rn = 0
        NameTest1 = TextBoxWorkPhone.Text
        count1 = Len(NameTest1)

        OpenRandomFile()

        For count = 1 To NameCount
            re = count
            NameRecordRead()
            For count2 = 0 To Len(WorkPhone) - count1
                NameTest2 = WorkPhone.Substring(count2, count1)
                If String.Compare(NameTest1, NameTest2, True) = 0 Then
                    LabelFullName.Text = Name1 & " " & Name2
                    TextBoxFirstName.Text = Name1
                    TextBoxLastName.Text = Name2
                    TextBoxAddress.Text = Adrs
                    TextBoxAddressContinued.Text = AdrsCont
                    TextBoxCity.Text = City
                    TextBoxState.Text = State
                    TextBoxZip.Text = Zip
                    TextBoxPhone.Text = Ph
                    TextBoxWorkPhone.Text = WorkPhone
                    TextBoxCellPhone.Text = CellPhone
                    TextBoxEmail.Text = Email
                    TextBoxAverage.Text = Avg
                    LabelRecordNumber.Text = "This is Record Number " & re
                    rn = re
                    SaveString = ""
                    LabelTextChanged.Text = ""

                    If MessageBox.Show("Here is a match." & Chr(10) & "Press OK to search further or" & Chr(10) & "Press Cancel to stop the search.", "Is This The Name You're Looking For?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Cancel Then
                        FileClose(3)
                        Exit Sub
                    End If
                End If
            Next
        Next

        ListBox2.Items.Clear()
        FileClose(3)
        SaveString = ""
        LabelTextChanged.Text = ""
        MessageBox.Show("We've come to the end of the list.", "Sorry!")
        re = rn

    End Sub

    ''' <summary>
    ''' Sets up SearchCellPhone2 with focus on the cell number box.
    ''' </summary>
    Private Sub MenuItemSearchCellPhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSearchCellPhone.Click
        ListBox2.Items.Clear()
        LabelFullName.Text = ""
        TextBoxFirstName.Text = ""
        TextBoxLastName.Text = ""
        TextBoxAddress.Text = ""
        TextBoxAddressContinued.Text = ""
        TextBoxCity.Text = ""
        TextBoxState.Text = ""
        TextBoxZip.Text = ""
        TextBoxPhone.Text = ""
        TextBoxWorkPhone.Text = ""
        TextBoxCellPhone.Text = ""
        TextBoxEmail.Text = ""
        TextBoxAverage.Text = ""
        TextBoxCellPhone.Focus()
        ListBox2.Items.Add("Enter the Number in the Cell Number box")
        ListBox2.Items.Add("then click the Enter Button or just press ENTER")
        TheEnterButton = "SearchCellPhone2"

    End Sub

    ''' <summary>
    ''' Substring search over the cell phone, offering each matching offset in record-number order.
    ''' </summary>
    Sub SearchCellPhone2()
        rn = 0
        NameTest1 = TextBoxCellPhone.Text
        count1 = Len(NameTest1)

        OpenRandomFile()

        For count = 1 To NameCount
            re = count
            NameRecordRead()
            For count2 = 0 To Len(CellPhone) - count1
                NameTest2 = CellPhone.Substring(count2, count1)
                If String.Compare(NameTest1, NameTest2, True) = 0 Then
                    LabelFullName.Text = Name1 & " " & Name2
                    TextBoxFirstName.Text = Name1
                    TextBoxLastName.Text = Name2
                    TextBoxAddress.Text = Adrs
                    TextBoxAddressContinued.Text = AdrsCont
                    TextBoxCity.Text = City
                    TextBoxState.Text = State
                    TextBoxZip.Text = Zip
                    TextBoxPhone.Text = Ph
                    TextBoxWorkPhone.Text = WorkPhone
                    TextBoxCellPhone.Text = CellPhone
                    TextBoxEmail.Text = Email
                    TextBoxAverage.Text = Avg
                    LabelRecordNumber.Text = "This is Record Number " & re
                    rn = re
                    SaveString = ""
                    LabelTextChanged.Text = ""

                    If MessageBox.Show("Here is a match." & Chr(10) & "Press OK to search further or" & Chr(10) & "Press Cancel to stop the search.", "Is This The Name You're Looking For?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Cancel Then
                        FileClose(3)
                        Exit Sub
                    End If
                End If
            Next
        Next

        ListBox2.Items.Clear()
        FileClose(3)
        SaveString = ""
        LabelTextChanged.Text = ""
        MessageBox.Show("We've come to the end of the list.", "Sorry!")
        re = rn

    End Sub

    ''' <summary>
    ''' Sets up SearchEmailAddress2 with focus on the email box.
    ''' </summary>
    Private Sub MenuItemSearchEmailAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSearchEmailAddress.Click
        ListBox2.Items.Clear()
        LabelFullName.Text = ""
        TextBoxFirstName.Text = ""
        TextBoxLastName.Text = ""
        TextBoxAddress.Text = ""
        TextBoxAddressContinued.Text = ""
        TextBoxCity.Text = ""
        TextBoxState.Text = ""
        TextBoxZip.Text = ""
        TextBoxPhone.Text = ""
        TextBoxWorkPhone.Text = ""
        TextBoxCellPhone.Text = ""
        TextBoxEmail.Text = ""
        TextBoxAverage.Text = ""
        TextBoxEmail.Focus()
        ListBox2.Items.Add("Enter the Address in the Email Address box")
        ListBox2.Items.Add("then click the Enter Button or just press ENTER")
        TheEnterButton = "SearchEmailAddress2"

    End Sub

    ''' <summary>
    ''' Substring search over the email field, so a domain part typed on its own matches every
    ''' record that contains it.
    ''' </summary>
    Sub SearchEmailAddress2()
        rn = 0
        NameTest1 = TextBoxEmail.Text
        count1 = Len(NameTest1)

        OpenRandomFile()

        For count = 1 To NameCount
            re = count
            NameRecordRead()
            For count2 = 0 To Len(Email) - count1
                NameTest2 = Email.Substring(count2, count1)
                If String.Compare(NameTest1, NameTest2, True) = 0 Then
                    LabelFullName.Text = Name1 & " " & Name2
                    TextBoxFirstName.Text = Name1
                    TextBoxLastName.Text = Name2
                    TextBoxAddress.Text = Adrs
                    TextBoxAddressContinued.Text = AdrsCont
                    TextBoxCity.Text = City
                    TextBoxState.Text = State
                    TextBoxZip.Text = Zip
                    TextBoxPhone.Text = Ph
                    TextBoxWorkPhone.Text = WorkPhone
                    TextBoxCellPhone.Text = CellPhone
                    TextBoxEmail.Text = Email
                    TextBoxAverage.Text = Avg
                    LabelRecordNumber.Text = "This is Record Number " & re
                    rn = re
                    SaveString = ""
                    LabelTextChanged.Text = ""

                    If MessageBox.Show("Here is a match." & Chr(10) & "Press OK to search further or" & Chr(10) & "Press Cancel to stop the search.", "Is This The Name You're Looking For?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Cancel Then
                        FileClose(3)
                        Exit Sub
                    End If
                End If
            Next
        Next

        ListBox2.Items.Clear()
        FileClose(3)
        SaveString = ""
        LabelTextChanged.Text = ""
        MessageBox.Show("We've come to the end of the list.", "Sorry!")
        re = rn

    End Sub

    ''' <summary>
    ''' The older 162-character record of NameData.dat, without AddressContinued, WorkPhone and
    ''' CellPhone. BuildModifiedNamesAddressesFile reads it.
    ''' </summary>
    Public Structure NamesAddressesOldStructure
        ''' <summary>
        ''' The widths total 162 (15+25+27+20+2+10+26+30+7), the record length
        ''' BuildModifiedNamesAddressesFile uses to open the old file; the order and widths must
        ''' stay as they are to read that layout.
        ''' </summary>
        <VBFixedString(15)> Public FirstName As String
        <VBFixedString(25)> Public LastName As String
        <VBFixedString(27)> Public Address As String
        <VBFixedString(20)> Public City As String
        <VBFixedString(2)> Public State As String
        <VBFixedString(10)> Public ZipCode As String
        <VBFixedString(26)> Public Phone As String
        <VBFixedString(30)> Public Email As String
        <VBFixedString(7)> Public Average As String
    End Structure

    ''' <summary>
    ''' Same fields, order and widths as NamesAddressesStructure, 221 in total;
    ''' BuildModifiedNamesAddressesFile uses it only as the write buffer for NameData-2.dat, so the
    ''' converted file can be read with the current layout.
    ''' </summary>
    Public Structure NamesAddressesMoreStructure
        <VBFixedString(15)> Public FirstName As String
        <VBFixedString(25)> Public LastName As String
        <VBFixedString(27)> Public Address As String
        <VBFixedString(27)> Public AddressContinued As String
        <VBFixedString(20)> Public City As String
        <VBFixedString(2)> Public State As String
        <VBFixedString(10)> Public ZipCode As String
        <VBFixedString(26)> Public Phone As String
        <VBFixedString(16)> Public WorkPhone As String
        <VBFixedString(16)> Public CellPhone As String
        <VBFixedString(30)> Public Email As String
        <VBFixedString(7)> Public Average As String
    End Structure

    ''' <summary>
    ''' Layout of one record of NameData.dat. The widths add up to the 221 given to FileOpen in
    ''' OpenRandomFile and fix where each field sits within a record, so Email starts after 184
    ''' characters and Average after 214. SaveNameRoutine truncates each box to these same widths.
    ''' </summary>
    Public Structure NamesAddressesStructure
        <VBFixedString(15)> Public FirstName As String
        <VBFixedString(25)> Public LastName As String
        <VBFixedString(27)> Public Address As String
        <VBFixedString(27)> Public AddressContinued As String
        <VBFixedString(20)> Public City As String
        <VBFixedString(2)> Public State As String
        <VBFixedString(10)> Public ZipCode As String
        <VBFixedString(26)> Public Phone As String
        <VBFixedString(16)> Public WorkPhone As String
        <VBFixedString(16)> Public CellPhone As String
        <VBFixedString(30)> Public Email As String
        <VBFixedString(7)> Public Average As String
    End Structure

End Class
