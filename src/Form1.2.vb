' Shared Main runs a new Form1 as the application's main window, and the constructor builds its
' controls through InitializeComponent. Dispose frees the designer's component container before
' the base form cleans up. The remaining lines declare the form's string, integer and single
' arrays.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.IO.File

Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' In VB the number is the upper bound, so aStr(256) holds 257 elements indexed 0 to 256, and
	''' each array below follows the same rule.
	''' </summary>
	Dim aStr(256) As String
	Dim Board(126) As String
	Dim BottomWins(126) As String
	Dim bsyStr(64) As String
	Dim cmString(1) As String
	Dim diStr(18) As String
	Dim EndTime(126) As String
	Dim jmStr(9) As String
	Dim ldString(257) As String
	Dim MoveToLose(62) As String
	Dim PastBoards(64) As String
	Dim PlayerName(257) As String
	Dim prString(256) As String
	Dim rmnString(64) As String
	Dim RunningOver(126) As String
	Dim seString(64) As String
	Dim StartCheck(126) As String
	Dim Started(126) As String
	Dim StartTime(126) As String
	Dim t6String(65) As String
	Dim TopWins(126) As String
	Dim TeamFollowing(253) As Integer
	Dim TeamNumber(3) As Integer
	Dim cc(4) As Single
	Dim gl(16) As Single
	Dim gw(16) As Single
	''' <summary>
	''' Two-dimensional: 17 by 17 elements, indices 0 to 16 in each dimension.
	''' </summary>
	Dim lo(16, 16) As Single
	Dim lw(16) As Single
	Dim so(257) As Single
	Dim Stpa(257) As Single
	Dim TeamAverage(65) As Single
	Dim wi(16, 16) As Single

#Region "Windows Form Designer generated code"
	''' <summary>
	''' Windows Forms requires a single-threaded apartment thread, and Application.Run blocks until
	''' this form closes.
	''' </summary>
	<System.STAThread()> Public Shared Sub Main()
		System.Windows.Forms.Application.Run(New Form1)
	End Sub
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		' The component container is released only on an explicit Dispose call, not during
		' finalization.
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub


#End Region

End Class
