' Windows Forms designer code for a form that holds text boxes, labels, a grid, tabs, a combo box,
' a date picker and two timers, plus a set of string and number fields kept on the form. The
' constructor hands control setup to InitializeComponent, which the designer pattern uses to
' create and lay out every control before the form is shown. Dispose frees the designer's
' component container only on an explicit dispose, then always lets the base form release its
' window and child controls. Each control is declared WithEvents so that Handles clauses elsewhere
' in the class can attach to its events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' DebuggerNonUserCode makes the debugger step over this constructor. Every control field below
	''' is Nothing until InitializeComponent runs, so code that touches a control must run after
	''' this call.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		InitializeComponent()
	End Sub

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' Try/Finally guarantees that MyBase.Dispose still runs if disposing the container throws,
		' so the window handle is never leaked by a failing component.
		Try
			' When disposing is False the call comes from the finalizer, and other managed objects
			' must not be touched then. The container can also be Nothing if no component on the
			' form ever needed one.
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			' The base Form disposes its window handle and its child controls, so the controls
			' declared below need no separate cleanup here.
			MyBase.Dispose(disposing)
		End Try
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' Under WithEvents, assigning a new object to one of these fields moves any Handles-bound
	''' event handlers from the old object to the new one.
	''' </summary>
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Button5 As System.Windows.Forms.Button
	''' <summary>
	''' Windows Forms timers raise Tick on the UI thread, so their handlers can update controls
	''' directly without marshalling.
	''' </summary>
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents recCount As System.Windows.Forms.Label
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Notes As System.Windows.Forms.TextBox
	Friend WithEvents user10 As System.Windows.Forms.Label
	Friend WithEvents user9 As System.Windows.Forms.Label
	Friend WithEvents user8 As System.Windows.Forms.Label
	Friend WithEvents user7 As System.Windows.Forms.Label
	Friend WithEvents user6 As System.Windows.Forms.Label
	Friend WithEvents user5 As System.Windows.Forms.Label
	Friend WithEvents user4 As System.Windows.Forms.Label
	Friend WithEvents user3 As System.Windows.Forms.Label
	Friend WithEvents user2 As System.Windows.Forms.Label
	Friend WithEvents user1 As System.Windows.Forms.Label
	Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents ZIP As System.Windows.Forms.TextBox
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents LASTRESULTCB As System.Windows.Forms.ComboBox
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents ACCNUM As System.Windows.Forms.TextBox
	Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
	Friend WithEvents CALLBACK As System.Windows.Forms.TextBox
	Friend WithEvents recCount1 As System.Windows.Forms.Label
	''' <summary>
	''' This is a second, independent timer; its interval and enabled state are set apart from
	''' Timer1's.
	''' </summary>
	Friend WithEvents timedate As System.Windows.Forms.Timer
	Friend WithEvents timelab As System.Windows.Forms.Label
	Friend WithEvents Button6 As System.Windows.Forms.Button

    Friend WithEvents ViewAllCallBacksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Button27 As System.Windows.Forms.Button

	''' <summary>
	''' A Dim at class level declares a Private field. Each of these keeps its value for the form's
	''' lifetime and is shared by all of the form's methods, with no designer involvement.
	''' </summary>
	Dim myid As String
	Dim dataBase As String
	Dim datee As String
	Dim timee As String
	Dim strFileName As String
	Dim Offset As Point
	Dim v As Integer
	Dim pich As Integer
	Dim picw As Integer
	Dim usecustom As String
	Dim callbacktime As String
	Dim counter As Integer
    Dim VerNum As String
    ''' <summary>
    ''' This field is declared Private explicitly, which gives the same access as the Dim fields
    ''' above.
    ''' </summary>
    Private savepampush As String

End Class
