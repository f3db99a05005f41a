''' <summary>
''' Drives the NameAddressData window on two visits from Form1's menu. The first visit adds and
''' saves a name, finds it by a search that ignores letter case, and writes the letter files. The
''' second visit adds a second record, then moves to record 1 with a change typed in. Each visit is
''' a WhenShown answer queued before the menu click that opens the window, and each MessageBox and
''' InputBox a step raises has its answer queued just before that step, in the order the window
''' asks. A last part builds the window by itself to convert a record written in the older
''' fixed-width layout.
''' </summary>
Public Class NameListTests
    <Fact>
    Sub ANameAddedAndSavedIsFoundBySearchAndWrittenToItsLettersTextFileAndChangesAreSavedToTheNameOnView()
        Dim main = StartForm1()
        Dim count = "", found = ""
        WhenShown("NameAddressData",
            Sub(f)
                Dim list = DirectCast(f, NameAddressData)
                ' The placeholder name "*" + "Xx Company Name Here" is too long to save yet.
                WhenAsked(DialogResult.OK)
                list.MenuAddAName.PerformClick()
                count = list.LabelNameCount.Text & "|" & list.LabelRecordNumber.Text
                list.TextBoxFirstName.Text = "Ann"
                list.TextBoxLastName.Text = "Baker"
                list.TextBoxAddress.Text = "12 Oak St"
                list.TextBoxCity.Text = "Troy"
                list.TextBoxState.Text = "NY"
                list.TextBoxZip.Text = "12180"
                list.TextBoxPhone.Text = "555-1234"
                list.TextBoxAverage.Text = "55"
                ' "We're saving record # 1": Yes, then "This name has been saved.": OK.
                WhenAsked(DialogResult.Yes)
                WhenAsked(DialogResult.OK)
                list.MenuSaveName.PerformClick()

                ' Search reuses the name boxes as its query; the different letter case below is
                ' still expected to find the saved name.
                list.MenuItemSearchForAName.PerformClick()
                list.TextBoxFirstName.Text = "ann"
                list.TextBoxLastName.Text = "BAKER"
                ' "Here is a match": Cancel stops the search with the name on view.
                WhenAsked(DialogResult.Cancel)
                list.ButtonEnter.PerformClick()
                found = String.Join("|", list.LabelFullName.Text, list.TextBoxAddress.Text, list.TextBoxCity.Text,
                                    list.TextBoxPhone.Text, list.TextBoxAverage.Text, list.LabelRecordNumber.Text)

                WhenAsked(DialogResult.OK)
                ' Converting the list writes the letter text files checked below; its closing
                ' message is answered with OK.
                list.MenuConvertNameList.PerformClick()
                list.ButtonExit.PerformClick()
            End Sub)
        main.MenuMainNameList.PerformClick()

        Assert.Equal("1 Names in the Main List|This is Record Number 1", count)
        Assert.Equal("Ann Baker|12 Oak St|Troy|555-1234|55|This is Record Number 1", found)
        ' The name is filed under b, the letter of its last name: the number and name padded to
        ' 43, then the indented address, city, state and zip, the phone after h, the average, and
        ' a blank line.
        Assert.Equal({" 1    Ann Baker".PadRight(43), "      12 Oak St", "      Troy", "      NY 12180",
                      "      h555-1234", "      Average 55", ""},
                     File.ReadAllLines(Path.Combine("C:", "darts", "Names b.txt")))
        Assert.Equal("", File.ReadAllText(Path.Combine("C:", "darts", "Names a.txt")))
        Assert.Equal(1, main.NameCount)

        ' Changes to the name on view, saved on the way to another record, go to the name on view.
        Dim saving As New List(Of String)
        Dim shown = ""
        WhenShown("NameAddressData",
            Sub(f)
                Dim list = DirectCast(f, NameAddressData)
                WhenAsked(DialogResult.OK)
                list.MenuAddAName.PerformClick()
                list.TextBoxFirstName.Text = "Cy"
                list.TextBoxLastName.Text = "Dunn"
                WhenAsked(DialogResult.Yes)
                WhenAsked(DialogResult.OK)
                list.MenuSaveName.PerformClick()
                list.TextBoxCity.Text = "Albany"
                ' This views record 1 with Albany typed in: the first Yes agrees to save first,
                ' and the confirmation captured next names record 2, the record on view.
                WhenAskedForText("1")
                WhenAsked(DialogResult.Yes) ' save the changes first
                WhenAsked(DialogResult.Yes, saving)
                WhenAsked(DialogResult.OK)
                list.ButtonViewName.PerformClick()
                shown = list.LabelFullName.Text & "|" & list.TextBoxCity.Text
                list.ButtonExit.PerformClick()
            End Sub)
        main.MenuMainNameList.PerformClick()
        Assert.Equal({"Is 2 the correct Record #?"}, saving)
        ' Record 1 still reads Troy, so the change went only to record 2.
        Assert.Equal("Ann Baker|Troy", shown)

        ' The conversion copies the older 162-character records into the 221-character layout.
        File.WriteAllText(Path.Combine("C:", "darts", "NameData.dat"), "Ed".PadRight(15) & "Fox".PadRight(25) & "3 Elm Rd".PadRight(27) &
                          "Rome".PadRight(20) & "NY" & "13440".PadRight(10) & "555-9876".PadRight(26) & "ed@fox.net".PadRight(30) & "61".PadRight(7))
        Using list As New NameAddressData
            ' Set to the one record the file above holds.
            list.NameCount = 1
            WhenAsked(DialogResult.OK) ' "I'm finished"
            list.BuildModifiedNamesAddressesFile()
        End Using
        ' The old fields are 15+25+27+20+2+10+26+30+7 = 162 characters; the new layout adds a
        ' 27-character field after the address and two 16-character fields after the phone, each
        ' filled with "*", for 221.
        Assert.Equal("Ed".PadRight(15) & "Fox".PadRight(25) & "3 Elm Rd".PadRight(27) & "*".PadRight(27) & "Rome".PadRight(20) & "NY" &
                     "13440".PadRight(10) & "555-9876".PadRight(26) & "*".PadRight(16) & "*".PadRight(16) & "ed@fox.net".PadRight(30) & "61".PadRight(7),
                     File.ReadAllText(Path.Combine("C:", "darts", "NameData-2.dat")))
        main.Close()
    End Sub
End Class
