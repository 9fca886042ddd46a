' Declares the designer-built state of a Windows Forms window that combines data access with media
' playback: tabbed panels of text boxes, track bars, buttons, picture boxes, list boxes, combo
' boxes, timers and four Windows Media Player ActiveX controls. Beside the controls it holds an
' OleDb connection, a DataSet, a data adapter and a SQL string, shared by any code in this partial
' class, along with integer counters and a flag. The constructor builds the controls before
' anything else can use them. The Dispose override releases the designer's component container and
' then the form itself.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class crawl2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class bind to these controls' events;
    ''' assigning a new object to such a field unhooks handlers from the old object and hooks them
    ''' to the new one. Friend makes every control reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtbn1 As System.Windows.Forms.TextBox
    Friend WithEvents txtcn2 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents btnAddNew2 As System.Windows.Forms.Button
    Friend WithEvents btnUpdate2 As System.Windows.Forms.Button
    Friend WithEvents btnCommit2 As System.Windows.Forms.Button
    Friend WithEvents btnDelete2 As System.Windows.Forms.Button
    Friend WithEvents cancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The TabControl hosts TabPage1 to TabPage3, so controls placed on a page are only visible
    ''' while that tab is selected.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtbn As System.Windows.Forms.TextBox
    Friend WithEvents btnComit As System.Windows.Forms.Button
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TrackBar5 As System.Windows.Forms.TrackBar
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents btnBN As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtlg2 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TrackBar10 As System.Windows.Forms.TrackBar
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtlg1 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TrackBar6 As System.Windows.Forms.TrackBar
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtsc As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtcn As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TrackBar8 As System.Windows.Forms.TrackBar
    Friend WithEvents btnCN As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TrackBar15 As System.Windows.Forms.TrackBar
    Friend WithEvents txtcsa As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TrackBar14 As System.Windows.Forms.TrackBar
    Friend WithEvents txtcsh As System.Windows.Forms.TextBox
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
    ''' <summary>
    ''' An OpenFileDialog does nothing until ShowDialog is called; its FileName is only meaningful
    ''' when ShowDialog returns DialogResult.OK.
    ''' </summary>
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
    ''' System.Windows.Forms.Timer raises Tick on the UI thread, so handlers may touch controls
    ''' directly without Invoke. Ticks arrive only while the timer is Enabled and the message loop
    ''' is running, and a long handler delays every other timer's ticks.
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
    ''' <summary>
    ''' Both combo boxes start empty unless items are added; SelectedItem is Nothing while nothing
    ''' is selected.
    ''' </summary>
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
    ''' These are ActiveX wrappers, so the Windows Media Player COM control must be registered on
    ''' the machine, and the form must run on an STA thread for them to load.
    ''' </summary>
    Friend WithEvents banner As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents compname As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxWindowsMediaPlayer3 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Timer16 As System.Windows.Forms.Timer
    Friend WithEvents ListBox47 As System.Windows.Forms.ListBox

    ''' <summary>
    ''' Integer fields start at 0 until assigned.
    ''' </summary>
    Dim inc As Integer
    Dim MaxRows As Integer
    ''' <summary>
    ''' Created by a field initializer, so the object exists before the constructor body runs, but
    ''' it has no connection string until one is set. It is not registered in components, so
    ''' components.Dispose below does not reach it.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Both strings start as Nothing until assigned.
    ''' </summary>
    Dim dbProvider As String
    Dim dbSource As String
    ''' <summary>
    ''' One DataSet is shared by the whole form. A DataAdapter Fill into a table that already holds
    ''' rows adds to them unless the table is cleared first or has a primary key that lets incoming
    ''' rows replace matching ones.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Declared without New, so it stays Nothing until assigned; calling a member on it before that
    ''' throws NullReferenceException.
    ''' </summary>
    Dim da As OleDbDataAdapter
    ''' <summary>
    ''' Holds command text as a plain string; it is Nothing until assigned.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' These six integers start at 0 and keep their values between event handlers for the life of
    ''' the form.
    ''' </summary>
    Dim k As Integer
    Dim l As Integer
    Dim m As Integer
    Dim n As Integer
    Dim o As Integer
    Dim p As Integer
    ''' <summary>
    ''' Both start at 0, like the other Integer fields.
    ''' </summary>
    Dim izquierda As Integer
    Dim alto As Integer
    ''' <summary>
    ''' Initialized explicitly to False, which is also the Boolean default.
    ''' </summary>
    Dim no As Boolean = False

    ''' <summary>
    ''' Field initializers such as con, ds and no run after the base Form constructor and before
    ''' this body. InitializeComponent must run before any control field is read, or those fields
    ''' are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base class cleanup runs even if disposing the components
        ' throws.
        Try
            ' disposing is False when the call comes from the finalizer, where other managed
            ' objects may already be finalized, so components is touched only on an explicit
            ' Dispose. The Nothing check covers a form whose designer code never created the
            ' container; AndAlso skips that check when disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposes every component that was added to this container.
                components.Dispose()
            End If
        Finally
            ' Form's own Dispose releases the window handle and child controls; it receives the
            ' same flag so it can make the same finalizer-versus-explicit distinction.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
