' Holds the designer-side half of the crawl3 window, including its labels, buttons, picture boxes,
' list boxes, combo boxes, trackbars, timers and an embedded Windows Media Player control. It also
' keeps form-level state for OleDb database access and a set of integer and Boolean working
' fields. The constructor wires the controls up. Dispose tears down the component container before
' handing off to the base Form. Event handlers elsewhere in the partial class reach every control
' through these Friend fields.
Imports System.ComponentModel
Imports System.Threading
Imports System.Data.OleDb
Imports AxWMPLib
Imports WMPLib
Imports System.Drawing.Printing
Imports System.Diagnostics
Imports Microsoft.DirectX
Imports Microsoft.DirectX.AudioVideoPlayback
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class crawl3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring each control WithEvents lets handlers bound by Handles clauses attach
    ''' automatically whenever the field is assigned and detach from any object it replaces. Until
    ''' assignment the fields hold Nothing.
    ''' </summary>
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TrackBar12 As System.Windows.Forms.TrackBar
    Friend WithEvents txtcsw As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents bnpos As System.Windows.Forms.TextBox
    Friend WithEvents lg2pos As System.Windows.Forms.TextBox
    Friend WithEvents lg1pos As System.Windows.Forms.TextBox
    Friend WithEvents scpos As System.Windows.Forms.TextBox
    Friend WithEvents cnpos As System.Windows.Forms.TextBox
    Friend WithEvents bnpos1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Pic As System.Windows.Forms.PictureBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Piccn As System.Windows.Forms.PictureBox
    Friend WithEvents Picbn As System.Windows.Forms.PictureBox
    Friend WithEvents btnedit As System.Windows.Forms.Button
    Friend WithEvents btnAddNew1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer2 through Timer19 are Windows Forms timers, so their Tick events run on the UI thread
    ''' and can update the controls directly without marshaling calls.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents autopos As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents datapos As System.Windows.Forms.TextBox
    Friend WithEvents bit As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents datapos1 As System.Windows.Forms.TextBox
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents speed As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents txttrans As System.Windows.Forms.TextBox
    Friend WithEvents txtmstyle As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Timer11 As System.Windows.Forms.Timer
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Timer12 As System.Windows.Forms.Timer
    Friend WithEvents Timer13 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Timer14 As System.Windows.Forms.Timer
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Timer15 As System.Windows.Forms.Timer
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents ListBox47 As System.Windows.Forms.ListBox
    Friend WithEvents Timer16 As System.Windows.Forms.Timer
    Friend WithEvents Timer17 As System.Windows.Forms.Timer
    Friend WithEvents Timer18 As System.Windows.Forms.Timer
    Friend WithEvents Timer19 As System.Windows.Forms.Timer
    ''' <summary>
    ''' banner wraps the Windows Media Player ActiveX control, so it depends on the form's
    ''' single-threaded apartment and on being hosted in the form before its player interface is
    ''' usable.
    ''' </summary>
    Friend WithEvents banner As AxWMPLib.AxWindowsMediaPlayer

    ''' <summary>
    ''' Class-level Dim fields are Private to crawl3, visible across all its partial parts, and
    ''' start at zero, Nothing or False until set.
    ''' </summary>
    Dim inc As Integer
    Dim MaxRows As Integer
    ''' <summary>
    ''' con is constructed along with the form but is neither given a connection string nor opened
    ''' here, so a connection string has to be assigned before Open is called.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    ''' <summary>
    ''' ds exists once per form instance, so tables an adapter fills into it accumulate across calls
    ''' unless cleared. da stays Nothing until an adapter is created.
    ''' </summary>
    Dim ds As New DataSet
    Dim da As OleDbDataAdapter
    Dim sql As String
    Dim k, l, m, n, o, p As Integer
    Dim i As Integer
    Dim x, izquierda, alto As Integer
    Dim no As Boolean = False

    ''' <summary>
    ''' InitializeComponent has to run first, because the WithEvents control fields stay Nothing
    ''' until it assigns them, and touching a control earlier throws a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure MyBase.Dispose still runs, releasing the window handle and
        ' child controls, even if disposing the component container throws.
        Try
            ' disposing is False when called from the finalizer, where other managed objects may
            ' already be gone, so the container is released only on an explicit Dispose. The
            ' Nothing check covers a form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
