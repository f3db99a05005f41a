Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItemFile = New System.Windows.Forms.MenuItem()
        Me.MenuItemLoadExisting = New System.Windows.Forms.MenuItem()
        Me.MenuItemSave = New System.Windows.Forms.MenuItem()
        Me.MenuItemPrint = New System.Windows.Forms.MenuItem()
        Me.MenuItemPrintWinningSide = New System.Windows.Forms.MenuItem()
        Me.MenuItemPrintLosingSide = New System.Windows.Forms.MenuItem()
        Me.MenuItemPrintAlphabeticalList = New System.Windows.Forms.MenuItem()
        Me.MenuItemPrintHiLo = New System.Windows.Forms.MenuItem()
        Me.MenuItemTeamList = New System.Windows.Forms.MenuItem()
        Me.MenuItemEstimate = New System.Windows.Forms.MenuItem()
        Me.MenuCloseProgram = New System.Windows.Forms.MenuItem()
        Me.MenuItemEdit = New System.Windows.Forms.MenuItem()
        Me.MenuItemChange2ManName = New System.Windows.Forms.MenuItem()
        Me.MenuItemChange01Average = New System.Windows.Forms.MenuItem()
        Me.MenuItemChangeGameMatchFormat = New System.Windows.Forms.MenuItem()
        Me.MenuItemQtyOfDartboards = New System.Windows.Forms.MenuItem()
        Me.MenuItemNonPaying = New System.Windows.Forms.MenuItem()
        Me.MenuItemDeleteTournament = New System.Windows.Forms.MenuItem()
        Me.MenuDeleteTeam = New System.Windows.Forms.MenuItem()
        Me.MenuItemDelete = New System.Windows.Forms.MenuItem()
        Me.MenuItemChangeStyle = New System.Windows.Forms.MenuItem()
        Me.MenuItemChangeTheDate = New System.Windows.Forms.MenuItem()
        Me.MenuItemChangeTournamentName = New System.Windows.Forms.MenuItem()
        Me.MenuItemEnterNames = New System.Windows.Forms.MenuItem()
        Me.MenuItemStartNewList = New System.Windows.Forms.MenuItem()
        Me.MenuItemAddToList = New System.Windows.Forms.MenuItem()
        Me.MenuItemTeams = New System.Windows.Forms.MenuItem()
        Me.MenuItemPick2ManLuck = New System.Windows.Forms.MenuItem()
        Me.MenuItemPick3ManLuck = New System.Windows.Forms.MenuItem()
        Me.MenuItemPick4ManLuck = New System.Windows.Forms.MenuItem()
        Me.MenuItemMatch2ManHiLo = New System.Windows.Forms.MenuItem()
        Me.MenuItemMatch4ManHiLo = New System.Windows.Forms.MenuItem()
        Me.MenuItemConvertToSingles = New System.Windows.Forms.MenuItem()
        Me.MenuItem2ManManual = New System.Windows.Forms.MenuItem()
        Me.MenuItemStartNew2Man = New System.Windows.Forms.MenuItem()
        Me.MenuItemAddto2Man = New System.Windows.Forms.MenuItem()
        Me.MenuItem3ManManual = New System.Windows.Forms.MenuItem()
        Me.MenuItemStartNew3Man = New System.Windows.Forms.MenuItem()
        Me.MenuItemAddTo3Man = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItemStartNew4Man = New System.Windows.Forms.MenuItem()
        Me.MenuItemAddTo4Man = New System.Windows.Forms.MenuItem()
        Me.MenuItemTournament = New System.Windows.Forms.MenuItem()
        Me.MenuItemFixedSeed = New System.Windows.Forms.MenuItem()
        Me.MenuItemRandomSeed = New System.Windows.Forms.MenuItem()
        Me.MenuItemBoardsAvailable = New System.Windows.Forms.MenuItem()
        Me.MenuItemComments = New System.Windows.Forms.MenuItem()
        Me.MenuItemAddNewComment = New System.Windows.Forms.MenuItem()
        Me.MenuItemChangeComment = New System.Windows.Forms.MenuItem()
        Me.MenuItemDeleteComment = New System.Windows.Forms.MenuItem()
        Me.MenuItemInsertComment = New System.Windows.Forms.MenuItem()
        Me.MenuMainNameList = New System.Windows.Forms.MenuItem()
        Me.MenuItemMoney = New System.Windows.Forms.MenuItem()
        Me.CalculateWinningsADOStyle = New System.Windows.Forms.MenuItem()
        Me.CalculateWinningsLocalStyle = New System.Windows.Forms.MenuItem()
        Me.MenuItemEntryFee = New System.Windows.Forms.MenuItem()
        Me.MenuItemAddToPot = New System.Windows.Forms.MenuItem()
        Me.MenuItemMystery = New System.Windows.Forms.MenuItem()
        Me.MenuItemPickMystery = New System.Windows.Forms.MenuItem()
        Me.MenuItemViewMystery = New System.Windows.Forms.MenuItem()
        Me.MenuItemRemainingPlayers = New System.Windows.Forms.MenuItem()
        Me.MenuItemView = New System.Windows.Forms.MenuItem()
        Me.MenuItemViewAlphabetical = New System.Windows.Forms.MenuItem()
        Me.MenuItemViewHiLoList = New System.Windows.Forms.MenuItem()
        Me.MenuItemCurrentFile = New System.Windows.Forms.MenuItem()
        Me.MenuItemHowMany = New System.Windows.Forms.MenuItem()
        Me.MenuItemTournamentLength = New System.Windows.Forms.MenuItem()
        Me.MenuItemViewExistingTeams = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItemExitProgram = New System.Windows.Forms.MenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.LabelRound1 = New System.Windows.Forms.Label()
        Me.LabelRound2 = New System.Windows.Forms.Label()
        Me.LabelRound3 = New System.Windows.Forms.Label()
        Me.LabelRound4 = New System.Windows.Forms.Label()
        Me.LabelRound5 = New System.Windows.Forms.Label()
        Me.LabelPlayerQuantity = New System.Windows.Forms.Label()
        Me.LabelPlayers = New System.Windows.Forms.Label()
        Me.Label2ManQuantity = New System.Windows.Forms.Label()
        Me.Label2ManTeams = New System.Windows.Forms.Label()
        Me.Label4ManQuantity = New System.Windows.Forms.Label()
        Me.Label4ManTeams = New System.Windows.Forms.Label()
        Me.LabelView1 = New System.Windows.Forms.Label()
        Me.LabelView2 = New System.Windows.Forms.Label()
        Me.LabelView3 = New System.Windows.Forms.Label()
        Me.LabelView4 = New System.Windows.Forms.Label()
        Me.LabelViewFinal = New System.Windows.Forms.Label()
        Me.LabelArrow1 = New System.Windows.Forms.Label()
        Me.LabelArrow2 = New System.Windows.Forms.Label()
        Me.LabelArrow3 = New System.Windows.Forms.Label()
        Me.LabelArrow4 = New System.Windows.Forms.Label()
        Me.LabelArrowFinals = New System.Windows.Forms.Label()
        Me.LabelTeamStyle = New System.Windows.Forms.Label()
        Me.ListBoxComments = New System.Windows.Forms.ListBox()
        Me.LabelSeedingStyle = New System.Windows.Forms.Label()
        Me.LabelEstimated = New System.Windows.Forms.Label()
        Me.LabelEstimatedTime = New System.Windows.Forms.Label()
        Me.LabelBoardColumn = New System.Windows.Forms.Label()
        Me.LabelMatch1 = New System.Windows.Forms.Label()
        Me.LabelMatch2 = New System.Windows.Forms.Label()
        Me.LabelMatch3 = New System.Windows.Forms.Label()
        Me.LabelMatch4 = New System.Windows.Forms.Label()
        Me.LabelMatch5 = New System.Windows.Forms.Label()
        Me.LabelMatch6 = New System.Windows.Forms.Label()
        Me.LabelMatch7 = New System.Windows.Forms.Label()
        Me.LabelMatch8 = New System.Windows.Forms.Label()
        Me.LabelMatch9 = New System.Windows.Forms.Label()
        Me.LabelMatch10 = New System.Windows.Forms.Label()
        Me.LabelMatch11 = New System.Windows.Forms.Label()
        Me.LabelMatch12 = New System.Windows.Forms.Label()
        Me.LabelMatch13 = New System.Windows.Forms.Label()
        Me.LabelMatch14 = New System.Windows.Forms.Label()
        Me.LabelMatch15 = New System.Windows.Forms.Label()
        Me.LabelBoard1 = New System.Windows.Forms.Label()
        Me.LabelBoard2 = New System.Windows.Forms.Label()
        Me.LabelBoard3 = New System.Windows.Forms.Label()
        Me.LabelBoard4 = New System.Windows.Forms.Label()
        Me.LabelBoard5 = New System.Windows.Forms.Label()
        Me.LabelBoard6 = New System.Windows.Forms.Label()
        Me.LabelBoard7 = New System.Windows.Forms.Label()
        Me.LabelBoard8 = New System.Windows.Forms.Label()
        Me.LabelBoard9 = New System.Windows.Forms.Label()
        Me.LabelBoard10 = New System.Windows.Forms.Label()
        Me.LabelBoard11 = New System.Windows.Forms.Label()
        Me.LabelBoard12 = New System.Windows.Forms.Label()
        Me.LabelBoard13 = New System.Windows.Forms.Label()
        Me.LabelBoard14 = New System.Windows.Forms.Label()
        Me.LabelBoard15 = New System.Windows.Forms.Label()
        Me.LabelTime1 = New System.Windows.Forms.Label()
        Me.LabelTime2 = New System.Windows.Forms.Label()
        Me.LabelTime3 = New System.Windows.Forms.Label()
        Me.LabelTime4 = New System.Windows.Forms.Label()
        Me.LabelTime5 = New System.Windows.Forms.Label()
        Me.LabelTime6 = New System.Windows.Forms.Label()
        Me.LabelTime7 = New System.Windows.Forms.Label()
        Me.LabelTime8 = New System.Windows.Forms.Label()
        Me.LabelTime12 = New System.Windows.Forms.Label()
        Me.LabelTime11 = New System.Windows.Forms.Label()
        Me.LabelTime10 = New System.Windows.Forms.Label()
        Me.LabelTime9 = New System.Windows.Forms.Label()
        Me.LabelTime13 = New System.Windows.Forms.Label()
        Me.LabelTime14 = New System.Windows.Forms.Label()
        Me.LabelTime15 = New System.Windows.Forms.Label()
        Me.LabelDate = New System.Windows.Forms.Label()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.LabelWinner1 = New System.Windows.Forms.Label()
        Me.LabelWinner2 = New System.Windows.Forms.Label()
        Me.LabelWinner3 = New System.Windows.Forms.Label()
        Me.LabelWinner4 = New System.Windows.Forms.Label()
        Me.LabelWinner5 = New System.Windows.Forms.Label()
        Me.LabelFinish1 = New System.Windows.Forms.Label()
        Me.LabelFinish2 = New System.Windows.Forms.Label()
        Me.LabelFinish3 = New System.Windows.Forms.Label()
        Me.LabelFinish4 = New System.Windows.Forms.Label()
        Me.LabelFinish5 = New System.Windows.Forms.Label()
        Me.LabelFinish6 = New System.Windows.Forms.Label()
        Me.LabelFinish7 = New System.Windows.Forms.Label()
        Me.LabelFinish8 = New System.Windows.Forms.Label()
        Me.LabelFinish11 = New System.Windows.Forms.Label()
        Me.LabelFinish12 = New System.Windows.Forms.Label()
        Me.LabelFinish10 = New System.Windows.Forms.Label()
        Me.LabelFinish9 = New System.Windows.Forms.Label()
        Me.LabelFinish13 = New System.Windows.Forms.Label()
        Me.LabelFinish14 = New System.Windows.Forms.Label()
        Me.LabelFinish15 = New System.Windows.Forms.Label()
        Me.ButtonCheckMatch = New System.Windows.Forms.Button()
        Me.LabelEliminationStyle = New System.Windows.Forms.Label()
        Me.LabelElimView = New System.Windows.Forms.Label()
        Me.ButtonWinLose = New System.Windows.Forms.Button()
        Me.LabelArrowGrandFinals = New System.Windows.Forms.Label()
        Me.LabelViewGrandFinals = New System.Windows.Forms.Label()
        Me.LabelGame9 = New System.Windows.Forms.Label()
        Me.LabelGame1 = New System.Windows.Forms.Label()
        Me.LabelGame2 = New System.Windows.Forms.Label()
        Me.LabelGame3 = New System.Windows.Forms.Label()
        Me.LabelGame4 = New System.Windows.Forms.Label()
        Me.LabelGame5 = New System.Windows.Forms.Label()
        Me.LabelGame6 = New System.Windows.Forms.Label()
        Me.LabelGame7 = New System.Windows.Forms.Label()
        Me.LabelGame8 = New System.Windows.Forms.Label()
        Me.LabelGame12 = New System.Windows.Forms.Label()
        Me.LabelGame11 = New System.Windows.Forms.Label()
        Me.LabelGame10 = New System.Windows.Forms.Label()
        Me.LabelGame13 = New System.Windows.Forms.Label()
        Me.LabelGame14 = New System.Windows.Forms.Label()
        Me.LabelGame15 = New System.Windows.Forms.Label()
        Me.Label3ManTeams = New System.Windows.Forms.Label()
        Me.Label3ManQuantity = New System.Windows.Forms.Label()
        Me.LabelWinningSideWinner = New System.Windows.Forms.Label()
        Me.LabelLosingSideWinner = New System.Windows.Forms.Label()
        Me.LabelWinner = New System.Windows.Forms.Label()
        Me.LabelNextSave = New System.Windows.Forms.Label()
        Me.LabelLastSave = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.LabelTournamentName = New System.Windows.Forms.Label()
        Me.LabelPayDownTo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemFile, Me.MenuItemEdit, Me.MenuItemEnterNames, Me.MenuItemTeams, Me.MenuItemTournament, Me.MenuItemBoardsAvailable, Me.MenuItemComments, Me.MenuMainNameList, Me.MenuItemMoney, Me.MenuItemMystery, Me.MenuItemRemainingPlayers, Me.MenuItemView, Me.MenuItemViewExistingTeams, Me.MenuItem1, Me.MenuItemExitProgram})
        '
        'MenuItemFile
        '
        Me.MenuItemFile.Index = 0
        Me.MenuItemFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemLoadExisting, Me.MenuItemSave, Me.MenuItemPrint, Me.MenuItemEstimate, Me.MenuCloseProgram})
        Me.MenuItemFile.Text = "File"
        '
        'MenuItemLoadExisting
        '
        Me.MenuItemLoadExisting.Index = 0
        Me.MenuItemLoadExisting.Text = "Load Existing Tournament"
        '
        'MenuItemSave
        '
        Me.MenuItemSave.Index = 1
        Me.MenuItemSave.Text = "Save Existing Tournament"
        '
        'MenuItemPrint
        '
        Me.MenuItemPrint.Index = 2
        Me.MenuItemPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemPrintWinningSide, Me.MenuItemPrintLosingSide, Me.MenuItemPrintAlphabeticalList, Me.MenuItemPrintHiLo, Me.MenuItemTeamList})
        Me.MenuItemPrint.Text = "Print Tournament/Players"
        '
        'MenuItemPrintWinningSide
        '
        Me.MenuItemPrintWinningSide.Index = 0
        Me.MenuItemPrintWinningSide.Text = "Print Winning Side of Tournament"
        '
        'MenuItemPrintLosingSide
        '
        Me.MenuItemPrintLosingSide.Index = 1
        Me.MenuItemPrintLosingSide.Text = "Print Losing Side of Tournament"
        '
        'MenuItemPrintAlphabeticalList
        '
        Me.MenuItemPrintAlphabeticalList.Index = 2
        Me.MenuItemPrintAlphabeticalList.Text = "Print Alphabetical List of Players"
        '
        'MenuItemPrintHiLo
        '
        Me.MenuItemPrintHiLo.Index = 3
        Me.MenuItemPrintHiLo.Text = "Print Hi/Lo List of Players"
        '
        'MenuItemTeamList
        '
        Me.MenuItemTeamList.Index = 4
        Me.MenuItemTeamList.Text = "Print List of Teams"
        '
        'MenuItemEstimate
        '
        Me.MenuItemEstimate.Index = 3
        Me.MenuItemEstimate.Text = "Estimate length of Tournament"
        '
        'MenuCloseProgram
        '
        Me.MenuCloseProgram.Index = 4
        Me.MenuCloseProgram.Text = "Exit Program"
        '
        'MenuItemEdit
        '
        Me.MenuItemEdit.Index = 1
        Me.MenuItemEdit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemChange2ManName, Me.MenuItemChange01Average, Me.MenuItemChangeGameMatchFormat, Me.MenuItemQtyOfDartboards, Me.MenuItemNonPaying, Me.MenuItemDeleteTournament, Me.MenuDeleteTeam, Me.MenuItemDelete, Me.MenuItemChangeStyle, Me.MenuItemChangeTheDate, Me.MenuItemChangeTournamentName})
        Me.MenuItemEdit.Text = "Edit"
        '
        'MenuItemChange2ManName
        '
        Me.MenuItemChange2ManName.Index = 0
        Me.MenuItemChange2ManName.Text = "Change Player Name within an Existing Team"
        '
        'MenuItemChange01Average
        '
        Me.MenuItemChange01Average.Index = 1
        Me.MenuItemChange01Average.Text = "Change a Player's 01 Average"
        '
        'MenuItemChangeGameMatchFormat
        '
        Me.MenuItemChangeGameMatchFormat.Index = 2
        Me.MenuItemChangeGameMatchFormat.Text = "Change Game Format and Match Format"
        '
        'MenuItemQtyOfDartboards
        '
        Me.MenuItemQtyOfDartboards.Index = 3
        Me.MenuItemQtyOfDartboards.Text = "Change the Quantity of Dartboards set up"
        '
        'MenuItemNonPaying
        '
        Me.MenuItemNonPaying.Index = 4
        Me.MenuItemNonPaying.Text = "Change to a Non-Paying Tournament"
        '
        'MenuItemDeleteTournament
        '
        Me.MenuItemDeleteTournament.Index = 5
        Me.MenuItemDeleteTournament.Text = "Close this Tournament"
        '
        'MenuDeleteTeam
        '
        Me.MenuDeleteTeam.Index = 6
        Me.MenuDeleteTeam.Text = "Delete an Existing Team"
        '
        'MenuItemDelete
        '
        Me.MenuItemDelete.Index = 7
        Me.MenuItemDelete.Text = "Delete Name from Alphabetical Players List"
        '
        'MenuItemChangeStyle
        '
        Me.MenuItemChangeStyle.Index = 8
        Me.MenuItemChangeStyle.Text = "Toggle Elimination Style (Single or Double)"
        '
        'MenuItemChangeTheDate
        '
        Me.MenuItemChangeTheDate.Index = 9
        Me.MenuItemChangeTheDate.Text = "Tournament Date"
        '
        'MenuItemChangeTournamentName
        '
        Me.MenuItemChangeTournamentName.Index = 10
        Me.MenuItemChangeTournamentName.Text = "Tournament Name"
        '
        'MenuItemEnterNames
        '
        Me.MenuItemEnterNames.Index = 2
        Me.MenuItemEnterNames.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemStartNewList, Me.MenuItemAddToList})
        Me.MenuItemEnterNames.Text = "1-Enter Single Names"
        '
        'MenuItemStartNewList
        '
        Me.MenuItemStartNewList.Index = 0
        Me.MenuItemStartNewList.Text = "Start New Players Name List"
        '
        'MenuItemAddToList
        '
        Me.MenuItemAddToList.Index = 1
        Me.MenuItemAddToList.Text = "Add to Existing Players Name List"
        '
        'MenuItemTeams
        '
        Me.MenuItemTeams.Index = 3
        Me.MenuItemTeams.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemPick2ManLuck, Me.MenuItemPick3ManLuck, Me.MenuItemPick4ManLuck, Me.MenuItemMatch2ManHiLo, Me.MenuItemMatch4ManHiLo, Me.MenuItemConvertToSingles, Me.MenuItem2ManManual, Me.MenuItem3ManManual, Me.MenuItem2})
        Me.MenuItemTeams.Text = "2-Build Teams"
        '
        'MenuItemPick2ManLuck
        '
        Me.MenuItemPick2ManLuck.Index = 0
        Me.MenuItemPick2ManLuck.Text = "Pick 2/Man Luck of the Draw Teams"
        '
        'MenuItemPick3ManLuck
        '
        Me.MenuItemPick3ManLuck.Index = 1
        Me.MenuItemPick3ManLuck.Text = "Pick 3/Man Luck of the Draw Teams"
        '
        'MenuItemPick4ManLuck
        '
        Me.MenuItemPick4ManLuck.Index = 2
        Me.MenuItemPick4ManLuck.Text = "Pick 4/Man Luck of the Draw Teams"
        '
        'MenuItemMatch2ManHiLo
        '
        Me.MenuItemMatch2ManHiLo.Index = 3
        Me.MenuItemMatch2ManHiLo.Text = "Match 2/Man Hi/Lo Teams"
        '
        'MenuItemMatch4ManHiLo
        '
        Me.MenuItemMatch4ManHiLo.Index = 4
        Me.MenuItemMatch4ManHiLo.Text = "Match 4/Man Hi/Lo Teams"
        '
        'MenuItemConvertToSingles
        '
        Me.MenuItemConvertToSingles.Index = 5
        Me.MenuItemConvertToSingles.Text = "Set up as Singles Tournament"
        '
        'MenuItem2ManManual
        '
        Me.MenuItem2ManManual.Index = 6
        Me.MenuItem2ManManual.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemStartNew2Man, Me.MenuItemAddto2Man})
        Me.MenuItem2ManManual.Text = "Assemble 2/Man Teams Manually"
        '
        'MenuItemStartNew2Man
        '
        Me.MenuItemStartNew2Man.Index = 0
        Me.MenuItemStartNew2Man.Text = "Start a New 2/Man Team List"
        '
        'MenuItemAddto2Man
        '
        Me.MenuItemAddto2Man.Index = 1
        Me.MenuItemAddto2Man.Text = "Add to Existing 2/Man List"
        '
        'MenuItem3ManManual
        '
        Me.MenuItem3ManManual.Index = 7
        Me.MenuItem3ManManual.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemStartNew3Man, Me.MenuItemAddTo3Man})
        Me.MenuItem3ManManual.Text = "Assemble 3/Man Teams Manually"
        '
        'MenuItemStartNew3Man
        '
        Me.MenuItemStartNew3Man.Index = 0
        Me.MenuItemStartNew3Man.Text = "Start a New 3/Man Team List"
        '
        'MenuItemAddTo3Man
        '
        Me.MenuItemAddTo3Man.Index = 1
        Me.MenuItemAddTo3Man.Text = "Add to Existing 3/Man List"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 8
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemStartNew4Man, Me.MenuItemAddTo4Man})
        Me.MenuItem2.Text = "Assemble 4/Man Teams Manually"
        '
        'MenuItemStartNew4Man
        '
        Me.MenuItemStartNew4Man.Index = 0
        Me.MenuItemStartNew4Man.Text = "Start a new 4/Man Team List"
        '
        'MenuItemAddTo4Man
        '
        Me.MenuItemAddTo4Man.Index = 1
        Me.MenuItemAddTo4Man.Text = "Add to Existing 4/Man List"
        '
        'MenuItemTournament
        '
        Me.MenuItemTournament.Index = 4
        Me.MenuItemTournament.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemFixedSeed, Me.MenuItemRandomSeed})
        Me.MenuItemTournament.Text = "3-Seed Tournament"
        '
        'MenuItemFixedSeed
        '
        Me.MenuItemFixedSeed.Index = 0
        Me.MenuItemFixedSeed.Text = "Fixed Seeding"
        '
        'MenuItemRandomSeed
        '
        Me.MenuItemRandomSeed.Index = 1
        Me.MenuItemRandomSeed.Text = "Random Seeding"
        '
        'MenuItemBoardsAvailable
        '
        Me.MenuItemBoardsAvailable.Index = 5
        Me.MenuItemBoardsAvailable.Text = "Free Boards"
        '
        'MenuItemComments
        '
        Me.MenuItemComments.Index = 6
        Me.MenuItemComments.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemAddNewComment, Me.MenuItemChangeComment, Me.MenuItemDeleteComment, Me.MenuItemInsertComment})
        Me.MenuItemComments.Text = "Comments"
        '
        'MenuItemAddNewComment
        '
        Me.MenuItemAddNewComment.Index = 0
        Me.MenuItemAddNewComment.Text = "Add New Comment"
        '
        'MenuItemChangeComment
        '
        Me.MenuItemChangeComment.Index = 1
        Me.MenuItemChangeComment.Text = "Change Existing Comment"
        '
        'MenuItemDeleteComment
        '
        Me.MenuItemDeleteComment.Index = 2
        Me.MenuItemDeleteComment.Text = "Delete a Comment"
        '
        'MenuItemInsertComment
        '
        Me.MenuItemInsertComment.Index = 3
        Me.MenuItemInsertComment.Text = "Insert a Comment"
        '
        'MenuMainNameList
        '
        Me.MenuMainNameList.Index = 7
        Me.MenuMainNameList.Text = "Main Name List"
        '
        'MenuItemMoney
        '
        Me.MenuItemMoney.Index = 8
        Me.MenuItemMoney.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CalculateWinningsADOStyle, Me.CalculateWinningsLocalStyle, Me.MenuItemEntryFee, Me.MenuItemAddToPot})
        Me.MenuItemMoney.Text = "Money"
        '
        'CalculateWinningsADOStyle
        '
        Me.CalculateWinningsADOStyle.Index = 0
        Me.CalculateWinningsADOStyle.Text = "Calculate Winnings ADO Style Tournament"
        '
        'CalculateWinningsLocalStyle
        '
        Me.CalculateWinningsLocalStyle.Index = 1
        Me.CalculateWinningsLocalStyle.Text = "Calculate Winnings Local Style Tournament"
        '
        'MenuItemEntryFee
        '
        Me.MenuItemEntryFee.Index = 2
        Me.MenuItemEntryFee.Text = "Entry Fee"
        '
        'MenuItemAddToPot
        '
        Me.MenuItemAddToPot.Index = 3
        Me.MenuItemAddToPot.Text = "Add Additional $ to Pot"
        '
        'MenuItemMystery
        '
        Me.MenuItemMystery.Index = 9
        Me.MenuItemMystery.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemPickMystery, Me.MenuItemViewMystery})
        Me.MenuItemMystery.Text = "Mystery Out"
        '
        'MenuItemPickMystery
        '
        Me.MenuItemPickMystery.Index = 0
        Me.MenuItemPickMystery.Text = "Pick Mystery Out"
        '
        'MenuItemViewMystery
        '
        Me.MenuItemViewMystery.Index = 1
        Me.MenuItemViewMystery.Text = "View Mystery Out"
        '
        'MenuItemRemainingPlayers
        '
        Me.MenuItemRemainingPlayers.Index = 10
        Me.MenuItemRemainingPlayers.Text = "Remaining Players"
        '
        'MenuItemView
        '
        Me.MenuItemView.Index = 11
        Me.MenuItemView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemViewAlphabetical, Me.MenuItemViewHiLoList, Me.MenuItemCurrentFile, Me.MenuItemHowMany, Me.MenuItemTournamentLength})
        Me.MenuItemView.Text = "View Misc."
        '
        'MenuItemViewAlphabetical
        '
        Me.MenuItemViewAlphabetical.Index = 0
        Me.MenuItemViewAlphabetical.Text = "View Alphabetical Players List"
        '
        'MenuItemViewHiLoList
        '
        Me.MenuItemViewHiLoList.Index = 1
        Me.MenuItemViewHiLoList.Text = "View Hi/Lo Players List"
        '
        'MenuItemCurrentFile
        '
        Me.MenuItemCurrentFile.Index = 2
        Me.MenuItemCurrentFile.Text = "Current Tournament File Loaded"
        '
        'MenuItemHowMany
        '
        Me.MenuItemHowMany.Index = 3
        Me.MenuItemHowMany.Text = "How many players can play?"
        '
        'MenuItemTournamentLength
        '
        Me.MenuItemTournamentLength.Index = 4
        Me.MenuItemTournamentLength.Text = "How long it will take to play"
        '
        'MenuItemViewExistingTeams
        '
        Me.MenuItemViewExistingTeams.Index = 12
        Me.MenuItemViewExistingTeams.Text = "View Teams"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 13
        Me.MenuItem1.Text = "Help"
        '
        'MenuItemExitProgram
        '
        Me.MenuItemExitProgram.Index = 14
        Me.MenuItemExitProgram.Text = "Exit"
        '
        'ListBox1
        '
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.Location = New System.Drawing.Point(640, 176)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox1.Size = New System.Drawing.Size(368, 498)
        Me.ListBox1.TabIndex = 101
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(72, 112)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(112, 20)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = "TextBox1"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(72, 144)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(112, 20)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.Text = "TextBox2"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Yellow
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(72, 176)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(112, 20)
        Me.TextBox3.TabIndex = 6
        Me.TextBox3.Text = "TextBox3"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Yellow
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(72, 208)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(112, 20)
        Me.TextBox4.TabIndex = 7
        Me.TextBox4.Text = "TextBox4"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(72, 240)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(112, 20)
        Me.TextBox5.TabIndex = 8
        Me.TextBox5.Text = "TextBox5"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(72, 272)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(112, 20)
        Me.TextBox6.TabIndex = 9
        Me.TextBox6.Text = "TextBox6"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Yellow
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(72, 304)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(112, 20)
        Me.TextBox7.TabIndex = 10
        Me.TextBox7.Text = "TextBox7"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.Yellow
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(72, 336)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(112, 20)
        Me.TextBox8.TabIndex = 11
        Me.TextBox8.Text = "TextBox8"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(72, 368)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(112, 20)
        Me.TextBox9.TabIndex = 12
        Me.TextBox9.Text = "TextBox9"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(72, 400)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(112, 20)
        Me.TextBox10.TabIndex = 13
        Me.TextBox10.Text = "TextBox10"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.Yellow
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(72, 432)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(112, 20)
        Me.TextBox11.TabIndex = 14
        Me.TextBox11.Text = "TextBox11"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.Yellow
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(72, 464)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(112, 20)
        Me.TextBox12.TabIndex = 15
        Me.TextBox12.Text = "TextBox12"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.White
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(72, 496)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(112, 20)
        Me.TextBox13.TabIndex = 16
        Me.TextBox13.Text = "TextBox13"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(72, 528)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(112, 20)
        Me.TextBox14.TabIndex = 17
        Me.TextBox14.Text = "TextBox14"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.Yellow
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(72, 560)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(112, 20)
        Me.TextBox15.TabIndex = 18
        Me.TextBox15.Text = "TextBox15"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.Yellow
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(72, 592)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(112, 20)
        Me.TextBox16.TabIndex = 19
        Me.TextBox16.Text = "TextBox16"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(192, 128)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(112, 20)
        Me.TextBox17.TabIndex = 20
        Me.TextBox17.Text = "TextBox17"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(192, 192)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(112, 20)
        Me.TextBox18.TabIndex = 21
        Me.TextBox18.Text = "TextBox18"
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.LightSalmon
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(192, 256)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(112, 20)
        Me.TextBox19.TabIndex = 22
        Me.TextBox19.Text = "TextBox19"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.LightSalmon
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(192, 320)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(112, 20)
        Me.TextBox20.TabIndex = 23
        Me.TextBox20.Text = "TextBox20"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(192, 384)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(112, 20)
        Me.TextBox21.TabIndex = 24
        Me.TextBox21.Text = "TextBox21"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(192, 448)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(112, 20)
        Me.TextBox22.TabIndex = 25
        Me.TextBox22.Text = "TextBox22"
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.LightSalmon
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(192, 512)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(112, 20)
        Me.TextBox23.TabIndex = 26
        Me.TextBox23.Text = "TextBox23"
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.LightSalmon
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(192, 576)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(112, 20)
        Me.TextBox24.TabIndex = 27
        Me.TextBox24.Text = "TextBox24"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.Yellow
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(312, 160)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(112, 20)
        Me.TextBox25.TabIndex = 28
        Me.TextBox25.Text = "TextBox25"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.Yellow
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(312, 288)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(112, 20)
        Me.TextBox26.TabIndex = 29
        Me.TextBox26.Text = "TextBox26"
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(312, 416)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(112, 20)
        Me.TextBox27.TabIndex = 30
        Me.TextBox27.Text = "TextBox27"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(312, 544)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(112, 20)
        Me.TextBox28.TabIndex = 31
        Me.TextBox28.Text = "TextBox28"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.HotPink
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(416, 224)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(112, 20)
        Me.TextBox29.TabIndex = 32
        Me.TextBox29.Text = "TextBox29"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.HotPink
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(416, 480)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(112, 20)
        Me.TextBox30.TabIndex = 33
        Me.TextBox30.Text = "TextBox30"
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(520, 352)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(112, 20)
        Me.TextBox31.TabIndex = 34
        Me.TextBox31.Text = "TextBox31"
        '
        'LabelRound1
        '
        Me.LabelRound1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRound1.Location = New System.Drawing.Point(96, 80)
        Me.LabelRound1.Name = "LabelRound1"
        Me.LabelRound1.Size = New System.Drawing.Size(64, 16)
        Me.LabelRound1.TabIndex = 35
        Me.LabelRound1.Text = "Round 1"
        Me.LabelRound1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRound2
        '
        Me.LabelRound2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRound2.Location = New System.Drawing.Point(216, 80)
        Me.LabelRound2.Name = "LabelRound2"
        Me.LabelRound2.Size = New System.Drawing.Size(64, 16)
        Me.LabelRound2.TabIndex = 36
        Me.LabelRound2.Text = "Round 2"
        Me.LabelRound2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRound3
        '
        Me.LabelRound3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRound3.Location = New System.Drawing.Point(336, 80)
        Me.LabelRound3.Name = "LabelRound3"
        Me.LabelRound3.Size = New System.Drawing.Size(56, 16)
        Me.LabelRound3.TabIndex = 37
        Me.LabelRound3.Text = "Round 3"
        Me.LabelRound3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRound4
        '
        Me.LabelRound4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRound4.Location = New System.Drawing.Point(448, 80)
        Me.LabelRound4.Name = "LabelRound4"
        Me.LabelRound4.Size = New System.Drawing.Size(48, 16)
        Me.LabelRound4.TabIndex = 38
        Me.LabelRound4.Text = "Round 4"
        Me.LabelRound4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRound5
        '
        Me.LabelRound5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRound5.Location = New System.Drawing.Point(544, 80)
        Me.LabelRound5.Name = "LabelRound5"
        Me.LabelRound5.Size = New System.Drawing.Size(64, 16)
        Me.LabelRound5.TabIndex = 39
        Me.LabelRound5.Text = "Round 5"
        Me.LabelRound5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPlayerQuantity
        '
        Me.LabelPlayerQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPlayerQuantity.ForeColor = System.Drawing.Color.Navy
        Me.LabelPlayerQuantity.Location = New System.Drawing.Point(8, 56)
        Me.LabelPlayerQuantity.Name = "LabelPlayerQuantity"
        Me.LabelPlayerQuantity.Size = New System.Drawing.Size(40, 16)
        Me.LabelPlayerQuantity.TabIndex = 43
        Me.LabelPlayerQuantity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPlayers
        '
        Me.LabelPlayers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPlayers.Location = New System.Drawing.Point(48, 56)
        Me.LabelPlayers.Name = "LabelPlayers"
        Me.LabelPlayers.Size = New System.Drawing.Size(48, 16)
        Me.LabelPlayers.TabIndex = 44
        Me.LabelPlayers.Text = "Players"
        Me.LabelPlayers.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2ManQuantity
        '
        Me.Label2ManQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2ManQuantity.ForeColor = System.Drawing.Color.Navy
        Me.Label2ManQuantity.Location = New System.Drawing.Point(96, 56)
        Me.Label2ManQuantity.Name = "Label2ManQuantity"
        Me.Label2ManQuantity.Size = New System.Drawing.Size(40, 16)
        Me.Label2ManQuantity.TabIndex = 45
        Me.Label2ManQuantity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2ManTeams
        '
        Me.Label2ManTeams.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2ManTeams.Location = New System.Drawing.Point(136, 56)
        Me.Label2ManTeams.Name = "Label2ManTeams"
        Me.Label2ManTeams.Size = New System.Drawing.Size(80, 16)
        Me.Label2ManTeams.TabIndex = 46
        Me.Label2ManTeams.Text = "2/Man Teams"
        Me.Label2ManTeams.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4ManQuantity
        '
        Me.Label4ManQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4ManQuantity.ForeColor = System.Drawing.Color.Navy
        Me.Label4ManQuantity.Location = New System.Drawing.Point(336, 56)
        Me.Label4ManQuantity.Name = "Label4ManQuantity"
        Me.Label4ManQuantity.Size = New System.Drawing.Size(40, 16)
        Me.Label4ManQuantity.TabIndex = 47
        Me.Label4ManQuantity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4ManTeams
        '
        Me.Label4ManTeams.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4ManTeams.Location = New System.Drawing.Point(376, 56)
        Me.Label4ManTeams.Name = "Label4ManTeams"
        Me.Label4ManTeams.Size = New System.Drawing.Size(80, 16)
        Me.Label4ManTeams.TabIndex = 48
        Me.Label4ManTeams.Text = "4/Man Teams"
        Me.Label4ManTeams.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelView1
        '
        Me.LabelView1.BackColor = System.Drawing.Color.White
        Me.LabelView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelView1.Location = New System.Drawing.Point(112, 616)
        Me.LabelView1.Name = "LabelView1"
        Me.LabelView1.Size = New System.Drawing.Size(96, 16)
        Me.LabelView1.TabIndex = 49
        Me.LabelView1.Text = "View Top Quarter"
        Me.LabelView1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelView2
        '
        Me.LabelView2.BackColor = System.Drawing.Color.White
        Me.LabelView2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelView2.Location = New System.Drawing.Point(112, 640)
        Me.LabelView2.Name = "LabelView2"
        Me.LabelView2.Size = New System.Drawing.Size(96, 16)
        Me.LabelView2.TabIndex = 50
        Me.LabelView2.Text = "View 2nd Quarter"
        Me.LabelView2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelView3
        '
        Me.LabelView3.BackColor = System.Drawing.Color.White
        Me.LabelView3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelView3.Location = New System.Drawing.Point(248, 616)
        Me.LabelView3.Name = "LabelView3"
        Me.LabelView3.Size = New System.Drawing.Size(96, 16)
        Me.LabelView3.TabIndex = 51
        Me.LabelView3.Text = "View 3rd Quarter"
        Me.LabelView3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelView4
        '
        Me.LabelView4.BackColor = System.Drawing.Color.White
        Me.LabelView4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelView4.Location = New System.Drawing.Point(248, 640)
        Me.LabelView4.Name = "LabelView4"
        Me.LabelView4.Size = New System.Drawing.Size(96, 16)
        Me.LabelView4.TabIndex = 52
        Me.LabelView4.Text = "View 4th Quarter"
        Me.LabelView4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelViewFinal
        '
        Me.LabelViewFinal.BackColor = System.Drawing.Color.White
        Me.LabelViewFinal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelViewFinal.Location = New System.Drawing.Point(384, 616)
        Me.LabelViewFinal.Name = "LabelViewFinal"
        Me.LabelViewFinal.Size = New System.Drawing.Size(128, 16)
        Me.LabelViewFinal.TabIndex = 53
        Me.LabelViewFinal.Text = "View Single Elim Finals"
        Me.LabelViewFinal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelArrow1
        '
        Me.LabelArrow1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArrow1.Location = New System.Drawing.Point(80, 616)
        Me.LabelArrow1.Name = "LabelArrow1"
        Me.LabelArrow1.Size = New System.Drawing.Size(24, 16)
        Me.LabelArrow1.TabIndex = 54
        Me.LabelArrow1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelArrow2
        '
        Me.LabelArrow2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArrow2.Location = New System.Drawing.Point(80, 640)
        Me.LabelArrow2.Name = "LabelArrow2"
        Me.LabelArrow2.Size = New System.Drawing.Size(24, 16)
        Me.LabelArrow2.TabIndex = 55
        Me.LabelArrow2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelArrow3
        '
        Me.LabelArrow3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArrow3.Location = New System.Drawing.Point(216, 616)
        Me.LabelArrow3.Name = "LabelArrow3"
        Me.LabelArrow3.Size = New System.Drawing.Size(24, 16)
        Me.LabelArrow3.TabIndex = 56
        Me.LabelArrow3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelArrow4
        '
        Me.LabelArrow4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArrow4.Location = New System.Drawing.Point(216, 640)
        Me.LabelArrow4.Name = "LabelArrow4"
        Me.LabelArrow4.Size = New System.Drawing.Size(24, 16)
        Me.LabelArrow4.TabIndex = 57
        Me.LabelArrow4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelArrowFinals
        '
        Me.LabelArrowFinals.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArrowFinals.Location = New System.Drawing.Point(352, 616)
        Me.LabelArrowFinals.Name = "LabelArrowFinals"
        Me.LabelArrowFinals.Size = New System.Drawing.Size(24, 16)
        Me.LabelArrowFinals.TabIndex = 58
        Me.LabelArrowFinals.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTeamStyle
        '
        Me.LabelTeamStyle.BackColor = System.Drawing.Color.White
        Me.LabelTeamStyle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTeamStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTeamStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTeamStyle.Location = New System.Drawing.Point(560, 56)
        Me.LabelTeamStyle.Name = "LabelTeamStyle"
        Me.LabelTeamStyle.Size = New System.Drawing.Size(216, 23)
        Me.LabelTeamStyle.TabIndex = 60
        Me.LabelTeamStyle.Text = "Team Style"
        Me.LabelTeamStyle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBoxComments
        '
        Me.ListBoxComments.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListBoxComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxComments.HorizontalScrollbar = True
        Me.ListBoxComments.Location = New System.Drawing.Point(640, 96)
        Me.ListBoxComments.Name = "ListBoxComments"
        Me.ListBoxComments.Size = New System.Drawing.Size(368, 69)
        Me.ListBoxComments.TabIndex = 100
        '
        'LabelSeedingStyle
        '
        Me.LabelSeedingStyle.BackColor = System.Drawing.Color.White
        Me.LabelSeedingStyle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSeedingStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSeedingStyle.ForeColor = System.Drawing.Color.Navy
        Me.LabelSeedingStyle.Location = New System.Drawing.Point(784, 56)
        Me.LabelSeedingStyle.Name = "LabelSeedingStyle"
        Me.LabelSeedingStyle.Size = New System.Drawing.Size(104, 23)
        Me.LabelSeedingStyle.TabIndex = 62
        Me.LabelSeedingStyle.Text = "Seeding Style"
        Me.LabelSeedingStyle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEstimated
        '
        Me.LabelEstimated.Location = New System.Drawing.Point(480, 520)
        Me.LabelEstimated.Name = "LabelEstimated"
        Me.LabelEstimated.Size = New System.Drawing.Size(144, 56)
        Me.LabelEstimated.TabIndex = 102
        Me.LabelEstimated.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEstimatedTime
        '
        Me.LabelEstimatedTime.Location = New System.Drawing.Point(480, 576)
        Me.LabelEstimatedTime.Name = "LabelEstimatedTime"
        Me.LabelEstimatedTime.Size = New System.Drawing.Size(144, 24)
        Me.LabelEstimatedTime.TabIndex = 103
        Me.LabelEstimatedTime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelBoardColumn
        '
        Me.LabelBoardColumn.Location = New System.Drawing.Point(8, 80)
        Me.LabelBoardColumn.Name = "LabelBoardColumn"
        Me.LabelBoardColumn.Size = New System.Drawing.Size(56, 32)
        Me.LabelBoardColumn.TabIndex = 104
        Me.LabelBoardColumn.Text = "Match Details"
        Me.LabelBoardColumn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelMatch1
        '
        Me.LabelMatch1.BackColor = System.Drawing.Color.White
        Me.LabelMatch1.Location = New System.Drawing.Point(32, 112)
        Me.LabelMatch1.Name = "LabelMatch1"
        Me.LabelMatch1.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch1.TabIndex = 105
        Me.LabelMatch1.Text = "Details"
        Me.LabelMatch1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch2
        '
        Me.LabelMatch2.BackColor = System.Drawing.Color.White
        Me.LabelMatch2.Location = New System.Drawing.Point(32, 176)
        Me.LabelMatch2.Name = "LabelMatch2"
        Me.LabelMatch2.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch2.TabIndex = 106
        Me.LabelMatch2.Text = "Details"
        Me.LabelMatch2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch3
        '
        Me.LabelMatch3.BackColor = System.Drawing.Color.White
        Me.LabelMatch3.Location = New System.Drawing.Point(32, 240)
        Me.LabelMatch3.Name = "LabelMatch3"
        Me.LabelMatch3.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch3.TabIndex = 107
        Me.LabelMatch3.Text = "Details"
        Me.LabelMatch3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch4
        '
        Me.LabelMatch4.BackColor = System.Drawing.Color.White
        Me.LabelMatch4.Location = New System.Drawing.Point(32, 304)
        Me.LabelMatch4.Name = "LabelMatch4"
        Me.LabelMatch4.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch4.TabIndex = 108
        Me.LabelMatch4.Text = "Details"
        Me.LabelMatch4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch5
        '
        Me.LabelMatch5.BackColor = System.Drawing.Color.White
        Me.LabelMatch5.Location = New System.Drawing.Point(32, 368)
        Me.LabelMatch5.Name = "LabelMatch5"
        Me.LabelMatch5.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch5.TabIndex = 109
        Me.LabelMatch5.Text = "Details"
        Me.LabelMatch5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch6
        '
        Me.LabelMatch6.BackColor = System.Drawing.Color.White
        Me.LabelMatch6.Location = New System.Drawing.Point(32, 432)
        Me.LabelMatch6.Name = "LabelMatch6"
        Me.LabelMatch6.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch6.TabIndex = 110
        Me.LabelMatch6.Text = "Details"
        Me.LabelMatch6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch7
        '
        Me.LabelMatch7.BackColor = System.Drawing.Color.White
        Me.LabelMatch7.Location = New System.Drawing.Point(32, 496)
        Me.LabelMatch7.Name = "LabelMatch7"
        Me.LabelMatch7.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch7.TabIndex = 111
        Me.LabelMatch7.Text = "Details"
        Me.LabelMatch7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch8
        '
        Me.LabelMatch8.BackColor = System.Drawing.Color.White
        Me.LabelMatch8.Location = New System.Drawing.Point(32, 560)
        Me.LabelMatch8.Name = "LabelMatch8"
        Me.LabelMatch8.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch8.TabIndex = 112
        Me.LabelMatch8.Text = "Details"
        Me.LabelMatch8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch9
        '
        Me.LabelMatch9.BackColor = System.Drawing.Color.White
        Me.LabelMatch9.Location = New System.Drawing.Point(216, 152)
        Me.LabelMatch9.Name = "LabelMatch9"
        Me.LabelMatch9.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch9.TabIndex = 113
        Me.LabelMatch9.Text = "Details"
        Me.LabelMatch9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch10
        '
        Me.LabelMatch10.BackColor = System.Drawing.Color.White
        Me.LabelMatch10.Location = New System.Drawing.Point(216, 280)
        Me.LabelMatch10.Name = "LabelMatch10"
        Me.LabelMatch10.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch10.TabIndex = 114
        Me.LabelMatch10.Text = "Details"
        Me.LabelMatch10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch11
        '
        Me.LabelMatch11.BackColor = System.Drawing.Color.White
        Me.LabelMatch11.Location = New System.Drawing.Point(216, 408)
        Me.LabelMatch11.Name = "LabelMatch11"
        Me.LabelMatch11.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch11.TabIndex = 115
        Me.LabelMatch11.Text = "Details"
        Me.LabelMatch11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch12
        '
        Me.LabelMatch12.BackColor = System.Drawing.Color.White
        Me.LabelMatch12.Location = New System.Drawing.Point(216, 536)
        Me.LabelMatch12.Name = "LabelMatch12"
        Me.LabelMatch12.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch12.TabIndex = 116
        Me.LabelMatch12.Text = "Details"
        Me.LabelMatch12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch13
        '
        Me.LabelMatch13.BackColor = System.Drawing.Color.White
        Me.LabelMatch13.Location = New System.Drawing.Point(352, 200)
        Me.LabelMatch13.Name = "LabelMatch13"
        Me.LabelMatch13.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch13.TabIndex = 117
        Me.LabelMatch13.Text = "Details"
        Me.LabelMatch13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch14
        '
        Me.LabelMatch14.BackColor = System.Drawing.Color.White
        Me.LabelMatch14.Location = New System.Drawing.Point(352, 448)
        Me.LabelMatch14.Name = "LabelMatch14"
        Me.LabelMatch14.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch14.TabIndex = 118
        Me.LabelMatch14.Text = "Details"
        Me.LabelMatch14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch15
        '
        Me.LabelMatch15.BackColor = System.Drawing.Color.White
        Me.LabelMatch15.Location = New System.Drawing.Point(456, 336)
        Me.LabelMatch15.Name = "LabelMatch15"
        Me.LabelMatch15.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch15.TabIndex = 119
        Me.LabelMatch15.Text = "Details"
        Me.LabelMatch15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard1
        '
        Me.LabelBoard1.Location = New System.Drawing.Point(8, 128)
        Me.LabelBoard1.Name = "LabelBoard1"
        Me.LabelBoard1.Size = New System.Drawing.Size(56, 16)
        Me.LabelBoard1.TabIndex = 120
        Me.LabelBoard1.Text = "Bd"
        Me.LabelBoard1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard2
        '
        Me.LabelBoard2.Location = New System.Drawing.Point(8, 192)
        Me.LabelBoard2.Name = "LabelBoard2"
        Me.LabelBoard2.Size = New System.Drawing.Size(56, 16)
        Me.LabelBoard2.TabIndex = 121
        Me.LabelBoard2.Text = "Bd"
        Me.LabelBoard2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard3
        '
        Me.LabelBoard3.Location = New System.Drawing.Point(8, 256)
        Me.LabelBoard3.Name = "LabelBoard3"
        Me.LabelBoard3.Size = New System.Drawing.Size(56, 16)
        Me.LabelBoard3.TabIndex = 122
        Me.LabelBoard3.Text = "Bd"
        Me.LabelBoard3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard4
        '
        Me.LabelBoard4.Location = New System.Drawing.Point(8, 320)
        Me.LabelBoard4.Name = "LabelBoard4"
        Me.LabelBoard4.Size = New System.Drawing.Size(56, 16)
        Me.LabelBoard4.TabIndex = 123
        Me.LabelBoard4.Text = "Bd"
        Me.LabelBoard4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard5
        '
        Me.LabelBoard5.Location = New System.Drawing.Point(8, 384)
        Me.LabelBoard5.Name = "LabelBoard5"
        Me.LabelBoard5.Size = New System.Drawing.Size(56, 16)
        Me.LabelBoard5.TabIndex = 124
        Me.LabelBoard5.Text = "Bd"
        Me.LabelBoard5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard6
        '
        Me.LabelBoard6.Location = New System.Drawing.Point(8, 448)
        Me.LabelBoard6.Name = "LabelBoard6"
        Me.LabelBoard6.Size = New System.Drawing.Size(56, 16)
        Me.LabelBoard6.TabIndex = 125
        Me.LabelBoard6.Text = "Bd"
        Me.LabelBoard6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard7
        '
        Me.LabelBoard7.Location = New System.Drawing.Point(8, 512)
        Me.LabelBoard7.Name = "LabelBoard7"
        Me.LabelBoard7.Size = New System.Drawing.Size(56, 16)
        Me.LabelBoard7.TabIndex = 126
        Me.LabelBoard7.Text = "Bd"
        Me.LabelBoard7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard8
        '
        Me.LabelBoard8.Location = New System.Drawing.Point(8, 576)
        Me.LabelBoard8.Name = "LabelBoard8"
        Me.LabelBoard8.Size = New System.Drawing.Size(56, 16)
        Me.LabelBoard8.TabIndex = 127
        Me.LabelBoard8.Text = "Bd"
        Me.LabelBoard8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard9
        '
        Me.LabelBoard9.Location = New System.Drawing.Point(208, 168)
        Me.LabelBoard9.Name = "LabelBoard9"
        Me.LabelBoard9.Size = New System.Drawing.Size(48, 16)
        Me.LabelBoard9.TabIndex = 128
        Me.LabelBoard9.Text = "Bd"
        Me.LabelBoard9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard10
        '
        Me.LabelBoard10.Location = New System.Drawing.Point(208, 296)
        Me.LabelBoard10.Name = "LabelBoard10"
        Me.LabelBoard10.Size = New System.Drawing.Size(48, 16)
        Me.LabelBoard10.TabIndex = 129
        Me.LabelBoard10.Text = "Bd"
        Me.LabelBoard10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard11
        '
        Me.LabelBoard11.Location = New System.Drawing.Point(208, 424)
        Me.LabelBoard11.Name = "LabelBoard11"
        Me.LabelBoard11.Size = New System.Drawing.Size(48, 16)
        Me.LabelBoard11.TabIndex = 130
        Me.LabelBoard11.Text = "Bd"
        Me.LabelBoard11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard12
        '
        Me.LabelBoard12.Location = New System.Drawing.Point(208, 552)
        Me.LabelBoard12.Name = "LabelBoard12"
        Me.LabelBoard12.Size = New System.Drawing.Size(48, 16)
        Me.LabelBoard12.TabIndex = 131
        Me.LabelBoard12.Text = "Bd"
        Me.LabelBoard12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard13
        '
        Me.LabelBoard13.Location = New System.Drawing.Point(344, 216)
        Me.LabelBoard13.Name = "LabelBoard13"
        Me.LabelBoard13.Size = New System.Drawing.Size(56, 16)
        Me.LabelBoard13.TabIndex = 132
        Me.LabelBoard13.Text = "Bd"
        Me.LabelBoard13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard14
        '
        Me.LabelBoard14.Location = New System.Drawing.Point(336, 464)
        Me.LabelBoard14.Name = "LabelBoard14"
        Me.LabelBoard14.Size = New System.Drawing.Size(64, 16)
        Me.LabelBoard14.TabIndex = 133
        Me.LabelBoard14.Text = "Bd"
        Me.LabelBoard14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard15
        '
        Me.LabelBoard15.Location = New System.Drawing.Point(448, 352)
        Me.LabelBoard15.Name = "LabelBoard15"
        Me.LabelBoard15.Size = New System.Drawing.Size(56, 16)
        Me.LabelBoard15.TabIndex = 134
        Me.LabelBoard15.Text = "Bd"
        Me.LabelBoard15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime1
        '
        Me.LabelTime1.Location = New System.Drawing.Point(0, 144)
        Me.LabelTime1.Name = "LabelTime1"
        Me.LabelTime1.Size = New System.Drawing.Size(72, 16)
        Me.LabelTime1.TabIndex = 135
        Me.LabelTime1.Text = "Time"
        Me.LabelTime1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime2
        '
        Me.LabelTime2.Location = New System.Drawing.Point(0, 208)
        Me.LabelTime2.Name = "LabelTime2"
        Me.LabelTime2.Size = New System.Drawing.Size(72, 16)
        Me.LabelTime2.TabIndex = 137
        Me.LabelTime2.Text = "Start"
        Me.LabelTime2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime3
        '
        Me.LabelTime3.Location = New System.Drawing.Point(0, 272)
        Me.LabelTime3.Name = "LabelTime3"
        Me.LabelTime3.Size = New System.Drawing.Size(72, 16)
        Me.LabelTime3.TabIndex = 138
        Me.LabelTime3.Text = "Start"
        Me.LabelTime3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime4
        '
        Me.LabelTime4.Location = New System.Drawing.Point(0, 336)
        Me.LabelTime4.Name = "LabelTime4"
        Me.LabelTime4.Size = New System.Drawing.Size(72, 16)
        Me.LabelTime4.TabIndex = 139
        Me.LabelTime4.Text = "Start"
        Me.LabelTime4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime5
        '
        Me.LabelTime5.Location = New System.Drawing.Point(0, 400)
        Me.LabelTime5.Name = "LabelTime5"
        Me.LabelTime5.Size = New System.Drawing.Size(72, 16)
        Me.LabelTime5.TabIndex = 140
        Me.LabelTime5.Text = "Start"
        Me.LabelTime5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime6
        '
        Me.LabelTime6.Location = New System.Drawing.Point(0, 464)
        Me.LabelTime6.Name = "LabelTime6"
        Me.LabelTime6.Size = New System.Drawing.Size(72, 16)
        Me.LabelTime6.TabIndex = 141
        Me.LabelTime6.Text = "Start"
        Me.LabelTime6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime7
        '
        Me.LabelTime7.Location = New System.Drawing.Point(0, 528)
        Me.LabelTime7.Name = "LabelTime7"
        Me.LabelTime7.Size = New System.Drawing.Size(72, 16)
        Me.LabelTime7.TabIndex = 142
        Me.LabelTime7.Text = "Start"
        Me.LabelTime7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime8
        '
        Me.LabelTime8.Location = New System.Drawing.Point(0, 592)
        Me.LabelTime8.Name = "LabelTime8"
        Me.LabelTime8.Size = New System.Drawing.Size(72, 16)
        Me.LabelTime8.TabIndex = 143
        Me.LabelTime8.Text = "Start"
        Me.LabelTime8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime12
        '
        Me.LabelTime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime12.Location = New System.Drawing.Point(256, 536)
        Me.LabelTime12.Name = "LabelTime12"
        Me.LabelTime12.Size = New System.Drawing.Size(56, 16)
        Me.LabelTime12.TabIndex = 144
        Me.LabelTime12.Text = "Start"
        Me.LabelTime12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime11
        '
        Me.LabelTime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime11.Location = New System.Drawing.Point(256, 408)
        Me.LabelTime11.Name = "LabelTime11"
        Me.LabelTime11.Size = New System.Drawing.Size(56, 16)
        Me.LabelTime11.TabIndex = 145
        Me.LabelTime11.Text = "Start"
        Me.LabelTime11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime10
        '
        Me.LabelTime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime10.Location = New System.Drawing.Point(256, 280)
        Me.LabelTime10.Name = "LabelTime10"
        Me.LabelTime10.Size = New System.Drawing.Size(56, 16)
        Me.LabelTime10.TabIndex = 146
        Me.LabelTime10.Text = "Start"
        Me.LabelTime10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime9
        '
        Me.LabelTime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime9.Location = New System.Drawing.Point(256, 152)
        Me.LabelTime9.Name = "LabelTime9"
        Me.LabelTime9.Size = New System.Drawing.Size(56, 16)
        Me.LabelTime9.TabIndex = 147
        Me.LabelTime9.Text = "Start"
        Me.LabelTime9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime13
        '
        Me.LabelTime13.Location = New System.Drawing.Point(336, 232)
        Me.LabelTime13.Name = "LabelTime13"
        Me.LabelTime13.Size = New System.Drawing.Size(72, 16)
        Me.LabelTime13.TabIndex = 148
        Me.LabelTime13.Text = "Start"
        Me.LabelTime13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime14
        '
        Me.LabelTime14.Location = New System.Drawing.Point(328, 480)
        Me.LabelTime14.Name = "LabelTime14"
        Me.LabelTime14.Size = New System.Drawing.Size(80, 16)
        Me.LabelTime14.TabIndex = 149
        Me.LabelTime14.Text = "Start"
        Me.LabelTime14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime15
        '
        Me.LabelTime15.Location = New System.Drawing.Point(432, 368)
        Me.LabelTime15.Name = "LabelTime15"
        Me.LabelTime15.Size = New System.Drawing.Size(88, 16)
        Me.LabelTime15.TabIndex = 150
        Me.LabelTime15.Text = "Start"
        Me.LabelTime15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDate
        '
        Me.LabelDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDate.Location = New System.Drawing.Point(912, 16)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(104, 23)
        Me.LabelDate.TabIndex = 151
        Me.LabelDate.Text = "Date"
        Me.LabelDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelWinner1
        '
        Me.LabelWinner1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWinner1.Location = New System.Drawing.Point(72, 96)
        Me.LabelWinner1.Name = "LabelWinner1"
        Me.LabelWinner1.Size = New System.Drawing.Size(112, 16)
        Me.LabelWinner1.TabIndex = 152
        Me.LabelWinner1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelWinner2
        '
        Me.LabelWinner2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWinner2.Location = New System.Drawing.Point(192, 96)
        Me.LabelWinner2.Name = "LabelWinner2"
        Me.LabelWinner2.Size = New System.Drawing.Size(112, 16)
        Me.LabelWinner2.TabIndex = 153
        Me.LabelWinner2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelWinner3
        '
        Me.LabelWinner3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWinner3.Location = New System.Drawing.Point(312, 96)
        Me.LabelWinner3.Name = "LabelWinner3"
        Me.LabelWinner3.Size = New System.Drawing.Size(112, 16)
        Me.LabelWinner3.TabIndex = 154
        Me.LabelWinner3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelWinner4
        '
        Me.LabelWinner4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWinner4.Location = New System.Drawing.Point(424, 96)
        Me.LabelWinner4.Name = "LabelWinner4"
        Me.LabelWinner4.Size = New System.Drawing.Size(104, 16)
        Me.LabelWinner4.TabIndex = 155
        Me.LabelWinner4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelWinner5
        '
        Me.LabelWinner5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWinner5.Location = New System.Drawing.Point(528, 96)
        Me.LabelWinner5.Name = "LabelWinner5"
        Me.LabelWinner5.Size = New System.Drawing.Size(104, 16)
        Me.LabelWinner5.TabIndex = 156
        Me.LabelWinner5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish1
        '
        Me.LabelFinish1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish1.Location = New System.Drawing.Point(8, 160)
        Me.LabelFinish1.Name = "LabelFinish1"
        Me.LabelFinish1.Size = New System.Drawing.Size(56, 16)
        Me.LabelFinish1.TabIndex = 157
        Me.LabelFinish1.Text = "Finish"
        Me.LabelFinish1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish2
        '
        Me.LabelFinish2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish2.Location = New System.Drawing.Point(8, 224)
        Me.LabelFinish2.Name = "LabelFinish2"
        Me.LabelFinish2.Size = New System.Drawing.Size(56, 16)
        Me.LabelFinish2.TabIndex = 158
        Me.LabelFinish2.Text = "Finish"
        Me.LabelFinish2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish3
        '
        Me.LabelFinish3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish3.Location = New System.Drawing.Point(8, 288)
        Me.LabelFinish3.Name = "LabelFinish3"
        Me.LabelFinish3.Size = New System.Drawing.Size(56, 16)
        Me.LabelFinish3.TabIndex = 159
        Me.LabelFinish3.Text = "Finish"
        Me.LabelFinish3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish4
        '
        Me.LabelFinish4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish4.Location = New System.Drawing.Point(8, 352)
        Me.LabelFinish4.Name = "LabelFinish4"
        Me.LabelFinish4.Size = New System.Drawing.Size(56, 16)
        Me.LabelFinish4.TabIndex = 160
        Me.LabelFinish4.Text = "Finish"
        Me.LabelFinish4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish5
        '
        Me.LabelFinish5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish5.Location = New System.Drawing.Point(8, 416)
        Me.LabelFinish5.Name = "LabelFinish5"
        Me.LabelFinish5.Size = New System.Drawing.Size(56, 16)
        Me.LabelFinish5.TabIndex = 161
        Me.LabelFinish5.Text = "Finish"
        Me.LabelFinish5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish6
        '
        Me.LabelFinish6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish6.Location = New System.Drawing.Point(8, 480)
        Me.LabelFinish6.Name = "LabelFinish6"
        Me.LabelFinish6.Size = New System.Drawing.Size(56, 16)
        Me.LabelFinish6.TabIndex = 162
        Me.LabelFinish6.Text = "Finish"
        Me.LabelFinish6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish7
        '
        Me.LabelFinish7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish7.Location = New System.Drawing.Point(8, 544)
        Me.LabelFinish7.Name = "LabelFinish7"
        Me.LabelFinish7.Size = New System.Drawing.Size(56, 16)
        Me.LabelFinish7.TabIndex = 163
        Me.LabelFinish7.Text = "Finish"
        Me.LabelFinish7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish8
        '
        Me.LabelFinish8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish8.Location = New System.Drawing.Point(8, 608)
        Me.LabelFinish8.Name = "LabelFinish8"
        Me.LabelFinish8.Size = New System.Drawing.Size(56, 16)
        Me.LabelFinish8.TabIndex = 164
        Me.LabelFinish8.Text = "Finish"
        Me.LabelFinish8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish11
        '
        Me.LabelFinish11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish11.Location = New System.Drawing.Point(256, 424)
        Me.LabelFinish11.Name = "LabelFinish11"
        Me.LabelFinish11.Size = New System.Drawing.Size(56, 16)
        Me.LabelFinish11.TabIndex = 165
        Me.LabelFinish11.Text = "Finish"
        Me.LabelFinish11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish12
        '
        Me.LabelFinish12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish12.Location = New System.Drawing.Point(256, 552)
        Me.LabelFinish12.Name = "LabelFinish12"
        Me.LabelFinish12.Size = New System.Drawing.Size(56, 16)
        Me.LabelFinish12.TabIndex = 166
        Me.LabelFinish12.Text = "Finish"
        Me.LabelFinish12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish10
        '
        Me.LabelFinish10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish10.Location = New System.Drawing.Point(256, 296)
        Me.LabelFinish10.Name = "LabelFinish10"
        Me.LabelFinish10.Size = New System.Drawing.Size(56, 16)
        Me.LabelFinish10.TabIndex = 167
        Me.LabelFinish10.Text = "Finish"
        Me.LabelFinish10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish9
        '
        Me.LabelFinish9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish9.Location = New System.Drawing.Point(256, 168)
        Me.LabelFinish9.Name = "LabelFinish9"
        Me.LabelFinish9.Size = New System.Drawing.Size(56, 16)
        Me.LabelFinish9.TabIndex = 168
        Me.LabelFinish9.Text = "Finish"
        Me.LabelFinish9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish13
        '
        Me.LabelFinish13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish13.Location = New System.Drawing.Point(336, 248)
        Me.LabelFinish13.Name = "LabelFinish13"
        Me.LabelFinish13.Size = New System.Drawing.Size(72, 16)
        Me.LabelFinish13.TabIndex = 169
        Me.LabelFinish13.Text = "Finish"
        Me.LabelFinish13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish14
        '
        Me.LabelFinish14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish14.Location = New System.Drawing.Point(328, 496)
        Me.LabelFinish14.Name = "LabelFinish14"
        Me.LabelFinish14.Size = New System.Drawing.Size(80, 16)
        Me.LabelFinish14.TabIndex = 170
        Me.LabelFinish14.Text = "Finish"
        Me.LabelFinish14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish15
        '
        Me.LabelFinish15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish15.Location = New System.Drawing.Point(432, 384)
        Me.LabelFinish15.Name = "LabelFinish15"
        Me.LabelFinish15.Size = New System.Drawing.Size(88, 16)
        Me.LabelFinish15.TabIndex = 171
        Me.LabelFinish15.Text = "Finish"
        Me.LabelFinish15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonCheckMatch
        '
        Me.ButtonCheckMatch.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonCheckMatch.Location = New System.Drawing.Point(16, 16)
        Me.ButtonCheckMatch.Name = "ButtonCheckMatch"
        Me.ButtonCheckMatch.Size = New System.Drawing.Size(96, 23)
        Me.ButtonCheckMatch.TabIndex = 172
        Me.ButtonCheckMatch.Text = "Check Matches"
        '
        'LabelEliminationStyle
        '
        Me.LabelEliminationStyle.BackColor = System.Drawing.Color.White
        Me.LabelEliminationStyle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelEliminationStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEliminationStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelEliminationStyle.Location = New System.Drawing.Point(896, 56)
        Me.LabelEliminationStyle.Name = "LabelEliminationStyle"
        Me.LabelEliminationStyle.Size = New System.Drawing.Size(112, 23)
        Me.LabelEliminationStyle.TabIndex = 173
        Me.LabelEliminationStyle.Text = "Elimination Style"
        Me.LabelEliminationStyle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelElimView
        '
        Me.LabelElimView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelElimView.Location = New System.Drawing.Point(80, 664)
        Me.LabelElimView.Name = "LabelElimView"
        Me.LabelElimView.Size = New System.Drawing.Size(552, 16)
        Me.LabelElimView.TabIndex = 174
        Me.LabelElimView.Text = "You're Viewing the Winning Side"
        Me.LabelElimView.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonWinLose
        '
        Me.ButtonWinLose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWinLose.Location = New System.Drawing.Point(528, 624)
        Me.ButtonWinLose.Name = "ButtonWinLose"
        Me.ButtonWinLose.Size = New System.Drawing.Size(104, 24)
        Me.ButtonWinLose.TabIndex = 175
        Me.ButtonWinLose.Text = "View Losing Side"
        '
        'LabelArrowGrandFinals
        '
        Me.LabelArrowGrandFinals.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArrowGrandFinals.Location = New System.Drawing.Point(352, 640)
        Me.LabelArrowGrandFinals.Name = "LabelArrowGrandFinals"
        Me.LabelArrowGrandFinals.Size = New System.Drawing.Size(24, 16)
        Me.LabelArrowGrandFinals.TabIndex = 177
        Me.LabelArrowGrandFinals.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelViewGrandFinals
        '
        Me.LabelViewGrandFinals.BackColor = System.Drawing.Color.White
        Me.LabelViewGrandFinals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelViewGrandFinals.Location = New System.Drawing.Point(384, 640)
        Me.LabelViewGrandFinals.Name = "LabelViewGrandFinals"
        Me.LabelViewGrandFinals.Size = New System.Drawing.Size(128, 16)
        Me.LabelViewGrandFinals.TabIndex = 176
        Me.LabelViewGrandFinals.Text = "View Double Elim Finals"
        Me.LabelViewGrandFinals.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelGame9
        '
        Me.LabelGame9.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame9.Location = New System.Drawing.Point(192, 152)
        Me.LabelGame9.Name = "LabelGame9"
        Me.LabelGame9.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame9.TabIndex = 178
        Me.LabelGame9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame1
        '
        Me.LabelGame1.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame1.Location = New System.Drawing.Point(8, 112)
        Me.LabelGame1.Name = "LabelGame1"
        Me.LabelGame1.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame1.TabIndex = 179
        Me.LabelGame1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame2
        '
        Me.LabelGame2.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame2.Location = New System.Drawing.Point(8, 176)
        Me.LabelGame2.Name = "LabelGame2"
        Me.LabelGame2.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame2.TabIndex = 180
        Me.LabelGame2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame3
        '
        Me.LabelGame3.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame3.Location = New System.Drawing.Point(8, 240)
        Me.LabelGame3.Name = "LabelGame3"
        Me.LabelGame3.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame3.TabIndex = 181
        Me.LabelGame3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame4
        '
        Me.LabelGame4.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame4.Location = New System.Drawing.Point(8, 304)
        Me.LabelGame4.Name = "LabelGame4"
        Me.LabelGame4.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame4.TabIndex = 182
        Me.LabelGame4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame5
        '
        Me.LabelGame5.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame5.Location = New System.Drawing.Point(8, 368)
        Me.LabelGame5.Name = "LabelGame5"
        Me.LabelGame5.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame5.TabIndex = 183
        Me.LabelGame5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame6
        '
        Me.LabelGame6.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame6.Location = New System.Drawing.Point(8, 432)
        Me.LabelGame6.Name = "LabelGame6"
        Me.LabelGame6.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame6.TabIndex = 184
        Me.LabelGame6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame7
        '
        Me.LabelGame7.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame7.Location = New System.Drawing.Point(8, 496)
        Me.LabelGame7.Name = "LabelGame7"
        Me.LabelGame7.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame7.TabIndex = 185
        Me.LabelGame7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame8
        '
        Me.LabelGame8.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame8.Location = New System.Drawing.Point(8, 560)
        Me.LabelGame8.Name = "LabelGame8"
        Me.LabelGame8.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame8.TabIndex = 186
        Me.LabelGame8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame12
        '
        Me.LabelGame12.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame12.Location = New System.Drawing.Point(192, 536)
        Me.LabelGame12.Name = "LabelGame12"
        Me.LabelGame12.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame12.TabIndex = 187
        Me.LabelGame12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame11
        '
        Me.LabelGame11.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame11.Location = New System.Drawing.Point(192, 408)
        Me.LabelGame11.Name = "LabelGame11"
        Me.LabelGame11.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame11.TabIndex = 188
        Me.LabelGame11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame10
        '
        Me.LabelGame10.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame10.Location = New System.Drawing.Point(192, 280)
        Me.LabelGame10.Name = "LabelGame10"
        Me.LabelGame10.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame10.TabIndex = 189
        Me.LabelGame10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame13
        '
        Me.LabelGame13.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame13.Location = New System.Drawing.Point(328, 200)
        Me.LabelGame13.Name = "LabelGame13"
        Me.LabelGame13.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame13.TabIndex = 190
        Me.LabelGame13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame14
        '
        Me.LabelGame14.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame14.Location = New System.Drawing.Point(328, 448)
        Me.LabelGame14.Name = "LabelGame14"
        Me.LabelGame14.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame14.TabIndex = 191
        Me.LabelGame14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame15
        '
        Me.LabelGame15.BackColor = System.Drawing.Color.Yellow
        Me.LabelGame15.Location = New System.Drawing.Point(432, 336)
        Me.LabelGame15.Name = "LabelGame15"
        Me.LabelGame15.Size = New System.Drawing.Size(24, 16)
        Me.LabelGame15.TabIndex = 192
        Me.LabelGame15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3ManTeams
        '
        Me.Label3ManTeams.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3ManTeams.Location = New System.Drawing.Point(256, 56)
        Me.Label3ManTeams.Name = "Label3ManTeams"
        Me.Label3ManTeams.Size = New System.Drawing.Size(80, 16)
        Me.Label3ManTeams.TabIndex = 194
        Me.Label3ManTeams.Text = "3/Man Teams"
        Me.Label3ManTeams.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3ManQuantity
        '
        Me.Label3ManQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3ManQuantity.ForeColor = System.Drawing.Color.Navy
        Me.Label3ManQuantity.Location = New System.Drawing.Point(216, 56)
        Me.Label3ManQuantity.Name = "Label3ManQuantity"
        Me.Label3ManQuantity.Size = New System.Drawing.Size(40, 16)
        Me.Label3ManQuantity.TabIndex = 193
        Me.Label3ManQuantity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelWinningSideWinner
        '
        Me.LabelWinningSideWinner.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWinningSideWinner.Location = New System.Drawing.Point(408, 200)
        Me.LabelWinningSideWinner.Name = "LabelWinningSideWinner"
        Me.LabelWinningSideWinner.Size = New System.Drawing.Size(128, 16)
        Me.LabelWinningSideWinner.TabIndex = 195
        Me.LabelWinningSideWinner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLosingSideWinner
        '
        Me.LabelLosingSideWinner.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLosingSideWinner.Location = New System.Drawing.Point(416, 456)
        Me.LabelLosingSideWinner.Name = "LabelLosingSideWinner"
        Me.LabelLosingSideWinner.Size = New System.Drawing.Size(112, 16)
        Me.LabelLosingSideWinner.TabIndex = 196
        Me.LabelLosingSideWinner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelWinner
        '
        Me.LabelWinner.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWinner.Location = New System.Drawing.Point(520, 328)
        Me.LabelWinner.Name = "LabelWinner"
        Me.LabelWinner.Size = New System.Drawing.Size(112, 16)
        Me.LabelWinner.TabIndex = 197
        Me.LabelWinner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNextSave
        '
        Me.LabelNextSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNextSave.Location = New System.Drawing.Point(8, 656)
        Me.LabelNextSave.Name = "LabelNextSave"
        Me.LabelNextSave.Size = New System.Drawing.Size(64, 24)
        Me.LabelNextSave.TabIndex = 198
        Me.LabelNextSave.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelLastSave
        '
        Me.LabelLastSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLastSave.Location = New System.Drawing.Point(8, 632)
        Me.LabelLastSave.Name = "LabelLastSave"
        Me.LabelLastSave.Size = New System.Drawing.Size(64, 23)
        Me.LabelLastSave.TabIndex = 199
        Me.LabelLastSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LabelTournamentName
        '
        Me.LabelTournamentName.BackColor = System.Drawing.Color.White
        Me.LabelTournamentName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTournamentName.Font = New System.Drawing.Font("Lucida Casual", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTournamentName.ForeColor = System.Drawing.Color.Red
        Me.LabelTournamentName.Location = New System.Drawing.Point(120, 8)
        Me.LabelTournamentName.Name = "LabelTournamentName"
        Me.LabelTournamentName.Size = New System.Drawing.Size(784, 40)
        Me.LabelTournamentName.TabIndex = 200
        Me.LabelTournamentName.Text = "Tournament Name"
        Me.LabelTournamentName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPayDownTo
        '
        Me.LabelPayDownTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPayDownTo.Location = New System.Drawing.Point(464, 56)
        Me.LabelPayDownTo.Name = "LabelPayDownTo"
        Me.LabelPayDownTo.Size = New System.Drawing.Size(88, 24)
        Me.LabelPayDownTo.TabIndex = 201
        Me.LabelPayDownTo.Text = "Pay down to"
        Me.LabelPayDownTo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1024, 687)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelPayDownTo)
        Me.Controls.Add(Me.LabelTournamentName)
        Me.Controls.Add(Me.LabelLastSave)
        Me.Controls.Add(Me.LabelNextSave)
        Me.Controls.Add(Me.LabelWinner)
        Me.Controls.Add(Me.LabelLosingSideWinner)
        Me.Controls.Add(Me.LabelWinningSideWinner)
        Me.Controls.Add(Me.Label3ManTeams)
        Me.Controls.Add(Me.Label3ManQuantity)
        Me.Controls.Add(Me.LabelGame15)
        Me.Controls.Add(Me.LabelGame14)
        Me.Controls.Add(Me.LabelGame13)
        Me.Controls.Add(Me.LabelGame10)
        Me.Controls.Add(Me.LabelGame11)
        Me.Controls.Add(Me.LabelGame12)
        Me.Controls.Add(Me.LabelGame8)
        Me.Controls.Add(Me.LabelGame7)
        Me.Controls.Add(Me.LabelGame6)
        Me.Controls.Add(Me.LabelGame5)
        Me.Controls.Add(Me.LabelGame4)
        Me.Controls.Add(Me.LabelGame3)
        Me.Controls.Add(Me.LabelGame2)
        Me.Controls.Add(Me.LabelGame1)
        Me.Controls.Add(Me.LabelGame9)
        Me.Controls.Add(Me.LabelArrowGrandFinals)
        Me.Controls.Add(Me.LabelViewGrandFinals)
        Me.Controls.Add(Me.ButtonWinLose)
        Me.Controls.Add(Me.LabelElimView)
        Me.Controls.Add(Me.LabelEliminationStyle)
        Me.Controls.Add(Me.ButtonCheckMatch)
        Me.Controls.Add(Me.LabelFinish15)
        Me.Controls.Add(Me.LabelFinish14)
        Me.Controls.Add(Me.LabelFinish13)
        Me.Controls.Add(Me.LabelFinish9)
        Me.Controls.Add(Me.LabelFinish10)
        Me.Controls.Add(Me.LabelFinish12)
        Me.Controls.Add(Me.LabelFinish11)
        Me.Controls.Add(Me.LabelFinish8)
        Me.Controls.Add(Me.LabelFinish7)
        Me.Controls.Add(Me.LabelFinish6)
        Me.Controls.Add(Me.LabelFinish5)
        Me.Controls.Add(Me.LabelFinish4)
        Me.Controls.Add(Me.LabelFinish3)
        Me.Controls.Add(Me.LabelFinish2)
        Me.Controls.Add(Me.LabelFinish1)
        Me.Controls.Add(Me.LabelWinner5)
        Me.Controls.Add(Me.LabelWinner4)
        Me.Controls.Add(Me.LabelWinner3)
        Me.Controls.Add(Me.LabelWinner2)
        Me.Controls.Add(Me.LabelWinner1)
        Me.Controls.Add(Me.LabelDate)
        Me.Controls.Add(Me.LabelTime15)
        Me.Controls.Add(Me.LabelTime14)
        Me.Controls.Add(Me.LabelTime13)
        Me.Controls.Add(Me.LabelTime9)
        Me.Controls.Add(Me.LabelTime10)
        Me.Controls.Add(Me.LabelTime11)
        Me.Controls.Add(Me.LabelTime12)
        Me.Controls.Add(Me.LabelTime8)
        Me.Controls.Add(Me.LabelTime7)
        Me.Controls.Add(Me.LabelTime6)
        Me.Controls.Add(Me.LabelTime5)
        Me.Controls.Add(Me.LabelTime4)
        Me.Controls.Add(Me.LabelTime3)
        Me.Controls.Add(Me.LabelTime2)
        Me.Controls.Add(Me.LabelTime1)
        Me.Controls.Add(Me.LabelBoard15)
        Me.Controls.Add(Me.LabelBoard14)
        Me.Controls.Add(Me.LabelBoard13)
        Me.Controls.Add(Me.LabelBoard12)
        Me.Controls.Add(Me.LabelBoard11)
        Me.Controls.Add(Me.LabelBoard10)
        Me.Controls.Add(Me.LabelBoard9)
        Me.Controls.Add(Me.LabelBoard8)
        Me.Controls.Add(Me.LabelBoard7)
        Me.Controls.Add(Me.LabelBoard6)
        Me.Controls.Add(Me.LabelBoard5)
        Me.Controls.Add(Me.LabelBoard4)
        Me.Controls.Add(Me.LabelBoard3)
        Me.Controls.Add(Me.LabelBoard2)
        Me.Controls.Add(Me.LabelBoard1)
        Me.Controls.Add(Me.LabelMatch15)
        Me.Controls.Add(Me.LabelMatch14)
        Me.Controls.Add(Me.LabelMatch13)
        Me.Controls.Add(Me.LabelMatch12)
        Me.Controls.Add(Me.LabelMatch11)
        Me.Controls.Add(Me.LabelMatch10)
        Me.Controls.Add(Me.LabelMatch9)
        Me.Controls.Add(Me.LabelMatch8)
        Me.Controls.Add(Me.LabelMatch7)
        Me.Controls.Add(Me.LabelMatch6)
        Me.Controls.Add(Me.LabelMatch5)
        Me.Controls.Add(Me.LabelMatch4)
        Me.Controls.Add(Me.LabelMatch3)
        Me.Controls.Add(Me.LabelMatch2)
        Me.Controls.Add(Me.LabelMatch1)
        Me.Controls.Add(Me.LabelBoardColumn)
        Me.Controls.Add(Me.LabelEstimatedTime)
        Me.Controls.Add(Me.LabelEstimated)
        Me.Controls.Add(Me.LabelSeedingStyle)
        Me.Controls.Add(Me.ListBoxComments)
        Me.Controls.Add(Me.LabelTeamStyle)
        Me.Controls.Add(Me.LabelArrowFinals)
        Me.Controls.Add(Me.LabelArrow4)
        Me.Controls.Add(Me.LabelArrow3)
        Me.Controls.Add(Me.LabelArrow2)
        Me.Controls.Add(Me.LabelArrow1)
        Me.Controls.Add(Me.LabelViewFinal)
        Me.Controls.Add(Me.LabelView4)
        Me.Controls.Add(Me.LabelView3)
        Me.Controls.Add(Me.LabelView2)
        Me.Controls.Add(Me.LabelView1)
        Me.Controls.Add(Me.Label4ManTeams)
        Me.Controls.Add(Me.Label4ManQuantity)
        Me.Controls.Add(Me.Label2ManTeams)
        Me.Controls.Add(Me.Label2ManQuantity)
        Me.Controls.Add(Me.LabelPlayers)
        Me.Controls.Add(Me.LabelPlayerQuantity)
        Me.Controls.Add(Me.LabelRound5)
        Me.Controls.Add(Me.LabelRound4)
        Me.Controls.Add(Me.LabelRound3)
        Me.Controls.Add(Me.LabelRound2)
        Me.Controls.Add(Me.LabelRound1)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "Sam Carter's Dart Tournament Program"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
