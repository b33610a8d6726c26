' Declares a Windows Forms window's controls and the data-access state it keeps for its whole
' lifetime. The controls are mostly numbered Label and TextBox pairs, plus buttons, a panel, a
' text box and a data grid. The form-level fields hold a DataSet, a row position, a SQL text
' holder, a flag and an OleDb connection, which any other code in this partial class can share.
' The constructor builds the controls first, and Dispose releases the component container before
' handing off to the base form.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class nhap
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each numbered label sits beside the text box with the same number. WithEvents lets handlers
    ''' in the partial class attach through Handles clauses, and Friend access opens the controls to
    ''' the rest of the assembly.
    ''' </summary>
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each button gets its behaviour only from handlers bound to its Click event; declaring it
    ''' here adds no action.
    ''' </summary>
    Friend WithEvents Bthem As System.Windows.Forms.Button
    Friend WithEvents Bxoa As System.Windows.Forms.Button
    Friend WithEvents ExitNow As System.Windows.Forms.Button
    Friend WithEvents Bghi As System.Windows.Forms.Button
    Friend WithEvents Last As System.Windows.Forms.Button
    Friend WithEvents Forward As System.Windows.Forms.Button
    Friend WithEvents Previous As System.Windows.Forms.Button
    Friend WithEvents First As System.Windows.Forms.Button
    Friend WithEvents Bshowdata As System.Windows.Forms.Button
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    ''' <summary>
    ''' The panel can act as a container that groups other controls, so moving or hiding it moves or
    ''' hides them together.
    ''' </summary>
    Friend WithEvents thung As System.Windows.Forms.Panel
    Friend WithEvents Bxoadong As System.Windows.Forms.Button
    Friend WithEvents Bghilai As System.Windows.Forms.Button
    Friend WithEvents tid As System.Windows.Forms.TextBox
    Friend WithEvents Bloc As System.Windows.Forms.Button
    Friend WithEvents ldv As System.Windows.Forms.TextBox
    Friend WithEvents Lmadv As System.Windows.Forms.Label
    Friend WithEvents bthungt As System.Windows.Forms.Button
    ''' <summary>
    ''' The grid is declared WithEvents like the other controls, so row and cell events can be
    ''' handled in this class.
    ''' </summary>
    Friend WithEvents dluoi As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' One DataSet is created per form instance, and its tables persist between calls until the
    ''' form is gone.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' An Integer field starts at 0, so any row index read before assignment points at the first
    ''' row.
    ''' </summary>
    Dim CurrentRow As Integer
    Dim msql As String
    ''' <summary>
    ''' This Boolean starts False and keeps whatever value the form's code last gave it.
    ''' </summary>
    Dim bgmoi As Boolean = False
    ''' <summary>
    ''' The connection is created with no connection string, so one must be set before Open is
    ''' called.
    ''' </summary>
    Dim con As New OleDbConnection

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, because each control field
    ''' is Nothing until then.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base form is disposed even if disposing the container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects are
            ' left alone; components can also be Nothing if no container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
