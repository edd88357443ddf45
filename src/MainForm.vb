<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' Components are released only on an explicit Dispose, when disposing is True. On the
		' finalizer path, other managed objects may already be gone.
		If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed on both paths, so this call must stay outside the If.
        MyBase.Dispose(disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DqCkBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents DqCkBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents UILEventBox As System.Windows.Forms.ComboBox
    Friend WithEvents EventLbl As System.Windows.Forms.Label
    Friend WithEvents DistrictLbl As System.Windows.Forms.Label
    Friend WithEvents SectionLbl As System.Windows.Forms.Label
    Friend WithEvents RoundLbl As System.Windows.Forms.Label
    Friend WithEvents CalculateBtn As System.Windows.Forms.Button
    Friend WithEvents ResetBtn   As System.Windows.Forms.Button
    Friend WithEvents DistrictBox As System.Windows.Forms.TextBox
    Friend WithEvents SectionBox As System.Windows.Forms.TextBox
    Friend WithEvents NoShowFootNote   As System.Windows.Forms.Label
    Friend WithEvents RoundBox   As System.Windows.Forms.ComboBox
    Friend WithEvents Place1Lbl   As System.Windows.Forms.Label
    Friend WithEvents Place2Lbl   As System.Windows.Forms.Label
    Friend WithEvents Place3Lbl As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic ignores case in names, so PLace4Lbl and Place4Lbl would be one identifier. A
    ''' new field spelled either way would clash with this one.
    ''' </summary>
    Friend WithEvents PLace4Lbl As System.Windows.Forms.Label
    Friend WithEvents Place5Lbl As System.Windows.Forms.Label
    Friend WithEvents Place6Lbl As System.Windows.Forms.Label
    Friend WithEvents Place7Lbl As System.Windows.Forms.Label
    Friend WithEvents PLace8Lbl As System.Windows.Forms.Label
    Friend WithEvents Place9Lbl As System.Windows.Forms.Label
    Friend WithEvents SumRank1Lbl As System.Windows.Forms.Label
    Friend WithEvents SumRank2Lbl As System.Windows.Forms.Label
    Friend WithEvents SumRank3Lbl As System.Windows.Forms.Label
    Friend WithEvents SumRank4Lbl As System.Windows.Forms.Label
    Friend WithEvents SumRank5Lbl As System.Windows.Forms.Label
    Friend WithEvents SumRank6Lbl As System.Windows.Forms.Label
    Friend WithEvents SumRank7Lbl As System.Windows.Forms.Label
    Friend WithEvents SumRank8Lbl As System.Windows.Forms.Label
    Friend WithEvents SumRank9Lbl As System.Windows.Forms.Label
    Friend WithEvents Diag1Lbl As System.Windows.Forms.Label
    Friend WithEvents Diag2Lbl As System.Windows.Forms.Label
    Friend WithEvents Diag3Lbl As System.Windows.Forms.Label
    Friend WithEvents Diag4Lbl As System.Windows.Forms.Label
    Friend WithEvents Diag5Lbl As System.Windows.Forms.Label
    Friend WithEvents Diag6Lbl As System.Windows.Forms.Label
    Friend WithEvents Diag7Lbl As System.Windows.Forms.Label
    Friend WithEvents Diag8Lbl As System.Windows.Forms.Label
    Friend WithEvents Diag9Lbl As System.Windows.Forms.Label
    Friend WithEvents Tie1Lbl As System.Windows.Forms.Label
    Friend WithEvents Tie2Lbl As System.Windows.Forms.Label
    Friend WithEvents Tie3Lbl As System.Windows.Forms.Label
    Friend WithEvents Tie4Lbl As System.Windows.Forms.Label
    Friend WithEvents Tie5Lbl As System.Windows.Forms.Label
    Friend WithEvents Tie6Lbl As System.Windows.Forms.Label
    Friend WithEvents Tie7Lbl As System.Windows.Forms.Label
    Friend WithEvents Tie8Lbl As System.Windows.Forms.Label
    Friend WithEvents Tie9Lbl As System.Windows.Forms.Label
    Friend WithEvents PrintBtn As System.Windows.Forms.Button
    Friend WithEvents DrawLbl As System.Windows.Forms.Label
    Friend WithEvents UILDateNowLbl   As System.Windows.Forms.Label
    Friend WithEvents PrintResetLbl   As System.Windows.Forms.Label
    Friend WithEvents PrintDocumentRecord As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocumentPosting As System.Drawing.Printing.PrintDocument
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ValToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiagToolStripMenuItem As ToolStripMenuItem

	#Region " Declare Global Arrays "
	
  	''' <summary>
  	''' Nine matches the nine combo boxes per judge column and the nine DQ check boxes. Raising it
  	''' alone would not add any controls.
  	''' </summary>
  	Private Const MaxFoes As Integer = 9	'Maximum Number of Foes in competition
  
    ''' <summary>
    ''' Foe is a Byte, so it holds only 0 to 255. Under the default overflow checking, any
    ''' arithmetic that takes it below zero raises an OverflowException instead of wrapping.
    ''' </summary>
    Private Foe As Byte						'number of foes in section
    
	''' <summary>
	''' In Visual Basic the declared bound is the last index, so Dq(9) has ten slots, 0 to 9. That
	''' is one more than MaxFoes, and the same holds for every array sized 9 here.
	''' </summary>
	Private Dq(9) As Boolean              'Array for Dqs	0=OK, 1=DQ:	Dq(0) Index match to Diag(0) for Listing Purpose
	
	Private DqCount As Integer		' total count of DqCkBoxes checked
   
	'These keep state if user messed with recorder sheet
	Private JudAStr(9) As String			'Store Textbox value as string
	''' <summary>
	''' A Char holds Chr(0) until it is first assigned, so an unfilled slot reads as that character
	''' rather than Nothing.
	''' </summary>
	Private JudAChr(9) As Char				'Character to store OldString for valation 
	Private JudANum(9) As Integer			'Storage for Judge Numeric votes
	
	Private JudBStr(9) As String				'Judge B
	Private JudBChr(9) As Char
	Private JudBNum(9) As Integer

	Private JudCStr(9) As String				'Judge C
	Private JudCChr(9) As Char
	Private JudCNum(9) As Integer
	
	Private CR As Integer					'Count of ranked contestants; also a rank counter in BumpPlaces
	Private CT As Integer					'Count of ranked contestants plus no-shows; also a contestant counter in BumpPlaces
	
	Private UILDate As String			'Tourn Start Date
	Private UILEvent As String			'Event Number and Name
    Private District As String			'District Number and Section
    Private Round As String				'"Rounds 1...." or "Semifinals 2..."
    Private Section As String			' Section Letter 
	
    ''' <summary>
    ''' These counters are form-level fields, so they keep their values between calls. A method that
    ''' uses one while calling another method that also uses it will find it changed.
    ''' </summary>
    Private K As Integer
	Private I As Integer				' Counter
    Private h As Integer          'Counter over the Diag rows
    
	' Temp Storage and Sort Arrays
	Private Total(10) As String			'total string i.e. "ADA"
	''' <summary>
	''' Holds the numeric value of the string at the same index in Total.
	''' </summary>
	Private Tot(10) As Integer			' Total as numeric
	Private PL(10) As Integer			'Tie Breaker Place
	''' <summary>
	''' Holds the text for the place at the same index in PL.
	''' </summary>
	Private PLT(10) As String			'Tie Breaker Place as String
	Private P As Integer				' Place Holder for Exchange Sort
    Private FLAGSUM As Integer     'Flag for Illegal summations of rank
    Private FlagBadRank As Boolean 'Flag for Illegal Ranks 1...9
	
	' Majority Array Storage
	Private MAJ(9) As Integer			'Majority Tallys for Places 1..9
	Private FM As Integer				'Counter Flag
	Private MIN As Integer				'Minimum Majority 
	
	' Tie Broken Majority Storage
	Private TIE(9) As Integer		'Storage for Tie-Broken Majroity
	Private FT As Integer			' Y/N Flag
		
	' Tie Breaker Sort Variables
	Private A As Integer				' Vote Cell Counters for Ties
	Private B As Integer				' Vote Cell Counters for Ties
	Private C As Integer				' Vote Cell Counters for Ties
	Private D As Integer				' Vote Cell Counters for Ties
	
	'For Fourth place boardline
	Private FLAGFTH As Integer		'A flag for determine number of Fourths, probably unnessasary. Stuck with mine.
	Private FTH As Integer          'Fourth place location if it goes from 2 to 3 or vice versa
	Private Low3Way As Integer    'Pointer to number of ties - used in 3 way ties
	Private Low4Way As Integer    'Find largest of 3 or 4 way.
	Private Low4WayA As Integer   'Second Ranked Entrant if Tied 3 or 4 way
	Private Low4WayB As Integer   'Third Ranked Entrant if Tied 3 or 4 way

	' Used for Critique Log File Stuff
	Private Plus(9) As Integer			' + column
	''' <summary>
	''' A bound of 3 gives four slots, 0 to 3.
	''' </summary>
	Private Jud3ADec(3) As Integer		' Judge A Declamations [3 Judges]
	Private Jud3BDec(3) As Integer		' Judge B Declamations [3 Judges]
	Private Jud3CDec(3) As Integer		' Judge C Declamations [3 Judges]
	Private Jud3TDec(3) As Integer		' Judge T Declamations [3 Judges]
	''' <summary>
	''' A bound of 4 gives five slots, 0 to 4.
	''' </summary>
	Private Jud4ADec(4) As Integer		' Judge A Declamations [4 Judges]
	Private Jud4BDec(4) As Integer		' Judge B Declamations [4 Judges]
	Private Jud4CDec(4) As Integer		' Judge C Declamations [4 Judges]
	Private Jud4TDec(4) As Integer		' Judge T Declamations [4 Judges]
	
	''' <summary>
	''' A bound of 4 gives five slots, 0 to 4.
	''' </summary>
	Private ADV(4) As Integer			' Number of Contestants Advancing for Indecent Tallies
	
    Private Place(9) As String        ' Load Place for Four Places Procedure
    Private PLPost(9) As String       ' Load Place with bracket for Passing to ListBox
    Private Diag(9) As String         ' Diagnostics
    ''' <summary>
    ''' Indexed like Dq and Diag, so entry n refers to the same contestant in all three.
    ''' </summary>
    Private Draw(9) As Boolean        ' If you were drawn
	#End Region

    ''' <summary>
    ''' The WithEvents fields above start as Nothing. No code may touch a control before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
