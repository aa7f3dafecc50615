Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calls InitializeComponent first so the designer-declared controls exist before the form is
    ''' shown or any of its handlers run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only for an explicit Dispose call, so the component container
        ' is released then, and skipped when it was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own window resources are freed even when
        ' there is no component container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from other types in the same assembly, and WithEvents
    ''' lets methods bind to its events with Handles clauses.
    ''' </summary>
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents SpecialConsiderationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpecialConsiderationsManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

''' <summary>
''' A bare Dim at class level is Private, and both names on this line are typed String because the
''' As clause covers each of them.
''' </summary>
Dim urltext, urlfile As String
''' <summary>
''' Starts at 8 rather than the Integer default of 0.
''' </summary>
Dim urltextsize As Integer = 8
''' <summary>
''' VB array bounds are inclusive, so upper bound 10 gives eleven slots, indexes 0 through 10;
''' furltext below has the same size.
''' </summary>
Dim favurl(10) As String
Dim furltext(10) As String
Dim nlines As Integer
Dim lnumber As Integer
''' <summary>
''' Upper bound 1500 gives 1501 slots, indexes 0 to 1500.
''' </summary>
Dim badword(1500) As String
Dim badwordtotal As Integer
''' <summary>
''' Upper bound 200 gives 201 slots; blockedurlext below has 101.
''' </summary>
Dim blockedurl(200) As String
Dim numberblockedurl As Integer
Dim blockedurlext(100) As String
Dim numberblockedurlext As Integer
Dim loopnumber As Integer
Dim badwordsumlist As String
Dim x As Integer
Dim y As Integer
Dim z As Integer
Dim errorpagestring As String
''' <summary>
''' Unlike the neighbouring fields this one is Friend, so other types in the assembly can read or
''' replace it.
''' </summary>
Friend password As String = ""
Dim passwdload As String
Dim midstr As String
Dim tci As Integer
Dim tch As Integer
Dim passwordnew1, passwordnew2 As String
Dim tsavstr As String
Dim timenabled As Boolean
Dim printhead1 As String
Dim printFont As Font
Private streamToPrint As StreamReader
''' <summary>
''' Shared, so one value is held for the whole class and every Form1 instance sees the same path.
''' </summary>
Private Shared filePath As String
''' <summary>
''' All nine names on this line are typed String, since the As clause applies to each of them.
''' </summary>
Dim mmck1, mmck2, mmck3, mmck4, mmck5, mmck6, mmck7, mmck8, mmck9 As String
End Class
