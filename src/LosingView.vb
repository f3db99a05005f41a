' Defines a Windows Forms window that holds a large set of labels, one button and many public
' fields for board, team, match and tournament state. The constructor is the only code here. It
' builds the base Form, calls InitializeComponent, and then allocates every public array at a
' fixed size. Scalar fields keep their language defaults, so any meaningful value in them must be
' assigned after construction. The arrays stay Nothing until New finishes, so any code that runs
' during InitializeComponent cannot use them.
Partial Public Class LosingView
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The controls are declared WithEvents so that handlers can attach to them with Handles
	''' clauses. Friend access makes each control reachable from any code in the same assembly.
	''' </summary>
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label34 As System.Windows.Forms.Label
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label35 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label36 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label37 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents Label38 As System.Windows.Forms.Label
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label39 As System.Windows.Forms.Label
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label40 As System.Windows.Forms.Label
	Friend WithEvents Label41 As System.Windows.Forms.Label
	Friend WithEvents Label42 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label43 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label44 As System.Windows.Forms.Label
	Friend WithEvents Label45 As System.Windows.Forms.Label
	Friend WithEvents Label46 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label47 As System.Windows.Forms.Label
	Friend WithEvents Label48 As System.Windows.Forms.Label
	Friend WithEvents Label49 As System.Windows.Forms.Label
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label50 As System.Windows.Forms.Label
	Friend WithEvents Label51 As System.Windows.Forms.Label
	Friend WithEvents Label52 As System.Windows.Forms.Label
	Friend WithEvents Label54 As System.Windows.Forms.Label
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents Label53 As System.Windows.Forms.Label
	Friend WithEvents Label56 As System.Windows.Forms.Label
	Friend WithEvents Label55 As System.Windows.Forms.Label
	Friend WithEvents Label57 As System.Windows.Forms.Label
	Friend WithEvents Label58 As System.Windows.Forms.Label
	Friend WithEvents Label60 As System.Windows.Forms.Label
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Label59 As System.Windows.Forms.Label
	Friend WithEvents Label61 As System.Windows.Forms.Label
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label62 As System.Windows.Forms.Label
	Friend WithEvents Label63 As System.Windows.Forms.Label
	Friend WithEvents Label64 As System.Windows.Forms.Label
	Friend WithEvents Label65 As System.Windows.Forms.Label
	Friend WithEvents LabelFinish24 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents LabelTime24 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents LabelBoard24 As System.Windows.Forms.Label
	Friend WithEvents LabelView1 As System.Windows.Forms.Label
	Friend WithEvents LabelView2 As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents LabelArrow1 As System.Windows.Forms.Label
	Friend WithEvents LabelMatch24 As System.Windows.Forms.Label
	Friend WithEvents LabelArrow2 As System.Windows.Forms.Label
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents LabelFinish25 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents LabelTime25 As System.Windows.Forms.Label
	''' <summary>
	''' Button1 is the only Button field. Being WithEvents, its Click can be bound by a Handles
	''' clause like any of the labels.
	''' </summary>
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents LabelBoard25 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label

	''' <summary>
	''' Each array field is Nothing until the ReDim in New runs. Because the fields are Public, any
	''' code holding the form can read them or replace them, including with arrays of different
	''' lengths, so the sizes set in New are not guaranteed later.
	''' </summary>
	Public aStr As String()
	Public Board As String()
	Public BottomWins As String()
	''' <summary>
	''' The String scalars start as Nothing rather than as text, and nothing here assigns them.
	''' </summary>
	Public CheckDetails As String
	Public EndTime As String()
	Public FiveEight As String
	Public GameFormat As String
	Public LosingSideView As String
	Public maString As String
	Public MatchFormat As String
	Public MoveToLose As String()
	Public PayDownTo As String
	Public ReturnTo As String
	Public ShowPayout As String
	Public StartCheck As String()
	Public Started As String()
	Public StartTime As String()
	Public t6String As String()
	Public Team1 As String
	Public Team2 As String
	Public Team3 As String
	Public Team4 As String
	Public ThreeFour As String
	Public TopWins As String()
	Public TournamentDate As String
	Public TournamentName As String
	Public UnsavedData As String
	Public WinLoseSide As String
	''' <summary>
	''' The Integer fields start at 0 and nothing here changes them. TeamFollowing and TeamNumber
	''' are the only Integer arrays and are sized in New.
	''' </summary>
	Public BoardNumber As Integer
	Public CellNumber As Integer
	Public count As Integer
	Public OneMatch As Integer
	Public QtyOfBds As Integer
	Public t As Integer
	Public TeamFollowing As Integer()
	Public TeamFollowingNumber As Integer
	Public TeamNumber As Integer()
	Public TeamQty As Integer
	Public TeamQtyRemaining As Integer
	Public View As Integer

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' The order of steps matters. The base Form is constructed first and the controls second, and
	''' only then are the arrays created.
	''' </summary>
	Public Sub New()
		MyBase.New()
		InitializeComponent()
		' VB upper bounds are inclusive. aStr(256) gives 257 slots indexed 0 to 256, and each
		' array bounded by 126 gets 127 slots. MoveToLose gets 63 slots, t6String 65,
		' TeamFollowing 254 and TeamNumber 4. ReDim without Preserve creates fresh arrays, so
		' every String slot holds Nothing and every Integer slot holds 0.
		ReDim aStr(256), Board(126), BottomWins(126), EndTime(126), MoveToLose(62), StartCheck(126), Started(126), StartTime(126), t6String(64), TopWins(126), TeamFollowing(253), TeamNumber(3)
	End Sub
End Class
