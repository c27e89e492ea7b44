' Holds the form-level state for a post configuration editor: a constructor that builds the
' designer controls, a disposal override, public message texts, and many fixed-size String arrays
' with Short counters. Turn and mill section data are kept per category (start program, tool
' change, rapid move, feed move, canned cycle, misc and others), each with List, Name,
' NoCodeSectionName, Number and Actual arrays. No method here reads or writes these arrays.
' Because the class is Partial, every part of it shares these fields as one set of instance state.
' Option Strict Off permits late binding and implicit narrowing conversions throughout the file.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class frmPostConfig
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' InitializeComponent creates the controls, so any later setup added to the constructor must
	''' come after this call.
	''' </summary>
	Public Sub New()
		InitializeComponent()
	End Sub

	''' <summary>
	''' DebuggerNonUserCode lets the debugger step over this method.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		' The Finally block makes the base Form dispose even if releasing the components throws.
		Try
			' Components are released only on an explicit Dispose (Disposing True), not on the
			' finalizer path, and a Nothing container is skipped.
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub

	''' <summary>
	''' Container for designer-created components; Dispose releases it.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' The message texts are public fields, so code outside the form can read them or replace them.
	''' </summary>
	Public Msg1 As String = "File Error"
	Public Msg2 As String = "Source file was not created by CYDAREL or wrong format, Please select another source file."
	Public Msg3 As String = "This file already exists -"
	Public Msg11 As String = "Editor"
	Public Msg12 As String = "Error"
	Public Msg13 As String = "Save As"
	''' <summary>
	''' The leading space lets this text follow a character or name directly, as in a name followed
	''' by " is not allowed in Filename".
	''' </summary>
	Public Msg14 As String = " is not allowed in Filename"
	Public Msg33 As String = "Do you want to replace it?"
	Public Msg34 As String = "Do you want to save the changes you made to"
	Public Msg35 As String = "Section code text box"
	Public Msg36 As String = "Compiler Errors"
	Public Msg37 As String = "No Compiler Errors"
	Private Section As String
	''' <summary>
	''' A VB array declared with bound N has N + 1 slots, so IgnoredClc has indices 0 to 150, which
	''' is 151 entries.
	''' </summary>
	Private IgnoredClc(150) As String
	Private IgnoredSetup(30) As String
	Private IgnoredOperQuestions(50) As String
	Private IgnoredMillOperQuestions(50) As String
	Private InsOper(50) As String
	Private IgnoredGGcode(50) As String
	Private IgnoredMMcode(50) As String
	''' <summary>
	''' PostActual and MillPostActual each hold 251 entries, indices 0 to 250.
	''' </summary>
	Private PostActual(250) As String
	Private MillPostActual(250) As String
	Private SavedSections(200) As String
	Private MscSections(200) As String

	Private IgnoredSections(50) As String

	'Turn Sections
	Private TurnStartProgramSectionList(50) As String
	''' <summary>
	''' Each turn category has List, Name, Number, NoCodeSectionName and Actual arrays of 51 slots
	''' each.
	''' </summary>
	Private TurnToolChangeSectionList(50) As String
	Private TurnRapidMoveSectionList(50) As String
	Private TurnFeedMoveSectionList(50) As String
	Private TurnCannedCycleSectionList(50) As String
	Private TurnSystemCycleSectionList(50) As String
	Private TurnMiscSectionList(50) As String
	Private TurnStartProgramSectionName(50) As String
	Private TurnToolChangeSectionName(50) As String
	Private TurnRapidMoveSectionName(50) As String
	Private TurnFeedMoveSectionName(50) As String
	Private TurnCannedCycleSectionName(50) As String
	Private TurnSystemCycleSectionName(50) As String
	Private TurnMiscSectionName(50) As String
	Private TurnStartProgramSectionNumber(50) As String
	Private TurnToolChangeSectionNumber(50) As String
	Private TurnRapidMoveSectionNumber(50) As String
	Private TurnFeedMoveSectionNumber(50) As String
	Private TurnCannedCycleSectionNumber(50) As String
	Private TurnSystemCycleSectionNumber(50) As String
	Private TurnMiscSectionNumber(50) As String
	Private TurnStartProgramNoCodeSectionName(50) As String
	Private TurnToolChangeNoCodeSectionName(50) As String
	Private TurnRapidMoveNoCodeSectionName(50) As String
	Private TurnFeedMoveNoCodeSectionName(50) As String
	Private TurnCannedCycleNoCodeSectionName(50) As String
	Private TurnSystemCycleNoCodeSectionName(50) As String
	Private TurnMiscNoCodeSectionName(50) As String
	Private TurnStartProgramSectionActual(50) As String
	Private TurnToolChangeSectionActual(50) As String
	Private TurnRapidMoveSectionActual(50) As String
	Private TurnFeedMoveSectionActual(50) As String
	Private TurnCannedCycleSectionActual(50) As String
	Private TurnSystemCycleSectionActual(50) As String
	Private TurnMiscSectionActual(50) As String
	''' <summary>
	''' AllSectionActual has 601 slots, while the seven turn Actual arrays together have 7 × 51 =
	''' 357.
	''' </summary>
	Private AllSectionActual(600) As String

    ''' <summary>
    ''' Mill arrays use bound 200, giving 201 slots each, and add sub spindle, probe and rapid drill
    ''' categories that the turn arrays lack.
    ''' </summary>
    Private MillStartProgramSectionActual(200) As String
    Private MillToolChangeSectionActual(200) As String
    Private MillRapidMoveSectionActual(200) As String
    Private MillFeedMoveSectionActual(200) As String
    Private MillRapidDrillSectionActual(200) As String
    Private MillCannedCycleSectionActual(200) As String
    Private MillMiscSectionActual(200) As String
    Private MillSubSpindleSectionActual(200) As String
    Private MillProbeSectionActual(200) As String


    Private MillStartProgramSectionName(200) As String
    Private MillToolChangeSectionName(200) As String
    Private MillRapidMoveSectionName(200) As String
    Private MillFeedMoveSectionName(200) As String
    Private MillRapidDrillSectionName(200) As String
    Private MillCannedCycleSectionName(200) As String
    Private MillMiscSectionName(200) As String
    Private MillSubSpindleSectionName(200) As String
    Private MillProbeSectionName(200) As String
    Private MillStartProgramNoCodeSectionName(200) As String
    Private MillToolChangeNoCodeSectionName(200) As String
    Private MillRapidMoveNoCodeSectionName(200) As String
    Private MillFeedMoveNoCodeSectionName(200) As String
    Private MillRapidDrillNoCodeSectionName(200) As String
    Private MillCannedCycleNoCodeSectionName(200) As String
    Private MillMiscNoCodeSectionName(200) As String
    Private MillSubSpindleNoCodeSectionName(200) As String
    Private MillProbeNoCodeSectionName(200) As String
    Private MillStartProgramSectionList(200) As String
    Private MillToolChangeSectionList(200) As String
    Private MillRapidMoveSectionList(200) As String
    Private MillFeedMoveSectionList(200) As String
    Private MillRapidDrillSectionList(200) As String
    Private MillCannedCycleSectionList(200) As String
    Private MillMiscSectionList(200) As String
    Private MillSubSpindleSectionList(200) As String
    Private MillProbeSectionList(200) As String

    ''' <summary>
    ''' The mill Number arrays have no start-program member, unlike the turn arrays.
    ''' MillSectionNumber, MillSectionName and MillNoCodeSectionName are not split by category.
    ''' </summary>
    Private MillToolChangeSectionNumber(200) As String
    Private MillRapidMoveSectionNumber(200) As String
    Private MillFeedMoveSectionNumber(200) As String
    Private MillRapidDrillSectionNumber(200) As String
    Private MillCannedCycleSectionNumber(200) As String
    Private MillMiscSectionNumber(200) As String
    Private MillSubSpindleSectionNumber(200) As String
    Private MillProbeSectionNumber(200) As String
    Private MillSectionNumber(200) As String
    Private MillSectionName(200) As String
    Private MillNoCodeSectionName(200) As String

    ''' <summary>
    ''' UndoList and UndoMillList hold 21 entries each, indices 0 to 20.
    ''' </summary>
    Private UndoList(20) As String
    Private UndoMillList(20) As String
    ''' <summary>
    ''' The operation texts built for the save. Module1 holds arrays of the same names; these
    ''' String fields shadow them inside the form.
    ''' </summary>
    Private LatheOper, DrillOper, MillOper As String
    ''' <summary>
    ''' These are single Strings, not arrays, so each holds one block of text.
    ''' </summary>
    Private PostOper, SetupQuestions, SetupQuestion, SetupPresets, AttachQuestion As String
    Private LatheSections, MillSection, GMcodeArrays, ResetReg, InitCodes, GGcode, MMcode, MultiaxisTab As String
    Private TurnOperQuestions, DrillOperQuestions, MillOperQuestions, PostOperQuestions, WhichSectionCatagory As String
    Private MillProfile, MillMisc, MillRough, Slice, Curve, Topo, Pencil, MillOperSetup, MillSpindleOp As String
    Private MillDrill, Peck, FastPeck, VarPeck, Tap, RevTap, Groove, GunDrill, BoreDwell, ReamDwell, BackBore, FineBore As String
    Private StarSection, KinPath, KinPathFound As String
    ''' <summary>
    ''' Short values range from -32768 to 32767.
    ''' </summary>
    Private CharCount, KinPathLength, ThreeLibraryFiles, TotalNumberOfTurrets As Short
    ''' <summary>
    ''' There is one counter per turn category, each matching a 51-slot array set.
    ''' </summary>
    Private TurnStartProgramCount, TurnToolChangeCount, TurnRapidMoveCount, TurnFeedMoveCount, TurnCannedCycleCount, TurnSystemCycleCount, TurnMiscCount As Short
    ''' <summary>
    ''' There is no mill start-program counter, matching the missing MillStartProgramSectionNumber
    ''' array.
    ''' </summary>
    Private MillToolChangeCount, MillRapidMoveCount, MillFeedMoveCount, MillRapidDrillCount, MillCannedCycleCount, MillMiscCount, MillSubSpindleCount, MillProbeCount As Short
    ''' <summary>
    ''' TurnCModal and TurnNonModal hold 501 entries each, indices 0 to 500.
    ''' </summary>
    Private TurnCModal(500) As String
    Private TurnNonModal(500) As String


End Class
