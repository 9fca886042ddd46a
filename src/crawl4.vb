' Declares the designer-managed half of a Windows Forms window: its labels, text boxes, track
' bars, buttons, picture boxes, list boxes, combo boxes, timers and embedded Windows Media Player
' controls, plus form-level fields for OLE DB data access. The constructor calls
' InitializeComponent first so the controls exist before anything else touches them. Dispose
' releases the designer's component container before the base form cleans up. The connection, data
' set, adapter and SQL text are shared by every method of the partial class, so they keep their
' state for the form's whole lifetime.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class crawl4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach through Handles clauses, and assigning a different
    ''' control to one of these fields moves those handlers to the new instance.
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
    ''' Windows Forms timers raise Tick on the UI thread through the message loop, so their handlers
    ''' never run at the same time as each other or as button clicks, and a long handler delays
    ''' every other one.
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
    Friend WithEvents Timer14 As System.Windows.Forms.Timer
    Friend WithEvents Timer15 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These are ActiveX interop wrappers, so loading the form depends on the Windows Media Player
    ''' COM component being registered on the machine.
    ''' </summary>
    Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer3 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents banner As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents compname As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Timer16 As System.Windows.Forms.Timer

    Dim inc As Integer
    Dim MaxRows As Integer
    ''' <summary>
    ''' Created with no connection string, so ConnectionString must be set before Open is called.
    ''' The same instance is reused by every caller, and opening it again while it is already open
    ''' throws.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim dbProvider As String
    Dim dbSource As String
    ''' <summary>
    ''' One DataSet lives as long as the form, so filling a table name that already holds rows adds
    ''' to or merges with those rows rather than starting fresh.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Stays Nothing until an adapter is assigned, so any use before that raises a
    ''' NullReferenceException.
    ''' </summary>
    Dim da As OleDb.OleDbDataAdapter
    Dim sql As String
    Dim k As Integer
    Dim l As Integer
    Dim m As Integer
    Dim n As Integer
    Dim o As Integer
    Dim p As Integer
    Dim izquierda As Integer
    Dim alto As Integer

    ''' <summary>
    ''' Set explicitly to False, which matches the Boolean default, so the flag starts cleared for
    ''' every new form instance.
    ''' </summary>
    Dim no As Boolean = False

    ''' <summary>
    ''' Controls exist only after InitializeComponent runs, so any setup added to this constructor
    ''' must follow that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form's own cleanup still runs even if disposing the
        ' component container throws.
        Try
            ' The components field stays Nothing when the designer registered no container-owned
            ' components. The disposing check skips this managed cleanup when Dispose is reached
            ' from the finalizer rather than from an explicit call.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
