' Declares a partial form class that holds five die picture boxes paired with five hold picture
' boxes, labels and buttons in group boxes, a menu strip, and private fields that carry state
' between event handlers. The hold flags and integer values are numbered 1 to 5 in step with die1
' to die5, next to a roll counter and a flag for whether any roll has happened. The constructor
' calls InitializeComponent, and Dispose releases the components container before the base form
' disposes itself.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any handler in the class that names one of these fields in a Handles clause
    ''' attach to that control whenever the field is assigned.
    ''' </summary>
    Friend WithEvents Roll As Button
    Friend WithEvents die1 As PictureBox
    Friend WithEvents die2 As PictureBox
    Friend WithEvents die3 As PictureBox
    Friend WithEvents die4 As PictureBox
    Friend WithEvents die5 As PictureBox
    Friend WithEvents hold1 As PictureBox
    Friend WithEvents hold2 As PictureBox
    Friend WithEvents hold3 As PictureBox
    Friend WithEvents hold4 As PictureBox
    Friend WithEvents hold5 As PictureBox
    Friend WithEvents Label51 As Label
    Friend WithEvents count As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MenuToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ResetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TOPSCORE As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents LabelSub As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents ones As Label
    Friend WithEvents twos As Label
    Friend WithEvents threes As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents fours As Label
    Friend WithEvents fives As Label
    Friend WithEvents sixes As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Button7 As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label8 As Label
    Friend WithEvents ButtonLg As Button
    Friend WithEvents ButtonSm As Button
    Friend WithEvents ButtonFull As Button
    Friend WithEvents Button4K As Button
    Friend WithEvents Button3K As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents GrandTotal As Label
    Friend WithEvents TotalBottom As Label
    Friend WithEvents TotalTop As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label3K As Label
    Friend WithEvents ButtonCh As Button
    Friend WithEvents ScottToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents JeffToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MargoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ScottToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents JeffToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents MargoToolStripMenuItem1 As ToolStripMenuItem

    ''' <summary>
    ''' Class-level Dim makes these fields Private, and each flag starts False, so no die counts as
    ''' held until code sets it.
    ''' </summary>
    Dim die1hold As Boolean
    Dim die2hold As Boolean
    Dim die3hold As Boolean
    Dim die4hold As Boolean
    Dim die5hold As Boolean
    ''' <summary>
    ''' Starts at 0 and is not reset by anything in this class.
    ''' </summary>
    Dim rollnum As Integer
    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Dim rolledYet As Boolean
    ''' <summary>
    ''' In VB.NET the trailing As Integer applies to every name in the list, so all five fields are
    ''' Integer and start at 0.
    ''' </summary>
    Dim die1value, die2value, die3value, die4value, die5value As Integer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the call comes from finalization, and then the managed
        ' components container is left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, so the base form still releases its own resources when disposing is
        ' False.
        MyBase.Dispose(disposing)
    End Sub

End Class
