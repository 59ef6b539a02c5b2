' Declares the controls and the working state of a Windows Forms form, as one part of a partial
' class marked as designer-generated. Controls are held in Friend WithEvents fields, so Handles
' clauses anywhere in the class can bind to their events. The plain Private fields carry values
' between event handlers and have no event binding. The imports let C1FlexGrid and printing types
' be named without their namespaces.
Imports System.Drawing.Printing
Imports C1.Win.C1FlexGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A reference field that stays Nothing until something assigns a container to it, so any code
    ''' that uses it must allow for Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls. WithEvents means that
    ''' assigning a different control to one of these fields moves its Handles-bound handlers to the
    ''' new control.
    ''' </summary>
    Friend WithEvents Gewerbebetrieb As System.Windows.Forms.GroupBox
    Friend WithEvents ThesrücklageFirma As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents antGewSteuFirma As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents GesmessbetragFirma As C1.Win.C1Input.C1TextBox
    Friend WithEvents GSEFirma As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents HebsatzGSE As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents GewKorrektur As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents GSEvorGewSt As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents combo9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents VuVKap As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents NKap As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Nübrige As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents SA As C1.Win.C1Input.C1TextBox
    Friend WithEvents sonstigeEinkünfte As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents VuVübrige As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LuF As C1.Win.C1Input.C1TextBox
    Friend WithEvents SArbeit As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents BetGSE As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents ToolStripExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents HinzuKap As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents GeskürzungKap As C1.Win.C1Input.C1TextBox
    Friend WithEvents HinzuIIKap As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents EBITDA_Vortrag As C1.Win.C1Input.C1TextBox
    Friend WithEvents Zinsvortrag As C1.Win.C1Input.C1TextBox
    ''' <summary>
    ''' Windows Forms makes radio buttons mutually exclusive only when they share the same parent
    ''' container.
    ''' </summary>
    Friend WithEvents rb4 As System.Windows.Forms.RadioButton
    Friend WithEvents rb3 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A C1Excel workbook object rather than a visible control, kept as a field so that its events
    ''' can also be bound with Handles.
    ''' </summary>
    Friend WithEvents C1XLBook1 As C1.C1Excel.C1XLBook
    Friend WithEvents WwwdalberacomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' fgZ is declared without WithEvents, so no Handles clause can bind to it. Handlers must be
    ''' attached with AddHandler. They must also be removed with RemoveHandler before fgZ is pointed
    ''' at another grid, or the old grid keeps calling them. Form1_Load points it at fg, the grid
    ''' that holds the interest-limit block.
    ''' </summary>
    Private fgZ As C1FlexGrid

    Private Dateiname As String
    ''' <summary>
    ''' These Double fields start at 0 and keep their values between handler calls until code
    ''' assigns new ones.
    ''' </summary>
    Private Thesbetrag As Double
    Private Nachbetrag As Double

    ''' <summary>
    ''' These start at 0, which is also a legal index for Windows Forms lists and tabs, so 0 alone
    ''' does not show that nothing was stored.
    ''' </summary>
    Private endeSteuernGesellschaft As Integer
    Private endeSteuernGesellschafter As Integer

    ''' <summary>
    ''' Because these are typed as Object, they start as Nothing and can hold any boxed value.
    ''' Unlike the Integer fields, they can therefore tell a value that was never stored apart from
    ''' a stored 0.
    ''' </summary>
    Private wertalt As Object
    Private comboindexalt As Object

    ''' <summary>
    ''' Starts as False and keeps its value until code sets it.
    ''' </summary>
    Private datenänderung As Boolean

    Private tb As System.Windows.Forms.TextBox
    Private tk As System.Windows.Forms.ComboBox
    Private z As Integer
    Private j As Integer
    Private abbruch As Boolean
    Private rng As C1.Win.C1FlexGrid.CellRange

    ''' <summary>
    ''' Like Thesbetrag and Nachbetrag, these start at 0 until code assigns them.
    ''' </summary>
    Private zinsschranke As Double
    Private zinsschrankeKap As Double
End Class
