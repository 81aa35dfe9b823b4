' Declares the main window form, its child controls and two pieces of state shared by the form's
' members, and ties the form's lifetime to a component container. The controls become usable only
' after the constructor has run InitializeComponent. Dispose releases that container before the
' base form tears itself down.
Imports System.Threading
Imports System.Runtime.CompilerServices


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls come in sets of one CbWL combo box, one CbSN combo box and one TxtPo text box for
    ''' each index from 13 through 24. WithEvents fields do not depend on declaration order, so the
    ''' scattered placement of index 22's members has no effect.
    ''' </summary>
    Friend WithEvents CbSN13 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPo13 As System.Windows.Forms.TextBox
    Friend WithEvents CbWL14 As System.Windows.Forms.ComboBox
    Friend WithEvents CbSN14 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPo14 As System.Windows.Forms.TextBox
    Friend WithEvents CbWL15 As System.Windows.Forms.ComboBox
    Friend WithEvents CbSN15 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPo15 As System.Windows.Forms.TextBox
    Friend WithEvents CbWL16 As System.Windows.Forms.ComboBox
    Friend WithEvents CbSN16 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPo16 As System.Windows.Forms.TextBox
    Friend WithEvents CbWL17 As System.Windows.Forms.ComboBox
    Friend WithEvents CbSN17 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPo17 As System.Windows.Forms.TextBox
    Friend WithEvents CbWL18 As System.Windows.Forms.ComboBox
    Friend WithEvents CbSN18 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPo18 As System.Windows.Forms.TextBox
    Friend WithEvents CbWL19 As System.Windows.Forms.ComboBox
    Friend WithEvents CbSN19 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPo19 As System.Windows.Forms.TextBox
    Friend WithEvents CbWL20 As System.Windows.Forms.ComboBox
    Friend WithEvents CbSN20 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPo20 As System.Windows.Forms.TextBox
    Friend WithEvents CbWL21 As System.Windows.Forms.ComboBox
    Friend WithEvents CbSN21 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPo21 As System.Windows.Forms.TextBox
    Friend WithEvents CbWL22 As System.Windows.Forms.ComboBox
    Friend WithEvents CbWL23 As System.Windows.Forms.ComboBox
    Friend WithEvents CbSN23 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPo23 As System.Windows.Forms.TextBox
    Friend WithEvents CbSN22 As System.Windows.Forms.ComboBox
    Friend WithEvents CbWL24 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPo22 As System.Windows.Forms.TextBox
    Friend WithEvents TxtPo24 As System.Windows.Forms.TextBox
    Friend WithEvents CbSN24 As System.Windows.Forms.ComboBox
    Friend WithEvents ViewSet As System.Windows.Forms.DataGridView
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' The menu strip holds the File, Copy License, Exit and About items declared below it;
    ''' WithEvents lets Handles clauses attach click handlers to them.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyLicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Holds a WaitCallback, the delegate type that ThreadPool.QueueUserWorkItem takes; it starts
    ''' as Nothing and must be assigned before use.
    ''' </summary>
    Dim callBack As WaitCallback

    ''' <summary>
    ''' Created with each form instance, so it starts empty but is never Nothing; an ArrayList
    ''' stores items as Object, so callers must cast them on retrieval.
    ''' </summary>
    Dim ArrPMLst As New ArrayList

    ''' <summary>
    ''' Every WithEvents control field is Nothing until InitializeComponent assigns it, so no
    ''' control may be touched before this call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's disposal runs even if disposing the
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects must not be touched; components may also be Nothing if the form created no
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
