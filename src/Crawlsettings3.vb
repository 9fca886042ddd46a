' Declares the controls and data-access fields of a Windows Forms window: a three-page tab control
' with text boxes, track bars, labels, buttons and picture boxes, plus a list box, two timers and
' an embedded Windows Media Player control. The constructor builds the form through
' InitializeComponent, and Dispose releases the component container before the base form cleans
' itself up. The OleDb connection, adapter, dataset, SQL string and integer fields at the end are
' form-level state that every method of this class shares.
Imports AxWMPLib
Imports WMPLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Crawlsettings3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The control fields below are declared without New, so they hold Nothing until
    ''' InitializeComponent assigns them; code that touches a control before this call would throw a
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose runs even if disposing the
        ' container throws.
        Try
            ' Managed components are released only on an explicit Dispose, where disposing is
            ' True; on the finalizer path it is False, and other managed objects may already be
            ' finalized. The Nothing check covers a form that has no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach handlers to these controls, and assigning a new
    ''' instance to a field moves those handlers to it.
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
    Friend WithEvents Piccn As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox19 is typed as a GroupBox, so code using it gets GroupBox members, not PictureBox
    ''' members.
    ''' </summary>
    Friend WithEvents PictureBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cancel As System.Windows.Forms.Button
    Friend WithEvents btnDelete2 As Button
    Friend WithEvents btnCommit2 As Button
    Friend WithEvents btnUpdate2 As Button
    Friend WithEvents btnAddNew2 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents txtcn2 As TextBox
    Friend WithEvents txtbn1 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents Button23 As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Button22 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Timer12 As Timer
    Friend WithEvents Timer13 As Timer
    Friend WithEvents Label23 As Label
    ''' <summary>
    ''' banner is the ActiveX wrapper for Windows Media Player from AxWMPLib, and WMPLib supplies
    ''' the player's COM types.
    ''' </summary>
    Friend WithEvents banner As AxWMPLib.AxWindowsMediaPlayer

    ''' <summary>
    ''' Private here and Dim below both declare private fields, so these values persist between
    ''' calls on the same form instance.
    ''' </summary>
    Private inc, MaxRows As Integer
    ''' <summary>
    ''' The connection is created without a connection string, and Open throws until one is
    ''' assigned.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection

    Dim dbProvider, dbSource As String
    ''' <summary>
    ''' ds is created once with the form, so tables filled into it stay available to later method
    ''' calls.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' da starts as Nothing and must be assigned an adapter before Fill or Update is called on it.
    ''' </summary>
    Dim da As OleDb.OleDbDataAdapter
    Dim sql As String
    Dim k, l, m As Integer
End Class
