Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlTypes
Imports System.Data.Sql
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disposing this container disposes every component that was added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    'Declarations for set variables
    Friend WithEvents LabelGame12 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets methods attach to these controls through Handles clauses. Assigning a
    ''' different control to one of these fields moves those handlers to the new object and detaches
    ''' them from the old one.
    ''' </summary>
    Friend WithEvents LabelGame8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each control field is Nothing until a control object is assigned to it, and reading a
    ''' property through it before then throws NullReferenceException. The order of these
    ''' declarations has no effect on layout or tab order, which come from each control's Location
    ''' and TabIndex.
    ''' </summary>
    Friend WithEvents LabelGame7 As System.Windows.Forms.Label
    Friend WithEvents LabelGame6 As System.Windows.Forms.Label
    Friend WithEvents LabelGame5 As System.Windows.Forms.Label
    Friend WithEvents LabelGame4 As System.Windows.Forms.Label
    Friend WithEvents LabelGame11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend makes these fields reachable from any code in the same assembly, not only from Form1,
    ''' so code elsewhere can change a menu item's Text, Enabled or Visible state directly.
    ''' </summary>
    Friend WithEvents MenuItemMatch4ManHiLo As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMatch2ManHiLo As System.Windows.Forms.MenuItem
    Friend WithEvents LabelGame10 As System.Windows.Forms.Label
    Friend WithEvents LabelGame3 As System.Windows.Forms.Label
    Friend WithEvents MenuItemPick4ManLuck As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPick2ManLuck As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTeams As System.Windows.Forms.MenuItem
    Friend WithEvents LabelGame13 As System.Windows.Forms.Label
    Friend WithEvents LabelGame2 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Label's UseMnemonic is True by default, so a single ampersand in its Text is drawn as an
    ''' underline under the next character rather than shown. A team or player name containing
    ''' "&amp;" loses that character unless it is doubled or UseMnemonic is set False.
    ''' </summary>
    Friend WithEvents LabelGame1 As System.Windows.Forms.Label
    Friend WithEvents LabelGame9 As System.Windows.Forms.Label
    Friend WithEvents MenuItemBoardsAvailable As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemHowMany As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCurrentFile As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTournamentLength As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemChangeStyle As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPrintLosingSide As System.Windows.Forms.MenuItem
    Friend WithEvents LabelArrowGrandFinals As System.Windows.Forms.Label
    Friend WithEvents LabelViewGrandFinals As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button raises Click for a mouse click and also for Space or Enter while it has focus, so a
    ''' Click handler runs the same way whether the button is used from the mouse or the keyboard.
    ''' </summary>
    Friend WithEvents ButtonWinLose As System.Windows.Forms.Button
    Friend WithEvents MenuItemViewHiLoList As System.Windows.Forms.MenuItem
    Friend WithEvents LabelElimView As System.Windows.Forms.Label
    Friend WithEvents MenuItemDelete As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAddToList As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Items holds Objects and shows each one's ToString text. SelectedIndex is -1 when nothing is
    ''' selected, so code that indexes Items with it must check first. If Sorted is True, an item's
    ''' index follows text order rather than the order it was added.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents MenuItemMoney As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemViewAlphabetical As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStartNewList As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEnterNames As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEntryFee As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemViewMystery As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPickMystery As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMystery As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemView As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEdit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemRemainingPlayers As System.Windows.Forms.MenuItem
    Friend WithEvents LabelPlayerQuantity As System.Windows.Forms.Label
    Friend WithEvents MenuItemFile As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDeleteTournament As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCloseProgram As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' TextBox1 through TextBox31 are 31 separate fields rather than an array, and they are
    ''' declared out of numeric order. Code that handles them in sequence has to name each one, and
    ''' the number in a name says nothing about where the box sits on the form.
    ''' </summary>
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents LabelPlayers As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label2ManQuantity As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelMatch14 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2ManTeams As System.Windows.Forms.Label
    Friend WithEvents LabelMatch13 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MenuMainNameList As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemLoadExisting As System.Windows.Forms.MenuItem
    Friend WithEvents LabelMatch12 As System.Windows.Forms.Label
    ''' <summary>
    ''' When either file dialog is closed without a choice, it returns DialogResult.Cancel and its
    ''' FileName keeps its earlier value.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' OpenFileDialog keeps CheckFileExists True unless it is changed, so the user can only confirm
    ''' a file that already exists. ShowDialog returns DialogResult.OK when a file is chosen, and
    ''' FileName then holds the full path.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' A MainMenu appears only once it is assigned to the form's Menu property, and a form shows
    ''' one at a time. Its MenuItems collection holds the top-level items, and each MenuItem holds
    ''' its own submenu items in turn.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents LabelMatch11 As System.Windows.Forms.Label
    Friend WithEvents MenuDeleteTeam As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemNonPaying As System.Windows.Forms.MenuItem
    Friend WithEvents LabelPayDownTo As System.Windows.Forms.Label
    Friend WithEvents LabelMatch10 As System.Windows.Forms.Label
    Friend WithEvents LabelTournamentName As System.Windows.Forms.Label
    Friend WithEvents MenuItemChangeTournamentName As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Visual Basic names are not case-sensitive, so this menu field and the String field
    ''' CalculateWinnings can coexist only because their spellings differ; a new member must differ
    ''' from existing ones by more than capitalization.
    ''' </summary>
    Friend WithEvents CalculateWinningsADOStyle As System.Windows.Forms.MenuItem
    Friend WithEvents LabelMatch9 As System.Windows.Forms.Label
    Friend WithEvents Label4ManQuantity As System.Windows.Forms.Label
    Friend WithEvents CalculateWinningsLocalStyle As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemExitProgram As System.Windows.Forms.MenuItem
    Friend WithEvents LabelMatch8 As System.Windows.Forms.Label
    Friend WithEvents MenuItemViewExistingTeams As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A HelpProvider adds F1 help to controls through SetHelpString, SetHelpKeyword or
    ''' SetHelpNavigator, and HelpNamespace names the help source. A control that has nothing set
    ''' for it gets no help from this component.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents MenuItemChange01Average As System.Windows.Forms.MenuItem
    Friend WithEvents LabelMatch7 As System.Windows.Forms.Label
    Friend WithEvents LabelLastSave As System.Windows.Forms.Label
    Friend WithEvents LabelNextSave As System.Windows.Forms.Label
    Friend WithEvents LabelWinner As System.Windows.Forms.Label
    Friend WithEvents LabelMatch6 As System.Windows.Forms.Label
    Friend WithEvents LabelLosingSideWinner As System.Windows.Forms.Label
    Friend WithEvents LabelWinningSideWinner As System.Windows.Forms.Label
    Friend WithEvents MenuItemEstimate As System.Windows.Forms.MenuItem
    Friend WithEvents LabelMatch5 As System.Windows.Forms.Label
    Friend WithEvents Label4ManTeams As System.Windows.Forms.Label
    Friend WithEvents MenuItemQtyOfDartboards As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemChangeGameMatchFormat As System.Windows.Forms.MenuItem
    Friend WithEvents LabelMatch4 As System.Windows.Forms.Label
    Friend WithEvents MenuItemInsertComment As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemDeleteComment As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemChangeComment As System.Windows.Forms.MenuItem
    Friend WithEvents LabelMatch3 As System.Windows.Forms.Label
    ''' <summary>
    ''' MenuItem has no automatic check-on-click, so the checkmark beside this item or
    ''' MenuItemRandomSeed changes only when code assigns Checked. RadioCheck draws the mark as a
    ''' dot, but keeping only one of the pair checked is still up to the code that sets Checked.
    ''' </summary>
    Friend WithEvents MenuItemFixedSeed As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAddNewComment As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemChangeTheDate As System.Windows.Forms.MenuItem
    Friend WithEvents LabelMatch2 As System.Windows.Forms.Label
    Friend WithEvents MenuItemAddTo3Man As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemRandomSeed As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStartNew3Man As System.Windows.Forms.MenuItem
    Friend WithEvents LabelMatch1 As System.Windows.Forms.Label
    Friend WithEvents MenuItem3ManManual As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPick3ManLuck As System.Windows.Forms.MenuItem
    Friend WithEvents LabelRound1 As System.Windows.Forms.Label
    Friend WithEvents LabelBoardColumn As System.Windows.Forms.Label
    Friend WithEvents Label3ManQuantity As System.Windows.Forms.Label
    Friend WithEvents Label3ManTeams As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents LabelEstimatedTime As System.Windows.Forms.Label
    Friend WithEvents LabelRound2 As System.Windows.Forms.Label
    Friend WithEvents LabelGame15 As System.Windows.Forms.Label
    Friend WithEvents LabelRound3 As System.Windows.Forms.Label
    Friend WithEvents LabelEstimated As System.Windows.Forms.Label
    Friend WithEvents LabelGame14 As System.Windows.Forms.Label
    Friend WithEvents LabelRound4 As System.Windows.Forms.Label
    Friend WithEvents LabelRound5 As System.Windows.Forms.Label
    Friend WithEvents MenuItemConvertToSingles As System.Windows.Forms.MenuItem
    Friend WithEvents LabelView1 As System.Windows.Forms.Label
    Friend WithEvents LabelView2 As System.Windows.Forms.Label
    Friend WithEvents LabelView3 As System.Windows.Forms.Label
    Friend WithEvents LabelSeedingStyle As System.Windows.Forms.Label
    Friend WithEvents LabelView4 As System.Windows.Forms.Label
    Friend WithEvents LabelViewFinal As System.Windows.Forms.Label
    Friend WithEvents LabelArrow1 As System.Windows.Forms.Label
    Friend WithEvents MenuItemComments As System.Windows.Forms.MenuItem
    Friend WithEvents LabelArrow2 As System.Windows.Forms.Label
    Friend WithEvents LabelArrow3 As System.Windows.Forms.Label
    Friend WithEvents LabelArrowFinals As System.Windows.Forms.Label
    ''' <summary>
    ''' Removing an item shifts every later item's index down by one, so a loop that removes items
    ''' while counting upward skips the item after each removal; counting downward avoids that.
    ''' Clearing Items resets SelectedIndex to -1.
    ''' </summary>
    Friend WithEvents ListBoxComments As System.Windows.Forms.ListBox
    Friend WithEvents LabelArrow4 As System.Windows.Forms.Label
    Friend WithEvents LabelTeamStyle As System.Windows.Forms.Label
    Friend WithEvents MenuItemTournament As System.Windows.Forms.MenuItem

    'Public/global declarations of set variables - double
    Public CurrentTime As Double

    'Public/global declarations of set variables - Integers
    Public time301 As Integer
    ''' <summary>
    ''' These hold whole numbers only. Dividing two Integers with / gives a Double, so 7 / 2 is 3.5,
    ''' while \ truncates, so 7 \ 2 is 3; the operator chosen decides whether the fraction survives.
    ''' </summary>
    Public time401 As Integer
    Public time501 As Integer
    Public time601 As Integer
    Public time701 As Integer
    Public time801 As Integer
    ''' <summary>
    ''' The As clause applies to both names, so timeCricketTo12 is an Integer too and starts at
    ''' zero.
    ''' </summary>
    Public timeCricket, timeCricketTo12 As Integer
    ''' <summary>
    ''' These fields keep their values between calls, unlike locals. A loop or counter that uses one
    ''' must set it before it starts, or it continues from whatever the last user left. Every
    ''' Integer here starts at zero.
    ''' </summary>
    Public bb As Integer
    Public bd As Integer
    Public be As Integer
    ''' <summary>
    ''' Integer holds -2,147,483,648 to 2,147,483,647. Going past either end throws
    ''' OverflowException unless integer overflow checks are turned off for the project.
    ''' </summary>
    Public BoardNumber As Integer
    Public BottomMargin As Integer
    Public CellNumber As Integer
    Public ChangePosition As Integer
    Public cm As Integer
    ''' <summary>
    ''' A local variable or parameter named count inside a method hides this field there, and
    ''' Me.count is then needed to reach the field. The same holds for every other field in this
    ''' list.
    ''' </summary>
    Public count As Integer
    Public en As Integer
    Public h As Integer
    Public hh As Integer
    Public hv As Integer
    Public j As Integer
    Public k As Integer
    Public kk As Integer
    Public l As Integer
    ''' <summary>
    ''' Converting a Single or Double to Integer, implicitly or with CInt, rounds to the nearest
    ''' whole number and sends a tie to the even neighbour. So 2.5 becomes 2 and 3.5 becomes 4, and
    ''' a fractional margin or line count does not survive the assignment.
    ''' </summary>
    Public LeftMargin As Integer
    Public LinesPerPage As Integer
    Public ma As Integer
    Public MoveToCell As Integer
    Public Name1Length As Integer
    Public Name2Length As Integer
    Public Name3Length As Integer
    Public Name4Length As Integer
    ''' <summary>
    ''' NameCount, TeamQty and TeamQtyRemaining are Public, so any code holding this form can change
    ''' them. Their declarations tie none of them to one another or to the length of any list.
    ''' </summary>
    Public NameCount As Integer
    Public OneMatch As Integer
    Public q As Integer
    Public QtyOfBds As Integer
    Public r1 As Integer
    Public r2 As Integer
    Public r3 As Integer
    Public r4 As Integer
    Public r5 As Integer
    Public r6 As Integer
    Public r7 As Integer
    Public re As Integer
    Public rp As Integer
    Public s1 As Integer
    Public s2 As Integer
    Public s3 As Integer
    Public s4 As Integer
    Public s5 As Integer
    Public s6 As Integer
    Public s9 As Integer
    Public TeamFollowingNumber As Integer
    Public TeamQty As Integer
    Public TeamQtyRemaining As Integer
    Public TopMargin As Integer
    ''' <summary>
    ''' t and ttlinc are both Integer.
    ''' </summary>
    Public t, ttlinc As Integer
    Public tr As Integer
    Public tt As Integer
    Public tw As Integer
    Public u As Integer
    Public vv As Integer
    Public xx As Integer
    Public View As Integer
    Public x As Integer
    Public y As Integer
    Public z As Integer

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''
#Region "User Defined Types"

    ''' <summary>
    ''' Private still covers every Partial declaration of Form1, because all parts form one class.
    ''' Code outside Form1 cannot reach this field.
    ''' </summary>
    Private NamesAddresses As NamesAddressesStructure

#End Region
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''

    'Public/global declarations of set variables - single
    Public p9 As Single
    ''' <summary>
    ''' Single keeps about seven significant digits, so large or repeated sums lose their low
    ''' digits.
    ''' </summary>
    Public s7 As Single
    ''' <summary>
    ''' These three are Single. Turning one into text with ToString or CStr follows the current
    ''' culture's decimal separator, so text written under one culture can be misread when parsed
    ''' under another.
    ''' </summary>
    Public Bx4Mn As Single
    Public Bx3Mn As Single
    Public Bx2Mn As Single

    'Public/global declarations of set variables - string
    Public Adrs As String
    ''' <summary>
    ''' String fields start as Nothing. Calling a member such as Length or Trim on one before it is
    ''' assigned throws NullReferenceException.
    ''' </summary>
    Public AdrsCont As String
    ''' <summary>
    ''' Text that holds a number must be converted before arithmetic. CDbl or CSng on text that is
    ''' not numeric throws InvalidCastException, while Double.TryParse returns False instead of
    ''' throwing.
    ''' </summary>
    Public Avg As String
    Public CalculateWinnings As String
    Public CellPhone As String
    Public CheckDetails As String
    Public City As String
    Public cStrg As String
    ''' <summary>
    ''' The = operator in Visual Basic treats a Nothing string as equal to an empty one, while
    ''' String.Equals and Is Nothing tell the two apart.
    ''' </summary>
    Public daStr As String
    Public dlString As String
    Public drStr As String
    Public dStr As String
    Public ElimView As String
    Public Email As String
    Public EnterAverages As String
    Public FiveEight As String
    Public fuStr As String
    Public GameFormat As String
    Public gameStr As String
    Public ggs As String
    Public grStr As String
    ''' <summary>
    ''' NameCountFileName, MainTournamentFile and strFileName hold only text. Passing one that is
    ''' still Nothing as a path to a StreamReader or StreamWriter constructor throws
    ''' ArgumentNullException, and passing an empty one throws ArgumentException.
    ''' </summary>
    Public NameCountFileName As String
    Public HiLo As String
    Public hhString As String
    Public hvString As String
    ''' <summary>
    ''' LastSave, NextSave, PayDownTo, TournamentName and SeedingStyle are separate from the labels
    ''' with matching names. Changing one of these fields does not change what the label shows until
    ''' code assigns that label's Text.
    ''' </summary>
    Public LastSave As String
    Public LosingSideCellNumber As String
    Public LosingSideView As String
    Public lStr As String
    Public luString As String
    Public MainTournamentFile As String
    Public maString As String
    Public MatchFormat As String
    Public mnStr As String
    Public MoveToLoseTeamName As String
    Public MysteryOut As String
    Public Name1 As String
    Public Name2 As String
    Public NameTest1 As String
    Public NewName As String
    Public newString As String
    Public NextSave As String
    Public NumberInList As String
    Public o1 As String
    Public plString As String
    Public PayDownTo As String
    Public PayTournament As String
    Public Ph As String
    Public PrintString As String
    Public prStr As String
    Public ReturnTo As String
    Public rpStr As String
    Public SeedingStyle As String
    Public ShowPayout As String
    Public srtString As String
    Public State As String
    Public strFileName As String
    Public t2String As String
    Public t3String As String
    Public t4String As String
    Public t5String As String
    Public t7String As String
    Public Team1 As String
    Public Team2 As String
    Public Team3 As String
    Public Team4 As String
    Public ThreeFour As String
    Public TimeCheck As String
    Public TimeToPlay As String
    ''' <summary>
    ''' TournamentDate is text, while theDate is a Date. Converting text with CDate or Date.Parse
    ''' uses the current culture, so the same text can give a different day and month order on
    ''' another machine, and text that is not a date throws.
    ''' </summary>
    Public TournamentDate As String
    Public TournamentName As String
    Public TournamentSet As String
    Public trnStr As String
    ''' <summary>
    ''' A String used as a flag can hold any text, so a test against one exact value misses other
    ''' spellings. Under the default Option Compare Binary, = is also case-sensitive.
    ''' </summary>
    Public UnsavedData As String
    Public vhString As String
    Public vvString As String
    Public WinLoseSide As String
    Public WorkPhone As String
    Public Zip As String

    'Public/global declarations of set variables - single
    Public ag As Single
    ''' <summary>
    ''' The fee is binary floating point, so an amount such as 0.1 is stored approximately. Totals
    ''' built by repeated additions can differ slightly from decimal arithmetic.
    ''' </summary>
    Public EntryFee As Single
    ''' <summary>
    ''' p9String is declared As String even though it sits among the Single fields. A number
    ''' assigned to it is stored as its text form, and reading it back as a number needs a
    ''' conversion.
    ''' </summary>
    Public p9String As String
    ''' <summary>
    ''' Two Single results reached by different arithmetic can differ in the last bit. Comparing
    ''' them with = can then give False where a small tolerance would treat them as equal.
    ''' </summary>
    Public Test1 As Single
    Public Test2 As Single
    ''' <summary>
    ''' Once a Single total grows large, small additions can vanish entirely. Near 16,777,216 a
    ''' Single cannot step by 1, so 16777216F + 1F is still 16777216F.
    ''' </summary>
    Public TotalIncrease As Single

    'Public/global declarations of set variables - arrays

    'Public/global declarations of set variables - others
    Private objStreamToPrint As StreamReader
    ''' <summary>
    ''' A Font holds a GDI+ resource until it is disposed.
    ''' </summary>
    Private objPrintFont As Font

    ''' <summary>
    ''' Date is a value type, so this field is never Nothing. Until it is assigned, it holds the
    ''' default Date value.
    ''' </summary>
    Private theDate As Date

End Class
