Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until they are assigned, so code in the
    ''' constructor that uses them must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the form holds no container-managed components. The check
        ' avoids a NullReferenceException, and disposing is False when the call comes from the
        ' finalizer, where other managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether disposing is True or False, so the form's own resources are
        ' released on both paths. It comes after the container is disposed so that child
        ' components are gone first.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
''' Dim at class level makes these fields Private to Form1. In VB.NET the single As String applies
''' to both names, so urltext and urlfile are both String and start as Nothing.
''' </summary>
Dim urltext, urlfile As String
Dim urltextsize As Integer = 8
''' <summary>
''' An upper bound of 10 gives 11 slots, indices 0 through 10. Index 11 or above throws
''' IndexOutOfRangeException unless the array is first enlarged with ReDim.
''' </summary>
Dim favurl(10) As String
''' <summary>
''' Same bounds as favurl, 11 slots from 0 to 10, so the same index reaches matching entries in both
''' arrays.
''' </summary>
Dim furltext(10) As String
''' <summary>
''' Integer fields with no initializer start at 0, and this holds again each time a new Form1 is
''' created.
''' </summary>
Dim nlines As Integer
Dim lnumber As Integer
''' <summary>
''' An upper bound of 1500 gives 1501 slots, 0 through 1500. Index 1501 throws
''' IndexOutOfRangeException unless the array is first enlarged with ReDim.
''' </summary>
Dim badword(1500) As String
Dim badwordtotal As Integer
''' <summary>
''' An upper bound of 200 gives 201 slots, 0 through 200. The Integer count below it starts at 0,
''' not at the array length.
''' </summary>
Dim blockedurl(200) As String
Dim numberblockedurl As Integer
''' <summary>
''' An upper bound of 100 gives 101 slots, 0 through 100. Index 101 throws IndexOutOfRangeException
''' unless the array is first enlarged with ReDim.
''' </summary>
Dim blockedurlext(100) As String
Dim numberblockedurlext As Integer
Dim loopnumber As Integer
Dim badwordsumlist As String
Dim x As Integer
Dim y As Integer
Dim z As Integer
Dim errorpagestring As String
Friend password As String = ""
Dim passwdload As String
Dim midstr As String
Dim tci As Integer
Dim tch As Integer
''' <summary>
''' Both names are typed String by the one As clause. Neither is given a starting value, so each is
''' Nothing until assigned.
''' </summary>
Dim passwordnew1, passwordnew2 As String
Dim tsavstr As String
''' <summary>
''' A Boolean field with no initializer starts as False.
''' </summary>
Dim timenabled As Boolean
Dim printhead1 As String
''' <summary>
''' Font implements IDisposable. Any Font stored here holds a system resource until it is disposed.
''' </summary>
Dim printFont As Font
''' <summary>
''' Private instance field, so each Form1 holds its own reader. It starts as Nothing until it is
''' assigned.
''' </summary>
Private streamToPrint As StreamReader
''' <summary>
''' Shared, so every Form1 instance reads and overwrites this one value. Opening a second copy of
''' the form changes the path the first copy sees.
''' </summary>
Private Shared filePath As String
''' <summary>
''' All nine names are typed String by the one trailing As clause, and each starts as Nothing.
''' </summary>
Dim mmck1, mmck2, mmck3, mmck4, mmck5, mmck6, mmck7, mmck8, mmck9 As String
End Class
